Option Strict Off
Option Explicit On

Partial Public Class frmIxvoTix
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the status tab and runs the dialog's option controls, color sync, and helper
    ''' dialogs. DisplayStatus shows the four status groups and fills the address and version. It
    ''' builds each roll label through SetRollText. It maps each toner level 0 to 4 to a matching
    ''' picture and a 0%, 25%, 50%, 75% or 100% caption; for example, 3 gives " - 75%". Any other
    ''' level, including a fraction such as 2.5, hides the picture and blanks the caption. When
    ''' ErrorName is empty or "?", the five roll labels are joined into tbRollInfo through AddText,
    ''' which wraps by measured width. Otherwise the error name is shown on an orange background.
    ''' </summary>
    Public Sub DisplayStatus(ByVal ps As printerStatus, Optional ByVal dorrelorIPAddress As String = "")
        TraceWriteLine("Enter DisplayStatus")
        grpIPAddress.Visible = True
        grpDriverVersion.Visible = True
        grpLoadedConsumables.Visible = True
        grpPrinterMeters.Visible = True

        lblIPAddress.Text = gkdInfo.dm.dmDorrelor.dorrelorIPAddress
        lblDriverVersion.Text = ps.Version
        SetRollText(GetString("str173"), ps.Roll1, ps.Roll1Media, ps.Roll1Remain, lblLoadedConsumeablesRoll1, 1)
        SetRollText(GetString("str174"), ps.Roll2, ps.Roll2Media, ps.Roll2Remain, lblLoadedConsumeablesRoll2, 2)
        SetRollText(GetString("str176"), ps.Roll3, ps.Roll3Media, ps.Roll3Remain, lblLoadedConsumeablesRoll3, 3)
        SetRollText(GetString("str177"), ps.Roll4, ps.Roll4Media, ps.Roll4Remain, lblLoadedConsumeablesRoll4, 4)
        SetRollText(GetString("str350"), ps.Roll5, ps.Roll5Media, 0, lblLoadedConsumeablesRoll5, 5)
        Dim strToner As String
        lblPrinterMeters.Text = ps.PrinterMeter
        'display toner status
        Select Case ps.CyanTonerAmountRemaining
            Case 0
                pbLoadedConsumeablesTonerC.Visible = True
                pbLoadedConsumeablesTonerC.Image = My.Resources.TonerC_0
                strToner = GetString("str175") & " - 0%"
            Case 1
                pbLoadedConsumeablesTonerC.Visible = True
                pbLoadedConsumeablesTonerC.Image = My.Resources.TonerC_1
                strToner = GetString("str175") & " - 25%"
            Case 2
                pbLoadedConsumeablesTonerC.Visible = True
                pbLoadedConsumeablesTonerC.Image = My.Resources.TonerC_2
                strToner = GetString("str175") & " - 50%"
            Case 3
                pbLoadedConsumeablesTonerC.Visible = True
                pbLoadedConsumeablesTonerC.Image = My.Resources.TonerC_3
                strToner = GetString("str175") & " - 75%"
            Case 4
                pbLoadedConsumeablesTonerC.Visible = True
                pbLoadedConsumeablesTonerC.Image = My.Resources.TonerC_4
                strToner = GetString("str175") & " - 100%"
            Case Else
                pbLoadedConsumeablesTonerC.Visible = False
                pbLoadedConsumeablesTonerC.Image = My.Resources.Toner_999
                strToner = ""
        End Select
        lblLoadedConsumeablesTonerC.Text = strToner
        Select Case ps.MagentaTonerAmountRemaining
            Case 0
                pbLoadedConsumeablesTonerM.Visible = True
                pbLoadedConsumeablesTonerM.Image = My.Resources.TonerM_0
                strToner = GetString("str175") & " - 0%"
            Case 1
                pbLoadedConsumeablesTonerM.Visible = True
                pbLoadedConsumeablesTonerM.Image = My.Resources.TonerM_1
                strToner = GetString("str175") & " - 25%"
            Case 2
                pbLoadedConsumeablesTonerM.Visible = True
                pbLoadedConsumeablesTonerM.Image = My.Resources.TonerM_2
                strToner = GetString("str175") & " - 50%"
            Case 3
                pbLoadedConsumeablesTonerM.Visible = True
                pbLoadedConsumeablesTonerM.Image = My.Resources.TonerM_3
                strToner = GetString("str175") & " - 75%"
            Case 4
                pbLoadedConsumeablesTonerM.Visible = True
                pbLoadedConsumeablesTonerM.Image = My.Resources.TonerM_4
                strToner = GetString("str175") & " - 100%"
            Case Else
                pbLoadedConsumeablesTonerM.Visible = False
                pbLoadedConsumeablesTonerM.Image = My.Resources.Toner_999
                strToner = ""
        End Select
        lblLoadedConsumeablesTonerM.Text = strToner
        Select Case ps.YellowTonerAmountRemaining
            Case 0
                pbLoadedConsumeablesTonerY.Visible = True
                pbLoadedConsumeablesTonerY.Image = My.Resources.TonerY_0
                strToner = GetString("str175") & " - 0%"
            Case 1
                pbLoadedConsumeablesTonerY.Visible = True
                pbLoadedConsumeablesTonerY.Image = My.Resources.TonerY_1
                strToner = GetString("str175") & " - 25%"
            Case 2
                pbLoadedConsumeablesTonerY.Visible = True
                pbLoadedConsumeablesTonerY.Image = My.Resources.TonerY_2
                strToner = GetString("str175") & " - 50%"
            Case 3
                pbLoadedConsumeablesTonerY.Visible = True
                pbLoadedConsumeablesTonerY.Image = My.Resources.TonerY_3
                strToner = GetString("str175") & " - 75%"
            Case 4
                pbLoadedConsumeablesTonerY.Visible = True
                pbLoadedConsumeablesTonerY.Image = My.Resources.TonerY_4
                strToner = GetString("str175") & " - 100%"
            Case Else
                pbLoadedConsumeablesTonerY.Visible = False
                pbLoadedConsumeablesTonerY.Image = My.Resources.Toner_999
                strToner = ""
        End Select
        lblLoadedConsumeablesTonerY.Text = strToner
        Select Case ps.TonerAmountRemaining
            Case 0
                pbLoadedConsumeablesTonerBK.Visible = True
                pbLoadedConsumeablesTonerBK.Image = My.Resources.Toner_0
                strToner = GetString("str175") & " - 0%"
            Case 1
                pbLoadedConsumeablesTonerBK.Visible = True
                pbLoadedConsumeablesTonerBK.Image = My.Resources.Toner_1
                strToner = GetString("str175") & " - 25%"
            Case 2
                pbLoadedConsumeablesTonerBK.Visible = True
                pbLoadedConsumeablesTonerBK.Image = My.Resources.Toner_2
                strToner = GetString("str175") & " - 50%"
            Case 3
                pbLoadedConsumeablesTonerBK.Visible = True
                pbLoadedConsumeablesTonerBK.Image = My.Resources.Toner_3
                strToner = GetString("str175") & " - 75%"
            Case 4
                pbLoadedConsumeablesTonerBK.Visible = True
                pbLoadedConsumeablesTonerBK.Image = My.Resources.Toner_4
                strToner = GetString("str175") & " - 100%"
            Case Else
                pbLoadedConsumeablesTonerBK.Visible = False
                pbLoadedConsumeablesTonerBK.Image = My.Resources.Toner_999
                strToner = ""
        End Select
        lblLoadedConsumeablesTonerBK.Text = strToner
        If ps.ErrorName = "" Or ps.ErrorName = "?" Then
            Dim strRI As String = lblLoadedConsumeablesRoll1.Text
            AddText(strRI, "     " & lblLoadedConsumeablesRoll2.Text)
            AddText(strRI, "     " & lblLoadedConsumeablesRoll3.Text)
            AddText(strRI, "     " & lblLoadedConsumeablesRoll4.Text)
            AddText(strRI, "     " & lblLoadedConsumeablesRoll5.Text)
            tbRollInfo.ForeColor = System.Drawing.Color.Black
            tbRollInfo.BackColor = System.Drawing.Color.White
            tbRollInfo.Text = strRI
        Else
            tbRollInfo.Text = ps.ErrorName
            tbRollInfo.ForeColor = System.Drawing.Color.Black
            tbRollInfo.BackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        End If
        TraceWriteLine("Leave DisplayStatus")
    End Sub
    ''' <summary>
    ''' Appends strNext to strRI in place, on the same line if it fits, and otherwise on a new line.
    ''' The wrap test measures the text at the box's real client width, so the result depends on the
    ''' box's current font and size.
    ''' </summary>
    Private Sub AddText(ByRef strRI As String, ByVal strNext As String)
        TraceWriteLine("Enter AddText:" & strRI & "~" & strNext)
        ' DisplayStatus prefixes each roll label with five spaces, so an empty roll label arrives
        ' as blanks only and is dropped here rather than adding a gap or an empty line.
        If strNext.Trim = "" Then
            Exit Sub
        End If
        ' Only the family and size are copied into the measuring font, so a bold or italic style
        ' on the box is not taken into account.
        Dim ftPP As Font = New Font(tbRollInfo.Font.FontFamily, tbRollInfo.Font.Size)
        Dim grRI As Graphics = tbRollInfo.CreateGraphics()
        Dim layoutSize As Size
        Dim proposedSize As Size
        Dim strTemp As String
        Dim currentHeight As Integer
        ' The width is fixed and the height unbounded, so with WordBreak only the measured height
        ' grows when the text needs another line.
        layoutSize = New Size(tbRollInfo.ClientSize.Width, Integer.MaxValue)
        proposedSize = TextRenderer.MeasureText(grRI, strRI, ftPP, layoutSize, TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding)
        currentHeight = proposedSize.Height
        strTemp = strRI & strNext
        proposedSize = TextRenderer.MeasureText(grRI, strTemp, ftPP, layoutSize, TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding)
        grRI.Dispose()
        ftPP.Dispose()
        ' If the appended text measures taller, it would have wrapped, so a line break is inserted
        ' and the five-space prefix is trimmed. For example, "Roll 1 - 36\" Bond" plus "     Roll
        ' 2 - 24\" Film" either stays on one line or becomes two lines, with the second starting
        ' at "Roll 2".
        If proposedSize.Height > currentHeight Then
            strRI &= vbCrLf & strNext.TrimStart
        Else
            strRI = strTemp
        End If
        TraceWriteLine("Leave AddText")
    End Sub
    ''' <summary>
    ''' Sets a roll's caption from its width text and media name, and, for rolls 1 to 4, shows one
    ''' bar per remaining unit, up to four bars. rl picks the bar set, and 5 matches no case, so
    ''' roll 5 only gets its caption.
    ''' </summary>
    Private Sub SetRollText(ByVal strRollText As String, ByVal strRoll As String, ByVal RollMedia As String, ByVal RollRemain As Byte, ByVal lbl As Label, ByVal rl As Integer)
        TraceWriteLine("Enter SetRollText")
        Dim strRollWidth As String
        Dim rollVal As Double
        ' "-1" keeps the roll prefix and adds the str349 text. "0", "?" and empty blank the label
        ' entirely.
        If strRoll = "-1" Then
            rollVal = -1
            lbl.Text = strRollText & " - " & GetString("str349")
        Else
            ' These three width values all count as no roll present and give an empty caption, so
            ' AddText later skips this roll.
            If strRoll = "0" Or strRoll = "?" Or strRoll = "" Then
                rollVal = -1
                lbl.Text = ""
            Else
                rollVal = Val(strRoll)
                ' Whole numbers and the exact text "8.5" are shown as typed with an inch mark,
                ' e.g. "36" gives 36". The test compares Val with its integer rounding, so "36.0"
                ' also passes and is shown as 36.0".
                If rollVal = CInt(Val(strRoll)) Or strRoll.Trim = "8.5" Then
                    strRollWidth = strRoll & """"
                Else
                    ' Other fractional widths are taken as inches and shown in millimetres rounded
                    ' to whole units, e.g. "11.69" gives 11.69 × 25.4 = 296.9, shown as "297mm".
                    strRollWidth = Format$((rollVal * 25.4), "0") & "mm"
                End If
                lbl.Text = strRollText & " - " & strRollWidth & " " & RollMedia
            End If
        End If
        ' Every bar is hidden first and then shown by threshold, so RollRemain 2 shows the a and b
        ' bars, and any value of 4 or more shows all four.
        Select Case rl
            Case 1
                R1.Visible = True
                R1a.Visible = False
                R1b.Visible = False
                R1c.Visible = False
                R1d.Visible = False
                If RollRemain > 0 Then
                    R1a.Visible = True
                End If
                If RollRemain > 1 Then
                    R1b.Visible = True
                End If
                If RollRemain > 2 Then
                    R1c.Visible = True
                End If
                If RollRemain > 3 Then
                    R1d.Visible = True
                End If
            Case 2
                R2.Visible = True
                R2a.Visible = False
                R2b.Visible = False
                R2c.Visible = False
                R2d.Visible = False
                If RollRemain > 0 Then
                    R2a.Visible = True
                End If
                If RollRemain > 1 Then
                    R2b.Visible = True
                End If
                If RollRemain > 2 Then
                    R2c.Visible = True
                End If
                If RollRemain > 3 Then
                    R2d.Visible = True
                End If
            Case 3
                R3.Visible = True
                R3a.Visible = False
                R3b.Visible = False
                R3c.Visible = False
                R3d.Visible = False
                If RollRemain > 0 Then
                    R3a.Visible = True
                End If
                If RollRemain > 1 Then
                    R3b.Visible = True
                End If
                If RollRemain > 2 Then
                    R3c.Visible = True
                End If
                If RollRemain > 3 Then
                    R3d.Visible = True
                End If
            Case 4
                R4.Visible = True
                R4a.Visible = False
                R4b.Visible = False
                R4c.Visible = False
                R4d.Visible = False
                If RollRemain > 0 Then
                    R4a.Visible = True
                End If
                If RollRemain > 1 Then
                    R4b.Visible = True
                End If
                If RollRemain > 2 Then
                    R4c.Visible = True
                End If
                If RollRemain > 3 Then
                    R4d.Visible = True
                End If
        End Select
        TraceWriteLine("Leave SetRollText")
    End Sub
    ''' <summary>
    ''' Both radio handlers set both panels from both buttons. The panels share one location set at
    ''' load, so exactly one is visible while one button is checked, and both are hidden if neither
    ''' is.
    ''' </summary>
    Private Sub rbSimple_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSimple.CheckedChanged
        TraceWriteLine("Enter rbSimple_CheckedChanged")
        pnlSimple.Visible = rbSimple.Checked
        pnlAdvanced.Visible = rbAdvanced.Checked
        TraceWriteLine("Leave rbSimple_CheckedChanged")
    End Sub
    Private Sub rbAdvanced_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAdvanced.CheckedChanged
        TraceWriteLine("Enter rbAdvanced_CheckedChanged")
        pnlSimple.Visible = rbSimple.Checked
        pnlAdvanced.Visible = rbAdvanced.Checked
        TraceWriteLine("Leave rbAdvanced_CheckedChanged")
    End Sub
    Private Sub tbrBrightness_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbrBrightness.Scroll
        TraceWriteLine("Enter tbrBrightness_Scroll")
        ' The track bar and the number box mirror each other. The inequality checks stop the echo:
        ' setting the box here raises its ValueChanged event, which then finds the two values
        ' equal and returns.
        If nudBrightness.Value <> tbrBrightness.Value Then
            nudBrightness.Value = tbrBrightness.Value
        End If
        TraceWriteLine("Leave tbrBrightness_Scroll")
    End Sub
    Private Sub tbrColorAdjustmentGR_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbrColorAdjustmentGR.Scroll
        TraceWriteLine("Enter tbrColorAdjustmentGR_Scroll")
        If nudColorAdjustmentGR.Value <> tbrColorAdjustmentGR.Value Then
            nudColorAdjustmentGR.Value = tbrColorAdjustmentGR.Value
        End If
        TraceWriteLine("Leave tbrColorAdjustmentGR_Scroll")
    End Sub
    Private Sub tbrColorAdjustmentBY_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbrColorAdjustmentBY.Scroll
        TraceWriteLine("Enter tbrColorAdjustmentBY_Scroll")
        If nudColorAdjustmentBY.Value <> tbrColorAdjustmentBY.Value Then
            nudColorAdjustmentBY.Value = tbrColorAdjustmentBY.Value
        End If
        TraceWriteLine("Leave tbrColorAdjustmentBY_Scroll")
    End Sub
    Private Sub nudBrightness_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudBrightness.ValueChanged
        TraceWriteLine("Enter nudBrightness_ValueChanged")
        ' CInt rounds any fraction in the box to the nearest whole number. The track bar accepts
        ' only values within its own Minimum and Maximum, so the box's range must fit inside it.
        If tbrBrightness.Value <> nudBrightness.Value Then
            tbrBrightness.Value = CInt(nudBrightness.Value)
        End If
        TraceWriteLine("Leave nudBrightness_ValueChanged")
    End Sub
    Private Sub nudColorAdjustmentGR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudColorAdjustmentGR.ValueChanged
        TraceWriteLine("Enter nudColorAdjustmentGR_ValueChanged")
        If nudColorAdjustmentGR.Value <> tbrColorAdjustmentGR.Value Then
            tbrColorAdjustmentGR.Value = CInt(nudColorAdjustmentGR.Value)
        End If
        TraceWriteLine("Leave nudColorAdjustmentGR_ValueChanged")
    End Sub
    Private Sub nudColorAdjustmentBY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudColorAdjustmentBY.ValueChanged
        TraceWriteLine("Enter nudColorAdjustmentBY_ValueChanged")
        If nudColorAdjustmentBY.Value <> tbrColorAdjustmentBY.Value Then
            tbrColorAdjustmentBY.Value = CInt(nudColorAdjustmentBY.Value)
        End If
        TraceWriteLine("Leave nudColorAdjustmentBY_ValueChanged")
    End Sub
    ''' <summary>
    ''' Indexes 0 to 4 each have their own preview picture. Every other index, including -1 when
    ''' nothing is selected, shows the preset-5 picture.
    ''' </summary>
    Private Sub cboPreset_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPreset.SelectedIndexChanged
        TraceWriteLine("Enter cboPreset_SelectedIndexChanged")
        Select Case cboPreset.SelectedIndex
            Case 0 : pbPreset.Image = My.Resources.imgColorPreset0
            Case 1 : pbPreset.Image = My.Resources.imgColorPreset1
            Case 2 : pbPreset.Image = My.Resources.imgColorPreset2
            Case 3 : pbPreset.Image = My.Resources.imgColorPreset3
            Case 4 : pbPreset.Image = My.Resources.imgColorPreset4
            Case Else : pbPreset.Image = My.Resources.imgColorPreset5
        End Select
        ' The manual brightness and color sliders are shown only for a preset above 0. They stay
        ' hidden for preset 0 and for no selection.
        pnlAdjustments.Visible = cboPreset.SelectedIndex > 0
        TraceWriteLine("Leave cboPreset_SelectedIndexChanged")
    End Sub
    Private Sub btnJobOwnerUser_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnJobOwnerUserFind.Click
        TraceWriteLine("Enter btnJobOwnerUser_Click")
        ShowFindForm(cboJobOwnerUser)
        TraceWriteLine("Leave btnJobOwnerUser_Click")
    End Sub
    Private Sub btnJobOwnerDist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJobOwnerDistFind.Click
        TraceWriteLine("Enter btnJobOwnerDist_Click")
        ShowFindForm(cboJobOwnerDist)
        TraceWriteLine("Leave btnJobOwnerDist_Click")
    End Sub
    Private Sub btnJobOwnerDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJobOwnerDescFind.Click
        TraceWriteLine("Enter btnJobOwnerDesc_Click")
        ShowFindForm(cboJobOwnerDesc)
        TraceWriteLine("Leave btnJobOwnerDesc_Click")
    End Sub
    ''' <summary>
    ''' Opens the search dialog over the combo's current items and copies the chosen text back into
    ''' the combo. The search list is rebuilt from the items on each call, so items added since the
    ''' last call are included.
    ''' </summary>
    Private Sub ShowFindForm(ByRef myCBO As ComboBox)
        TraceWriteLine("Enter ShowFindForm")
        Dim f As frmFind
        Dim I As Integer
        f = New frmFind
        ' findList and findListU are shared arrays resized to the item count, the second holding
        ' upper-case copies. An empty combo gives zero-length arrays and an empty list.
        ReDim findList(myCBO.Items.Count - 1)
        ReDim findListU(myCBO.Items.Count - 1)
        f.txtFind.Text = ""
        For I = 0 To myCBO.Items.Count - 1
            findList(I) = myCBO.Items(I).ToString
            findListU(I) = findList(I).ToUpper
            f.lbxFind.Items.Add(findList(I))
        Next
        f.ShowDialog()
        ' An empty search text after the dialog closes leaves the combo's text unchanged. Any
        ' other text, even one not in the list, replaces it.
        If f.txtFind.Text <> "" Then
            myCBO.Text = f.txtFind.Text
        End If
        f.Dispose()
        f = Nothing
        TraceWriteLine("Leave ShowFindForm")
    End Sub
    ''' <summary>
    ''' Unchecking only disables the position and size controls. FormOK then stores
    ''' HeaderDisabledText as the banner size.
    ''' </summary>
    Private Sub chkHeaderEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHeaderEnable.CheckedChanged
        TraceWriteLine("Enter chkHeaderEnable_CheckedChanged")
        rbHeaderLead.Enabled = chkHeaderEnable.Checked
        rbHeaderTrail.Enabled = chkHeaderEnable.Checked
        cboHeaderSize.Enabled = chkHeaderEnable.Checked
        TraceWriteLine("Leave chkHeaderEnable_CheckedChanged")
    End Sub
    ''' <summary>
    ''' Sends the install request to the printer's configured name, address and port. Unlike the
    ''' status refresh, the unique value is not passed.
    ''' </summary>
    Private Sub btnInstallRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstallRequest.Click
        TraceWriteLine("Enter btnInstallRequest_Click")
        InstallRequest(gkdInfo.dm.dmPublic.dmDeviceName, gkdInfo.dm.dmDorrelor.dorrelorIPAddress, gkdInfo.dm.dmDorrelor.dorrelorIPPort)
        TraceWriteLine("Leave btnInstallRequest_Click")
    End Sub
    Private Sub chkStampEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStampEnable.CheckedChanged
        TraceWriteLine("Enter chkStampEnable_CheckedChanged")
        cboStamp.Enabled = chkStampEnable.Checked
        TraceWriteLine("Leave chkStampEnable_CheckedChanged")
    End Sub
    ''' <summary>
    ''' The button caption depends on whether the last, custom entry is selected, and it is updated
    ''' on each paper size change.
    ''' </summary>
    Private Sub cboPaperSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPaperSize.SelectedIndexChanged
        TraceWriteLine("Enter cboPaperSize_SelectedIndexChanged")
        If bDORRELORCustomPaperSize() Then
            btnShowSize.Text = GetString("str115")
        Else
            btnShowSize.Text = GetString("str121")
        End If
        TraceWriteLine("Leave cboPaperSize_SelectedIndexChanged")
    End Sub
    ''' <summary>
    ''' Modes 1 and 2 open the size view, and the even mode is used for the custom paper size.
    ''' btnShowScale uses 3 and 4 in the same way.
    ''' </summary>
    Private Sub btnShowSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowSize.Click
        TraceWriteLine("Enter btnShowSize_Click")
        Dim mode As Integer
        If bDORRELORCustomPaperSize() Then
            mode = 2
        Else
            mode = 1
        End If
        ShowChangeFormSize(mode)
        TraceWriteLine("Leave btnShowSize_Click")
    End Sub
    Private Sub btnShowScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowScale.Click
        TraceWriteLine("Enter btnShowScale_Click")
        Dim mode As Integer
        If bDORRELORCustomPaperSize() Then
            mode = 4
        Else
            mode = 3
        End If
        ShowChangeFormSize(mode)
        TraceWriteLine("Leave btnShowScale_Click")
    End Sub
    ''' <summary>
    ''' The last list entry is treated as the custom size. With an empty list, SelectedIndex -1
    ''' equals Count - 1 = -1, so this also returns True.
    ''' </summary>
    Private Function bDORRELORCustomPaperSize() As Boolean
        TraceWriteLine("Enter bDORRELORCustomPaperSize")
        Return cboPaperSize.SelectedIndex = cboPaperSize.Items.Count - 1
    End Function
    ''' <summary>
    ''' Opens the size and scale dialog preloaded with the selected paper's edges and the current
    ''' scale. When the dialog returns result 1, its values are copied back.
    ''' </summary>
    Private Sub ShowChangeFormSize(ByVal mode As Integer)
        TraceWriteLine("Enter ShowChangeFormSize")
        Dim frmSize As frmChangeFormSize
        Dim csel As Integer
        frmSize = New frmChangeFormSize
        ' csel indexes DorrelorFormSize directly, so a paper size must be selected and that array
        ' must have an entry for every combo item.
        csel = cboPaperSize.SelectedIndex
        With frmSize
            .mode = mode
            .iName = cboPaperSize.SelectedItem
            .iShortEdge = DorrelorFormSize(csel).xval
            .iLongEdge = DorrelorFormSize(csel).yval
            .iScale = nudPaperScaling.Value
            .ShowDialog()
            If .result = 1 Then
                ' As in the number box itself, a scale outside its range is taken as the nearest end,
                ' so 0 or an empty box gives 1.
                nudPaperScaling.Value = Math.Min(Math.Max(CDec(Val(.txtScalePercent.Text)), nudPaperScaling.Minimum), nudPaperScaling.Maximum)
                ' Edge edits are kept only for the custom entry. For standard sizes only the scale
                ' is taken from the dialog.
                If bDORRELORCustomPaperSize() Then
                    ' The millimetre text is multiplied by 1000, e.g. "210" gives 210000. FormOK
                    ' copies only the element at dorrelorFormsSizes' upper bound, so a custom size
                    ' reaches the device mode only when that index is the custom entry's index.
                    DorrelorFormSize(csel).xval = Val(.txtShortEdgeMM.Text) * 1000
                    DorrelorFormSize(csel).yval = Val(.txtLongEdgeMM.Text) * 1000
                End If
            End If
        End With
        frmSize.Dispose()
        frmSize = Nothing
        TraceWriteLine("Leave ShowChangeFormSize")
    End Sub
    ''' <summary>
    ''' Selections made while the form loads skip the password check, so preselected values are not
    ''' challenged.
    ''' </summary>
    Private Sub cboJobOwnerUser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJobOwnerUser.SelectedIndexChanged
        TraceWriteLine("Enter cboJobOwnerUser_SelectedIndexChanged")
        If bFormLoading Then
            Exit Sub
        End If
        ' SelectedIndex is a property passed ByRef, so VB writes it back after the call. When
        ' CheckPW sets it to -1, the selection clears and this handler runs again, and CheckPW
        ' then returns at once on -1.
        CheckPW(cboJobOwnerUser.SelectedIndex, gkdInfo.ai.requester.Passwords, lblJobOwnerUser.Text)
        TraceWriteLine("Leave cboJobOwnerUser_SelectedIndexChanged")
    End Sub
    Private Sub cboJobOwnerDist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJobOwnerDist.SelectedIndexChanged
        TraceWriteLine("Enter cboJobOwnerDist_SelectedIndexChanged")
        If bFormLoading Then
            Exit Sub
        End If
        CheckPW(cboJobOwnerDist.SelectedIndex, gkdInfo.ai.distribution.Passwords, lblJobOwnerDist.Text)
        TraceWriteLine("Leave cboJobOwnerDist_SelectedIndexChanged")
    End Sub
    Private Sub cboJobOwnerDesc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJobOwnerDesc.SelectedIndexChanged
        TraceWriteLine("Enter cboJobOwnerDesc_SelectedIndexChanged")
        If bFormLoading Then
            Exit Sub
        End If
        CheckPW(cboJobOwnerDesc.SelectedIndex, gkdInfo.ai.description.Passwords, lblJobOwnerDesc.Text)
        TraceWriteLine("Leave cboJobOwnerDesc_SelectedIndexChanged")
    End Sub
    ''' <summary>
    ''' Prompts for the password stored at the selected index and clears the selection through indx
    ''' when the entry does not match. Passwords must have an entry for every item in the combo,
    ''' because indx indexes it directly.
    ''' </summary>
    Private Sub CheckPW(ByRef indx As Integer, ByVal Passwords() As String, ByVal strTitle As String)
        TraceWriteLine("Enter CheckPW")
        If bFormLoading Then
            Exit Sub
        End If
        Dim strPW As String
        Dim frmPW As frmPassword
        strPW = ""
        ' No selection, a missing array or an empty array means no check. An empty string at the
        ' index also skips the prompt.
        If indx = -1 Then
            Exit Sub
        End If
        If IsNothing(Passwords) Then
            Exit Sub
        End If
        If Passwords.GetUpperBound(0) >= 0 Then
            strPW = Passwords(indx)
            If strPW <> "" Then
                frmPW = New frmPassword
                frmPW.Password = strPW
                frmPW.lblPrompt.Text = GetString("str159")
                frmPW.Text = strTitle
                frmPW.ShowDialog()
                ' Only a failed match changes indx. A correct password leaves the selection as
                ' chosen.
                If frmPW.bMatch Then
                Else
                    indx = -1
                End If
                frmPW.Dispose()
                frmPW = Nothing
            End If
        End If
        TraceWriteLine("Leave CheckPW")
    End Sub
    ''' <summary>
    ''' As with the stamp list, unchecking only disables the folding list, and FormOK then stores
    ''' folderPresets entry 0.
    ''' </summary>
    Private Sub chkFolderEnabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFolderEnabled.CheckedChanged
        TraceWriteLine("Enter chkFolderEnabled_CheckedChanged")
        cboFolding.Enabled = chkFolderEnabled.Checked
        TraceWriteLine("Leave chkFolderEnabled_CheckedChanged")
    End Sub
    'TRAPPING MESSAGES
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Lets the host press OK or Cancel by sending a message instead of a click. Every
        ' exception here is logged and swallowed, so a failure in FormOK or FormCancel does not
        ' leave the message loop.
        Try
            Select Case m.Msg
                ' For this message the base handling runs first. WParam IDOK then follows the same
                ' path as the OK button, with its required-field check, and IDCANCEL follows the
                ' Cancel path. Any other WParam does nothing further.
                Case &H400
                    MyBase.WndProc(m)
                    TraceWriteLine("Received WM_USER msg=" & m.Msg.ToString & " WParam=" & m.WParam.ToString & " LParam=" & m.LParam.ToString)
                    If m.WParam = IDOK Then
                        FormOK()
                    ElseIf m.WParam = IDCANCEL Then
                        FormCancel()
                    End If
                Case Else
                    ' While the form is disposing, all other messages are dropped rather than
                    ' passed to the base window procedure.
                    If Me.Disposing = False Then
                        MyBase.WndProc(m)
                    End If
            End Select
        Catch ex As Exception
            TraceWriteError("Error in WndProc", ex)
        End Try
    End Sub

End Class
