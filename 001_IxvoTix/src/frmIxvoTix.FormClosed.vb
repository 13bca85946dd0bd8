' Writes a matching pair of trace messages when the form's FormClosed event fires, with no other
' close-time work.
Partial Public Class frmIxvoTix
    Inherits System.Windows.Forms.Form

#Region "DORRELOR EVENT HANDLERS"

    '*****************************************************************************
    '*
    '*  Form FormClosed event
    '*
    '*****************************************************************************
    Private Sub frmIxvoTix_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The handler runs only after the form has already closed.
        TraceWriteLine("Enter frmIxvoTix_FormClosed")
        TraceWriteLine("Leave frmIxvoTix_FormClosed")
    End Sub

#End Region

End Class
