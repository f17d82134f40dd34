' Stand-in for the Windows Media Player control (AxWMPLib / WMPLib), a sound device that is not on this
' machine. A plain Control that the designers can set up (BeginInit/EndInit, OcxState) and that takes a URL;
' it plays nothing.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>The sound that the program asked for last.</summary>
        Public Property URL As String = ""

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace WMPLib

    Public Class WindowsMediaPlayer
    End Class

End Namespace
