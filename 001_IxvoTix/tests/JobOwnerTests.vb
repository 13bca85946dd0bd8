''' <summary>
''' Exercises the job-owner field on the accounting tab of the preferences dialog, both through the
''' find dialog and through the password prompt for a protected entry. Each nested dialog is handled
''' by a WhenShown action armed just before the click or selection that opens it. That call blocks
''' in the modal loop until the action closes the dialog.
''' </summary>
Public Class JobOwnerTests

    <Fact>
    Public Sub FindNarrowsTheEntriesAndPutsTheChosenOneIntoTheField()
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                f.tabMain.SelectedTab = f.tabAccounting
                WhenShown(Of frmFind)(
                    Sub(find)
                        ' The find list starts with all four sample entries, and typing "CA"
                        ' leaves only "carol", so the filter ignores case.
                        Assert.Equal({"alice", "bob", "carol", "dave"}, find.lbxFind.Items.Cast(Of String)())
                        find.txtFind.Text = "CA"
                        Assert.Equal({"carol"}, find.lbxFind.Items.Cast(Of String)())
                        Assert.False(find.btnOK.Enabled)
                        find.lbxFind.SelectedIndex = 0
                        find.btnOK.PerformClick()
                    End Sub)
                f.btnJobOwnerUserFind.PerformClick()
                Assert.Equal("carol", f.cboJobOwnerUser.Text)

                WhenShown(Of frmFind)(
                    Sub(find)
                        find.lbxFind.SelectedIndex = 3
                        ' Cancel drops the pick of index 3, so the field keeps "carol".
                        find.btnCancel.PerformClick()
                    End Sub)
                f.btnJobOwnerUserFind.PerformClick()
                Assert.Equal("carol", f.cboJobOwnerUser.Text)
                f.btnOK.PerformClick()
            End Sub)
        Assert.Equal("carol", ui.kdInfo.dm.dmDorrelor.dorrelorRequester)
    End Sub

    <Fact>
    Public Sub AProtectedEntryKeepsItsPickOnlyWithTheRightPassword()
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                f.tabMain.SelectedTab = f.tabAccounting
                WhenShown(Of frmPassword)(
                    Sub(pw)
                        Assert.Equal("* User", pw.Text)
                        Assert.Equal("Enter the password:", pw.lblPrompt.Text)
                        pw.txtPassword.Text = "secret"
                        pw.btnOK.PerformClick()
                    End Sub)
                ' Picking "bob" opens the password prompt, titled with the field's label, and the
                ' right password keeps the pick.
                f.cboJobOwnerUser.SelectedIndex = 1
                Assert.Equal("bob", f.cboJobOwnerUser.Text)

                ' No handler is armed for going back to "alice", so that pick opens no prompt. A
                ' wrong password on "bob" then leaves the box with no selection.
                f.cboJobOwnerUser.SelectedIndex = 0
                WhenShown(Of frmPassword)(
                    Sub(pw)
                        pw.txtPassword.Text = "guess"
                        pw.btnOK.PerformClick()
                    End Sub)
                f.cboJobOwnerUser.SelectedIndex = 1
                Assert.Equal(-1, f.cboJobOwnerUser.SelectedIndex)
                f.btnCancel.PerformClick()
            End Sub)
    End Sub

End Class
