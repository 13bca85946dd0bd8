''' <summary>
''' Runs the preferences dialog through ShowForm and ShowAcctForm and checks what reaches the driver
''' info. OK writes the controls back and returns 1, while Cancel returns 2 and leaves the info
''' unchanged, and Result repeats the return value. The colour tab is missing for the plain sample
''' and present once dmColor is 2. GetResults reads back what ShowForm saved. Each test starts from
''' the info that Sample reads.
''' </summary>
Public Class PreferencesTests

    <Fact>
    Public Sub OkWritesTheChoicesBackAndReturns1()
        Dim info As dorrelorDriverInfo = Sample()
        ' Feeder 1 is shown as the rear output, and choosing front writes 2 back.
        info.dm.dmDorrelor.dorrelorOutputFeeder = 1
        Dim ui As New clsIxvoTix
        Dim ret As Integer = Drive(Of frmIxvoTix)(Function() ui.ShowForm(info, IntPtr.Zero),
            Sub(f)
                Assert.Equal("Wide Format Printer - Printing Preferences", f.Text)
                Assert.Equal("A3", f.cboPaperSize.Text)
                ' Without a colour setting in the sample, the colour tab is not shown.
                Assert.False(f.tabMain.TabPages.Contains(f.tabColorOptions))
                f.cboPaperSize.SelectedIndex = 4
                f.cboMediaType.Text = "Film"
                f.nudCopies.Value = 3
                f.rbOrientationLandScape.Checked = True
                f.rbMediaSourceSheetFeed.Checked = True
                f.rbMirroringOn.Checked = True
                f.rbCollationOff.Checked = True
                f.chkStampEnable.Checked = True
                f.cboStamp.Text = "CONFIDENTIAL"
                f.chkHeaderEnable.Checked = True
                f.cboHeaderSize.Text = "Large"
                f.chkFolderEnabled.Checked = True
                f.cboFolding.Text = "Fold 297"
                Assert.True(f.rbOutputRear.Checked)
                f.rbOutputFront.Checked = True
                f.btnOK.PerformClick()
            End Sub)

        Assert.Equal(1, ret)
        Assert.Equal(1, ui.Result())
        With info.dm
            Assert.Equal(4S, .dmPublic.dmPaperSize)
            Assert.Equal(3S, .dmPublic.dmCopies)
            ' Landscape is written as orientation 2, and collation off as 0.
            Assert.Equal(2S, .dmPublic.dmOrientation)
            Assert.Equal(0S, .dmPublic.dmCollate)
            Assert.Equal("Film", .dmDorrelor.dorrelorMediaType)
            Assert.Equal(1, .dmDorrelor.dorrelorMediaSource)
            Assert.Equal(1, .dmDorrelor.dorrelorMirror)
            Assert.Equal("CONFIDENTIAL", .dmDorrelor.dorrelorStampName)
            Assert.Equal("Large", .dmDorrelor.dorrelorBannerSize)
            Assert.Equal("Fold 297", .dmDorrelor.dorrelorFolderName)
            Assert.Equal(2, .dmDorrelor.dorrelorOutputFeeder)
            ' The job owner was not touched, so the sample's "alice" comes back.
            Assert.Equal("alice", .dmDorrelor.dorrelorRequester)
        End With
    End Sub

    <Fact>
    Public Sub CancelReturns2AndLeavesTheDriverInfo()
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        ' The info is compared as saved XML, so any field the dialog wrote on Cancel would show up
        ' as a difference.
        Dim before As String = AsXml(ui.kdInfo)
        Dim ret As Integer = Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                f.nudCopies.Value = 5
                f.chkStampEnable.Checked = True
                f.btnCancel.PerformClick()
            End Sub)

        Assert.Equal(2, ret)
        Assert.Equal(2, ui.Result())
        Assert.Equal(before, AsXml(ui.kdInfo))
    End Sub

    <Fact>
    Public Sub AnEmptyRequiredJobOwnerKeepsTheDialogOpenOnTheAccountingTab()
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        Dim ret As Integer = Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                ' The star in the label goes with a required job owner. With nothing chosen, OK
                ' keeps the dialog open, switches to the accounting tab and shows the required
                ' note.
                Assert.Equal("* User", f.lblJobOwnerUser.Text)
                f.cboJobOwnerUser.SelectedIndex = -1
                f.btnOK.PerformClick()
                Assert.True(f.Visible)
                Assert.Same(f.tabAccounting, f.tabMain.SelectedTab)
                Assert.True(f.lblRequired.Visible)
                f.btnCancel.PerformClick()
            End Sub)

        ' Cancel after the rejected OK still returns 2.
        Assert.Equal(2, ret)
    End Sub

    <Fact>
    Public Sub ShowAcctFormShowsOnlyTheAccountingTabAndWritesTheJobOwnerBack()
        Dim info As dorrelorDriverInfo = Sample()
        Dim ui As New clsIxvoTix
        Dim ret As Integer = Drive(Of frmIxvoTix)(Function() ui.ShowAcctForm(info),
            Sub(f)
                ' ShowAcctForm shows the accounting tab alone. The distribution field is labelled
                ' "Project" and lists the sample's entries, and the description is a simple combo
                ' box typed into freely.
                Assert.Equal(1, f.tabMain.TabCount)
                Assert.Same(f.tabAccounting, f.tabMain.TabPages(0))
                Assert.Equal("Project", f.lblJobOwnerDist.Text)
                Assert.Equal({"Alpha", "Beta", "Gamma"}, f.cboJobOwnerDist.Items.Cast(Of String)())
                Assert.Equal(ComboBoxStyle.Simple, f.cboJobOwnerDesc.DropDownStyle)
                f.cboJobOwnerDist.SelectedIndex = 2
                f.cboJobOwnerDesc.Text = "Elevation"
                f.btnOK.PerformClick()
            End Sub)

        Assert.Equal(1, ret)
        Assert.Equal(1, ui.Result())
        Assert.Equal("Gamma", info.dm.dmDorrelor.dorrelorDistribution)
        Assert.Equal("Elevation", info.dm.dmDorrelor.dorrelorDescription)
        ' The paper size comes back as 1 although no page control was shown.
        Assert.Equal(1S, info.dm.dmPublic.dmPaperSize)
    End Sub

    <Fact>
    Public Sub GetResultsReadsWhatShowFormSavedForThePrinterAddress()
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        Dim shown As String = AsXml(ui.kdInfo)
        ' GetResults with the address fills a fresh structure with the info ShowForm was given. It
        ' returns the dialog's result, which is 2 here for Cancel.
        Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero), Sub(f) f.btnCancel.PerformClick())

        Dim back As New dorrelorDriverInfo
        Assert.Equal(2, ui.GetResults("127.0.0.1", back))
        Assert.Equal(shown, AsXml(back))
    End Sub

    <Fact>
    Public Sub ColourOptionsFollowEachOtherAndAreWrittenBack()
        Dim info As dorrelorDriverInfo = Sample()
        ' Setting dmColor to 2 brings in the colour tab, and the label arrays feed its lists.
        info.dm.dmPublic.dmColor = 2
        info.ai.qualityLabels = {"Draft", "Normal", "Best"}
        info.ai.filterLabels = {"None", "Warm"}
        info.ai.colorPresets = {"None", "Vivid", "Photo"}
        Dim ui As New clsIxvoTix With {.kdInfo = info}
        Dim ret As Integer = Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                f.tabMain.SelectedTab = f.tabColorOptions
                Assert.True(f.pnlSimple.Visible)
                ' The simple and advanced panels show one at a time. The quality picked in the
                ' advanced panel is kept after going back to simple, which is written as colour
                ' type 0.
                f.rbAdvanced.Checked = True
                Assert.True(f.pnlAdvanced.Visible)
                Assert.False(f.pnlSimple.Visible)
                f.cboPrintQuality.SelectedIndex = 2
                f.rbSimple.Checked = True
                Assert.False(f.pnlAdjustments.Visible)
                ' The adjustments panel shows only for a preset past index 0, and each up-down
                ' moves its track bar along with it.
                f.cboPreset.SelectedIndex = 1
                Assert.True(f.pnlAdjustments.Visible)
                f.nudBrightness.Value = 20
                Assert.Equal(20, f.tbrBrightness.Value)
                f.nudColorAdjustmentGR.Value = -10
                Assert.Equal(-10, f.tbrColorAdjustmentGR.Value)
                f.btnOK.PerformClick()
            End Sub)

        Assert.Equal(1, ret)
        With ui.kdInfo.dm.dmDorrelor
            Assert.Equal(0, .dorrelorColorType)
            Assert.Equal(2, .dorrelorPrintQuality)
            Assert.Equal(1, .dorrelorColorPreset)
            Assert.Equal(20, .dorrelorBrightness)
            Assert.Equal(-10, .dorrelorColorAdjust1)
        End With
    End Sub

End Class
