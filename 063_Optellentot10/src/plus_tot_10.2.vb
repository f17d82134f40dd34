Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Partial Public Class plus_tot_10
    Inherits System.Windows.Forms.Form

End Class
