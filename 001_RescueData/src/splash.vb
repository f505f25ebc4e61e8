Imports System.Data.OleDb
Public Class splash
    Private Sub splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Opens the WPF Splashs window and hides this form, so startup continues there.
        Dim frmsplash As New Splashs
        frmsplash.Show()
        Me.Hide()

End Sub
End Class
