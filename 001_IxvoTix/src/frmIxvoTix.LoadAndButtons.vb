' Sets up and runs a print settings dialog for one printer. On load it fills every caption from
' GetString, shows the invert group or the colour tab depending on bColor, and swaps the sheet and
' tray media-source buttons when the tray button is visible. The radio button handlers only swap
' preview pictures. FormOK checks the required accounting fields, copies control values into the
' shared gkdInfo structure, sets Ret to 1 and closes the form, while FormCancel sets Ret to 2 and
' closes without writing anything. btnRefresh_Click runs goRefreshStatus, which splits the
' printer's semicolon-separated reply into a printerStatus and passes it to DisplayStatus.
Partial Public Class frmIxvoTix
    Inherits System.Windows.Forms.Form

    ' ********************************************************************************
    Private Sub frmIxvoTix_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim tp As TabPage
        Dim pt As System.Drawing.Point

        TraceWriteLine("Enter frmIxvoTix_Load")

        ' Each tab page, and the three trackbars below, take the form's own background colour so
        ' they do not stand out against it.
        For Each tp In tabMain.TabPages
            tp.BackColor = BackColor
        Next

        tbrBrightness.BackColor = BackColor
        tbrColorAdjustmentGR.BackColor = BackColor
        tbrColorAdjustmentBY.BackColor = BackColor

        ' bFormLoading is True from here until the end of the load, while the captions are being
        ' written, so any handler that reads it can tell these changes come from loading.
        bFormLoading = True

        ' Every caption comes from a GetString resource key. Some keys are shared: str168 and
        ' str167 serve all On/Off pairs, str326 serves all three enable boxes, str170 serves all
        ' three find buttons, and str213 serves both the brightness and colour adjustment labels.
        tabMedia.Text = GetString("str301")
        grpPaperSize.Text = GetString("str302")
        grpMediaType.Text = GetString("str111")
        grpScaling.Text = GetString("str303")
        grpPaperScaling.Text = GetString("str184")
        grpOrientation.Text = GetString("str304")
        rbOrientationLandScape.Text = GetString("str305")
        rbOrientationPortrait.Text = GetString("str306")
        rbOrientationReverseLandscape.Text = GetString("str307")
        rbOrientationReversePortrait.Text = GetString("str308")
        grpMediaSource.Text = GetString("str202")
        rbMediaSourceSourceRoll.Text = GetString("str309")
        rbMediaSourceSheetFeed.Text = GetString("str350")  ' new tray source is separate control
        rbMediaSourceTrayFeed.Text = GetString("str351")
        grpAlignment.Text = GetString("str311")
        btnShowScale.Text = GetString("str183")

        'CHANGE THE POSTION OF PAPER TRAY AND MEDIA SOURCE

        If rbMediaSourceTrayFeed.Visible = True Then
            ' When the tray button is visible, pt holds its location while the two buttons trade
            ' places, so the tray button takes the sheet feed button's position and the sheet feed
            ' button takes the tray button's.
            pt = rbMediaSourceTrayFeed.Location
            rbMediaSourceTrayFeed.Location = rbMediaSourceSheetFeed.Location
            rbMediaSourceSheetFeed.Location = pt
        End If

        tabCopies.Text = GetString("str312")
        grpCopies.Text = GetString("str313")
        grpCollation.Text = GetString("str314")
        rbCollationOn.Text = GetString("str168")
        rbCollationOff.Text = GetString("str167")
        grpPageOrder.Text = GetString("str315")
        rbPageOrderForward.Text = GetString("str316")
        rbPageOrderReverse.Text = GetString("str317")
        grpMirroring.Text = GetString("str318")
        rbMirroringOn.Text = GetString("str319")
        rbMirroringOff.Text = GetString("str320")
        ' The invert group is shown and captioned only when bColor is False. For colour printers
        ' it stays hidden and its captions are never set.
        If bColor Then
            grpInvert.Visible = False
        Else
            grpInvert.Visible = True
            grpInvert.Text = GetString("str321")
            rbInvertOn.Text = GetString("str168")
            rbInvertOff.Text = GetString("str167")
        End If

        If bColor Then
            tabColorOptions.Text = GetString("str343")
            grpColorOptions.Text = GetString("str343")
            rbSimple.Text = GetString("str215")
            rbAdvanced.Text = GetString("str216")
            lblPrintQuality.Text = GetString("str190")
            lblColorFilter.Text = GetString("str344")
            chkBlackTrapping.Text = GetString("str195")
            chkColorTrapping.Text = GetString("str196")
            lblPreset.Text = GetString("str345")
            lblBrightness.Text = GetString("str213")
            lblColorAdjustment.Text = GetString("str213")
            ' Both panels are placed at the same point (5, 73) inside the colour tab, so the
            ' simple and advanced controls overlay each other.
            pnlSimple.Location = New System.Drawing.Point(5, 73)
            pnlAdvanced.Location = pnlSimple.Location
        End If

        tabStamping.Text = GetString("str322")
        chkStampEnable.Text = GetString("str326")
        grpStamp.Text = GetString("str172")
        grpSeparator.Text = GetString("str323")
        chkSeparatorJob.Text = GetString("str324")
        chkSeparatorSet.Text = GetString("str325")
        grpHeader.Text = GetString("str133")
        chkHeaderEnable.Text = GetString("str326")
        rbHeaderLead.Text = GetString("str138")
        rbHeaderTrail.Text = GetString("str139")
        lblHeaderSize.Text = GetString("str135")

        tabPrinterOptions.Text = GetString("str327")
        grpOutputFormat.Text = GetString("str110")
        rbOutputFormatKIPGL.Text = GetString("str328")
        rbOutputFormatDORRELORScript.Text = GetString("str329")
        chkFolderEnabled.Text = GetString("str326")
        grpFolding.Text = GetString("str330")

        grpOutputFeeder.Text = GetString("str346")
        rbOutputFront.Text = GetString("str347")
        rbOutputRear.Text = GetString("str348")


        tabAccounting.Text = GetString("str331")
        grpJobOwner.Text = GetString("str332")
        btnJobOwnerUserFind.Text = GetString("str170")
        btnJobOwnerDistFind.Text = GetString("str170")
        btnJobOwnerDescFind.Text = GetString("str170")
        ' The asterisk marks the text as the legend for required job owner fields.
        lblRequired.Text = "* " & GetString("str157")

        tabPrinterStatus.Text = GetString("str335")
        grpIPAddress.Text = GetString("str336")
        grpDriverVersion.Text = GetString("str337")
        grpLoadedConsumables.Text = GetString("str338")
        btnInstallRequest.Text = GetString("str125")
        btnRefresh.Text = GetString("str180")
        btnCancel.Text = GetString("str105")
        btnOK.Text = GetString("str165")

        bFormLoading = False
        TraceWriteLine("Leave frmIxvoTix_Load")
    End Sub

    ' ********************************************************************************
    Private Sub rbCollationOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCollationOn.CheckedChanged
        TraceWriteLine("Enter rbCollationOn_CheckedChanged")

        ' Runs every time this button's Checked changes, whether it becomes checked or unchecked,
        ' and sets the picture without testing Checked. All of the picture handlers below work the
        ' same way.
        pbCollation.Image = My.Resources.imgCollateOn
        TraceWriteLine("Leave rbCollationOn_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub rbCollationOff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCollationOff.CheckedChanged
        TraceWriteLine("Enter rbCollationOff_CheckedChanged")

        pbCollation.Image = My.Resources.imgCollateOff
        TraceWriteLine("Leave rbCollationOff_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub rbOrientationLandScape_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOrientationLandScape.CheckedChanged
        TraceWriteLine("Enter rbOrientationLandScape_CheckedChanged")

        ' Each orientation button shows its own picture in pbOrientation.
        pbOrientation.Image = My.Resources.imgOrientationLandscape
        TraceWriteLine("Leave rbOrientationLandScape_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub rbOrientationPortrait_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOrientationPortrait.CheckedChanged
        TraceWriteLine("Enter rbOrientationPortrait_CheckedChanged")

        pbOrientation.Image = My.Resources.imgOrientationPortrait
        TraceWriteLine("Leave rbOrientationPortrait_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub rbOrientationReverseLandscape_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOrientationReverseLandscape.CheckedChanged
        TraceWriteLine("Enter rbOrientationReverseLandscape_CheckedChanged")

        pbOrientation.Image = My.Resources.imgOrientationReverseLandscape
        TraceWriteLine("Leave rbOrientationReverseLandscape_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub rbOrientationReversePortrait_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbOrientationReversePortrait.CheckedChanged
        TraceWriteLine("Enter rbOrientationReversePortrait_CheckedChanged")

        pbOrientation.Image = My.Resources.imgOrientationReversePortrait
        TraceWriteLine("Leave rbOrientationReversePortrait_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub rbPageOrderForward_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPageOrderForward.CheckedChanged
        TraceWriteLine("Enter rbPageOrderForward_CheckedChanged")

        ' Each page order button shows its own picture in pbPageOrder.
        pbPageOrder.Image = My.Resources.imgPageOrderForward
        TraceWriteLine("Leave rbPageOrderForward_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub rbPageOrderReverse_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPageOrderReverse.CheckedChanged
        TraceWriteLine("Enter rbPageOrderReverse_CheckedChanged")

        pbPageOrder.Image = My.Resources.imgPageOrderReverse
        TraceWriteLine("Leave rbPageOrderReverse_CheckedChanged")
    End Sub

    ' ********************************************************************************
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        TraceWriteLine("Enter btnOK_Click")

        ' OK delegates all validation and saving to FormOK.
        FormOK()
        TraceWriteLine("Leave btnOK_Click")
    End Sub
    ' ********************************************************************************
    Private Sub FormOK()
        TraceWriteLine("Enter FormOK")

        ' A field must be filled in only when its required flag is exactly 1. If any required
        ' combo box is empty, the form beeps, switches to the accounting tab and returns without
        ' setting Ret, so the dialog stays open.
        If (gkdInfo.ai.requester.required = 1 And cboJobOwnerUser.Text = "") Or
           (gkdInfo.ai.distribution.required = 1 And cboJobOwnerDist.Text = "") Or
           (gkdInfo.ai.description.required = 1 And cboJobOwnerDesc.Text = "") Then

            Beep()
            ' IIf returns 0 or 1, which gives index 5 for a colour printer and 4 otherwise. For
            ' example, when bColor is False, 5 - 1 = 4, one tab to the left.
            tabMain.SelectedIndex = 5 - IIf(bColor, 0, 1)

            TraceWriteLine("Leave FormOK")
            Exit Sub
        End If

        ' Ret is set before the Try, so it stays 1 even if a copy below throws and the form is
        ' left open.
        Ret = 1   ' user clicked Ok Button

        Try

            ' With a single tab, none of the advanced settings are written, and only the job owner
            ' fields after this block are stored.
            If tabMain.TabCount > 1 Then    ' then we have the advanced tabs

                ' The list position is stored as the paper size code. When nothing is selected
                ' (-1), the previous value is kept. Alignment, print quality, colour filter and
                ' preset follow the same rule.
                If cboPaperSize.SelectedIndex >= 0 Then
                    gkdInfo.dm.dmPublic.dmPaperSize = cboPaperSize.SelectedIndex
                End If

                ' Only the last entry of dorrelorFormsSizes is copied, from the same index of
                ' DorrelorFormSize, which must be at least as long. For example, an upper bound of
                ' 7 copies element 7 only.
                Dim Idx As Integer = gkdInfo.dmi.dorrelorFormsSizes.GetUpperBound(0)
                gkdInfo.dmi.dorrelorFormsSizes(Idx).xval = DorrelorFormSize(Idx).xval
                gkdInfo.dmi.dorrelorFormsSizes(Idx).yval = DorrelorFormSize(Idx).yval


                ' The media type is stored as the combo box text, not as an index.
                gkdInfo.dm.dmDorrelor.dorrelorMediaType = cboMediaType.Text          ' paper type
                ' NumericUpDown.Value is a Decimal, and it is converted implicitly to the field's
                ' type here and in the other numeric copies.
                gkdInfo.dm.dmPublic.dmScale = nudScaling.Value        ' scaling percent

                gkdInfo.dm.dmDorrelor.dorrelorScale = nudPaperScaling.Value

                ' Orientation codes are portrait 1, landscape 2, reverse portrait 3 and reverse
                ' landscape 4. If no button is checked, the code falls back to 1, the same as
                ' portrait.
                If rbOrientationReversePortrait.Checked Then
                    gkdInfo.dm.dmPublic.dmOrientation = 3
                ElseIf rbOrientationPortrait.Checked Then
                    gkdInfo.dm.dmPublic.dmOrientation = 1
                ElseIf rbOrientationReverseLandscape.Checked Then
                    gkdInfo.dm.dmPublic.dmOrientation = 4
                ElseIf rbOrientationLandScape.Checked Then
                    gkdInfo.dm.dmPublic.dmOrientation = 2
                Else
                    gkdInfo.dm.dmPublic.dmOrientation = 1
                End If

                ' Media source codes are roll 0 and sheet 1. Anything else, including the tray
                ' button or no button checked, gives 2.
                If rbMediaSourceSourceRoll.Checked Then
                    gkdInfo.dm.dmDorrelor.dorrelorMediaSource = 0
                ElseIf rbMediaSourceSheetFeed.Checked Then
                    gkdInfo.dm.dmDorrelor.dorrelorMediaSource = 1
                Else
                    gkdInfo.dm.dmDorrelor.dorrelorMediaSource = 2
                End If

                If cboAlignment.SelectedIndex >= 0 Then
                    gkdInfo.dm.dmDorrelor.dorrelorAlignment = cboAlignment.SelectedIndex  ' alignment
                End If

                gkdInfo.dm.dmPublic.dmCopies = nudCopies.Value           ' copies
                ' Each IIf writes 0 only when the "off" or "forward" button is checked, and 1
                ' otherwise. For example, a checked rbPageOrderReverse gives 1, and so does a pair
                ' with neither button checked.
                gkdInfo.dm.dmPublic.dmCollate = IIf(rbCollationOff.Checked, 0, 1)      ' collation
                gkdInfo.dm.dmDorrelor.dorrelorReverseCollate = IIf(rbPageOrderForward.Checked, 0, 1)     ' reverse collation
                gkdInfo.dm.dmDorrelor.dorrelorMirror = IIf(rbMirroringOff.Checked, 0, 1)          ' mirroring
                ' Invert is written even for colour printers, where its group is hidden and keeps
                ' whatever state its buttons already had.
                gkdInfo.dm.dmDorrelor.dorrelorInvertColor = IIf(rbInvertOff.Checked, 0, 1)        ' invert colors

                If bColor Then
                    ' The simple mode gives colour type 0, and any other state gives 1. All colour
                    ' fields are written only when bColor is True.
                    gkdInfo.dm.dmDorrelor.dorrelorColorType = IIf(rbSimple.Checked, 0, 1)
                    If cboPrintQuality.SelectedIndex >= 0 Then
                        gkdInfo.dm.dmDorrelor.dorrelorPrintQuality = cboPrintQuality.SelectedIndex
                    End If

                    If cboColorFilter.SelectedIndex >= 0 Then
                        ' The colour filter index goes into gkdInfo.ai, not gkdInfo.dm like the
                        ' other colour settings.
                        gkdInfo.ai.filterSelection = cboColorFilter.SelectedIndex
                    End If

                    If cboPreset.SelectedIndex >= 0 Then
                        gkdInfo.dm.dmDorrelor.dorrelorColorPreset = cboPreset.SelectedIndex       '  preset
                    End If

                    gkdInfo.dm.dmDorrelor.dorrelorBlackTrapping = IIf(chkBlackTrapping.Checked = True, 1, 0)    ' black trapping
                    gkdInfo.dm.dmDorrelor.dorrelorColorTrapping = IIf(chkColorTrapping.Checked = True, 1, 0)    ' color trapping


                    gkdInfo.dm.dmDorrelor.dorrelorBrightness = nudBrightness.Value       ' Brightness
                    gkdInfo.dm.dmDorrelor.dorrelorColorAdjust1 = nudColorAdjustmentGR.Value  ' color adjustment gr
                    gkdInfo.dm.dmDorrelor.dorrelorColorAdjust2 = nudColorAdjustmentBY.Value ' color adjustment by

                End If

                ' When stamping is disabled, the first entry of gkdInfo.ai.stamps is stored
                ' instead of a name. That array therefore needs at least one element, or the Catch
                ' below runs and the form stays open.
                If chkStampEnable.Checked Then
                    gkdInfo.dm.dmDorrelor.dorrelorStampName = cboStamp.Text     ' name of stamp
                Else
                    gkdInfo.dm.dmDorrelor.dorrelorStampName = gkdInfo.ai.stamps(0)
                End If

                gkdInfo.dm.dmDorrelor.dorrelorJobSeparator = IIf(chkSeparatorJob.Checked = True, 1, 0)   ' job separator
                gkdInfo.dm.dmDorrelor.dorrelorSetSeparator = IIf(chkSeparatorSet.Checked = True, 1, 0)    ' set separator

                ' The banner position is written whether or not the header is enabled. Whether the
                ' header prints is carried by the banner size alone.
                gkdInfo.dm.dmDorrelor.dorrelorBannerPos = IIf(rbHeaderLead.Checked, 0, 1)    ' header banner
                ' A real size is stored only when the header is enabled and a size is entered. In
                ' every other case HeaderDisabledText is stored.
                If (chkHeaderEnable.Checked = True) And (cboHeaderSize.Text <> "") Then
                    gkdInfo.dm.dmDorrelor.dorrelorBannerSize = cboHeaderSize.Text
                Else
                    gkdInfo.dm.dmDorrelor.dorrelorBannerSize = HeaderDisabledText  ' This value equates to don't print header
                End If

                ' KIPGL gives output format 0, and any other state gives 1.
                If rbOutputFormatKIPGL.Checked Then
                    gkdInfo.dm.dmDorrelor.dorrelorOutputFormat = 0
                Else
                    gkdInfo.dm.dmDorrelor.dorrelorOutputFormat = 1
                End If

                ' Folding follows the same pattern as the stamp: a disabled folder stores the
                ' first entry of gkdInfo.ai.folderPresets, which must therefore exist.
                If chkFolderEnabled.Checked Then
                    gkdInfo.dm.dmDorrelor.dorrelorFolderName = cboFolding.Text     ' name of folder
                Else
                    gkdInfo.dm.dmDorrelor.dorrelorFolderName = gkdInfo.ai.folderPresets(0)
                End If

                ' 0 means no output feeder choice: ShowForm hides the group then.
                If gkdInfo.dm.dmDorrelor.dorrelorOutputFeeder > 0 Then
                    ' Rear output gives 1, and front or no button checked gives 2. The stored
                    ' value is therefore never reset to 0 once it is above 0.
                    If rbOutputRear.Checked Then
                        gkdInfo.dm.dmDorrelor.dorrelorOutputFeeder = 1 ' location for output speed
                    Else
                        gkdInfo.dm.dmDorrelor.dorrelorOutputFeeder = 2 ' location for output speed
                    End If
                End If
            End If

            ' The job owner fields are written for both one-tab and multi-tab forms, and they are
            ' written whether the combo box text came from the list or was typed.
            gkdInfo.dm.dmDorrelor.dorrelorRequester = cboJobOwnerUser.Text
            gkdInfo.dm.dmDorrelor.dorrelorDistribution = cboJobOwnerDist.Text
            gkdInfo.dm.dmDorrelor.dorrelorDescription = cboJobOwnerDesc.Text

            ' Hide, then DoEvents, lets pending window messages run so the dialog disappears
            ' before Close ends it. Ret stays set for whoever reads it after the form closes.
            Me.Hide()
            System.Windows.Forms.Application.DoEvents()
            Me.Close()

        Catch ex As Exception
            ' Any exception in the copying is only logged. The form stays open with Ret already 1,
            ' and gkdInfo may be left with only some of its fields updated.
            TraceWriteError("Error in FormOK", ex)
        End Try
        TraceWriteLine("Leave FormOK")
    End Sub

    ' ********************************************************************************
    Private Sub FormCancel()

        TraceWriteLine("Enter FormCancel")

        ' Cancel writes nothing to gkdInfo. It only sets Ret to 2 and closes the form the same way
        ' FormOK does.
        Ret = 2  ' user clicked Cancel button
        Me.Hide()
        System.Windows.Forms.Application.DoEvents()
        Me.Close()
        TraceWriteLine("Leave FormCancel")

    End Sub
    ' ********************************************************************************
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        TraceWriteLine("Enter btnCancel_Click")

        FormCancel()
        TraceWriteLine("Leave btnCancel_Click")
    End Sub

    ' ********************************************************************************
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        TraceWriteLine("Enter btnRefresh")
        ' Both buttons are disabled during the status query, which runs on this thread. They are
        ' enabled again after the Try whether or not it threw.
        btnRefresh.Enabled = False
        btnInstallRequest.Enabled = False
        Try
            goRefreshStatus()
        Catch ex As Exception
            ' A reply field that does not convert shows as an invalid reply, like a short one.
            TraceWriteError("Error in btnRefresh", ex)
            tbRollInfo.Text = "INVALID"
        End Try
        btnInstallRequest.Enabled = True
        btnRefresh.Enabled = True
        TraceWriteLine("Leave btnRefresh")
    End Sub

    ' ********************************************************************************
    Sub goRefreshStatus()
        TraceWriteLine("Enter goRefreshStatus")

        Dim lpPS As printerStatus = Nothing
        Dim strReply As String

        ' The device name, IP address, port and unique value all come from the stored settings.
        ' The reply is one string of fields separated by semicolons.
        strReply = RefreshStatus(gkdInfo.dm.dmPublic.dmDeviceName, gkdInfo.dm.dmDorrelor.dorrelorIPAddress, gkdInfo.dm.dmDorrelor.dorrelorIPPort, gkdInfo.dm.dmDorrelor.dorrelorUnique)

        Dim strArray() As String   ' Array used to hold the returned general status
        ' Split gives one element per field, so a reply with 23 fields has an upper bound of 22.
        strArray = Split(strReply, ";")

        ' At least 23 fields (indices 0 to 22) are needed, and any extra fields are ignored. For
        ' example, "a;b" has an upper bound of 1 and takes the INVALID branch.
        If strArray.GetUpperBound(0) >= 22 Then
            lpPS.Roll1Media = strArray(0)
            lpPS.Roll2Media = strArray(1)
            lpPS.Roll3Media = strArray(2)
            lpPS.Roll4Media = strArray(3)
            lpPS.Roll5Media = strArray(4)
            lpPS.Roll1 = strArray(5)
            lpPS.Roll2 = strArray(6)
            lpPS.Roll3 = strArray(7)
            lpPS.Roll4 = strArray(8)
            lpPS.Roll5 = strArray(9)
            ' Fields 10 to 13 go through CType to Byte, so a non-numeric field or one outside 0 to
            ' 255 throws here and btnRefresh_Click shows the reply as INVALID.
            lpPS.Roll1Remain = CType(strArray(10), Byte)
            lpPS.Roll2Remain = CType(strArray(11), Byte)
            lpPS.Roll3Remain = CType(strArray(12), Byte)
            lpPS.Roll4Remain = CType(strArray(13), Byte)
            ' Val reads only a leading number and gives 0 for text that does not start with one,
            ' so these fields never throw. For example, "12abc" becomes 12.
            lpPS.TonerAmountRemaining = Val(strArray(14))
            lpPS.CyanTonerAmountRemaining = Val(strArray(15))
            lpPS.MagentaTonerAmountRemaining = Val(strArray(16))
            lpPS.YellowTonerAmountRemaining = Val(strArray(17))
            ' The meter, roll info, version and error name are kept as text, exactly as they
            ' appear in the reply.
            lpPS.PrinterMeter = strArray(18)
            lpPS.RollInfo = strArray(19)
            lpPS.Version = strArray(20)
            lpPS.ErrorName = strArray(21)
            lpPS.ErrorNumber = Val(strArray(22))
            ' The IP address is passed along with the parsed status, and DisplayStatus receives
            ' both.
            DisplayStatus(lpPS, gkdInfo.dm.dmDorrelor.dorrelorIPAddress)
        Else
            ' A short reply marks the roll info as INVALID and hides the IP address, driver
            ' version, consumables and meter groups.
            tbRollInfo.Text = "INVALID"
            grpIPAddress.Visible = False
            grpDriverVersion.Visible = False
            grpLoadedConsumables.Visible = False
            grpPrinterMeters.Visible = False
        End If

        TraceWriteLine("Leave goRefreshStatus")
    End Sub
End Class
