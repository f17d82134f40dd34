Imports System.Data.SqlServerCe
Imports System.Drawing.Imaging

Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

End Class
