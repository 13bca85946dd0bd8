''' <summary>
''' Filters a list of entries as the user types and returns the choice through the text box. Typing
''' refills the list with each findList entry whose findListU counterpart contains the upper-cased
''' text; selecting an item enables OK, which copies that item into the text box, while Cancel
''' empties it.
''' </summary>
Public Class frmFind

    Private Sub frmFind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblFind.Text = GetString("str170")
        btnCancel.Text = GetString("str105")
        btnOK.Text = GetString("str165")
        Me.Text = GetString("str171")
        ' OK stays disabled until a list item is selected.
        btnOK.Enabled = False
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting the text fires txtFind_TextChanged, which refilters the list and disables OK
        ' again before closing.
        Me.txtFind.Text = CStr(lbxFind.SelectedItem)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.txtFind.Text = ""
        Me.Close()
    End Sub

    Private Sub lbxFind_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbxFind.SelectedIndexChanged
        btnOK.Enabled = True
    End Sub
    Private Sub txtFind_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFind.KeyPress
    End Sub

    Private Sub txtFind_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFind.TextChanged
        Dim i As Integer
        ' Empty text matches every entry, since any string contains the empty string.
        Dim testItem As String = txtFind.Text.ToUpper
        lbxFind.Items.Clear()
        btnOK.Enabled = False
        For i = 0 To findList.Length - 1
            ' Both arrays are read at the same index, so findListU needs at least as many entries
            ' as findList.
            If findListU(i).Contains(testItem) Then
                lbxFind.Items.Add(findList(i))
            End If
        Next
    End Sub
End Class
