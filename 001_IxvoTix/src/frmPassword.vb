Public Class frmPassword

    ' The expected password, set by the caller.
    Public Password As String
    ' True when the typed password equals Password; Cancel leaves it False.
    Public bMatch As Boolean = False

    Private Sub frmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnCancel.Text = GetString("str105")
        btnOK.Text = GetString("str165")
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        bMatch = (txtPassword.Text = Password)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        bMatch = False
        Me.Close()
    End Sub
End Class
