Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    'Picturebox rood en groen

    'Menustrip

    'panelklik

    'Geheugenvenster

    'WebBrowser

    'tijd-naam-tempo-panel

    '5x uitgeven

    'Panelgedicht

    'Auteurs-info panels

    'Timer

End Class
