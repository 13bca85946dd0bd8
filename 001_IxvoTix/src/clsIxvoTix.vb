Option Explicit On
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Public Class clsIxvoTix

    Private myt As frmIxvoTix 'main form to be displayed

    Private gResult As Integer

    Public kdInfo As dorrelorDriverInfo

    'The properties is read-only by other apps.
    Public ReadOnly Property Handle() As IntPtr
        Get
            Return myt.Handle
        End Get
    End Property

    ''' <summary>
    ''' Empty entries are skipped, so a combo index equals the array index only while no earlier
    ''' entry is empty. A Nothing array leaves the combo empty when bClear is True.
    ''' </summary>
    Private Sub LoadCombo(ByVal myCbo As ComboBox, ByVal strArray() As String, Optional ByVal bClear As Boolean = True)
        Dim i As Integer

        If bClear = True Then
            myCbo.Items.Clear()
        End If
        If IsNothing(strArray) Then
            Exit Sub
        End If
        For i = 0 To strArray.Length - 1
            Try
                If Not strArray(i) = "" Then
                    myCbo.Items.Add(strArray(i))
                End If
            Catch ex As Exception

            End Try
        Next

    End Sub

    '*************************************************************************************' 
    '*  Language selection App will connect to this class and call the form to all this  '
    '*************************************************************************************'
    Public Function ShowForm(ByRef lkdInfo As dorrelorDriverInfo, ByRef dorrelorHandle As IntPtr) As Integer
        Dim ndx As Integer

        TraceWriteLine("Enter ShowForm")

        ' Result and GetResults return this value.
        gResult = 0 'set it to cancel

        ' The window that receives the close message posted after the dialog ends.
        gkipHandle = dorrelorHandle

        ' The form is filled from the driver info the caller passes.
        kdInfo = lkdInfo

        ShowForm = 0

        Try
            ' The file name is built from the IP address with dots turned into underscores, for
            ' example a.b.c.d gives %TEMP%\gds_ip_a_b_c_d.txt. GetResults must get the same
            ' address string to find it.
            Dim sFileName As String = Environment.ExpandEnvironmentVariables("%TEMP%\gds_ip_" & kdInfo.dm.dmDorrelor.dorrelorIPAddress.Replace(".", "_") & ".txt")
            CurLang = FindLanguageID()
            ClearForm(myt)
            ' Refresh is allowed only when the port monitor flag is nonzero.
            If kdInfo.dm.dmDorrelor.isDorrelorPortMonitor = 0 Then
                myt.btnRefresh.Enabled = False
            Else
                myt.btnRefresh.Enabled = True
            End If

            gkdInfo = kdInfo

            SaveStructureF(gkdInfo, sFileName)

            myt.Text = kdInfo.dm.dmPublic.dmDeviceName & " - " & GetString("str300")

            ' A failure loading paper or form sizes is logged here, so the rest of the form is
            ' still filled.
            Try
                LoadCombo(myt.cboPaperSize, kdInfo.dmi.dorrelorForms)      'fill paper sizes combo box
                SelectDropDown(myt.cboPaperSize, kdInfo.dm.dmPublic.dmPaperSize)

                ' DorrelorFormSize gets the same upper bound as dorrelorFormsSizes, so each entry
                ' matches the form name at the same index.
                ReDim myt.DorrelorFormSize(kdInfo.dmi.dorrelorFormsSizes.GetUpperBound(0))
                For ndx = 0 To kdInfo.dmi.dorrelorFormsSizes.GetUpperBound(0)
                    myt.DorrelorFormSize(ndx).xval = kdInfo.dmi.dorrelorFormsSizes(ndx).xval
                    myt.DorrelorFormSize(ndx).yval = kdInfo.dmi.dorrelorFormsSizes(ndx).yval
                Next
            Catch ex As Exception
                TraceWriteError("Error in ShowForm - loc=1", ex)
            End Try

            LoadCombo(myt.cboMediaType, kdInfo.ps.customMedia)    'fill media types combo box
            myt.cboMediaType.Text = kdInfo.dm.dmDorrelor.dorrelorMediaType

            'fill scaling and orientation selection
            myt.nudScaling.Value = kdInfo.dm.dmPublic.dmScale

            myt.nudPaperScaling.Value = kdInfo.dm.dmDorrelor.dorrelorScale

            ' Orientation codes are 1 portrait, 2 landscape, 3 reverse portrait and 4 reverse
            ' landscape. Anything else falls back to portrait.
            Select Case kdInfo.dm.dmPublic.dmOrientation
                Case 1
                    myt.rbOrientationPortrait.Checked = True
                Case 2
                    myt.rbOrientationLandScape.Checked = True  'set landscape orientation
                Case 3
                    myt.rbOrientationReversePortrait.Checked = True
                Case 4
                    myt.rbOrientationReverseLandscape.Checked = True 'set landscape rotated 270 degrees
                Case Else
                    myt.rbOrientationPortrait.Checked = True
            End Select

            'fill media source selection
            If kdInfo.ps.DORRELORTrayInstalled = 1 Then
                myt.rbMediaSourceTrayFeed.Visible = True 'True only if sheet feeder is attached
            Else
                myt.rbMediaSourceTrayFeed.Visible = False
            End If
            If kdInfo.dm.dmDorrelor.dorrelorMediaSource = 0 Then
                myt.rbMediaSourceSourceRoll.Checked = True
            ElseIf kdInfo.dm.dmDorrelor.dorrelorMediaSource = 1 Then
                myt.rbMediaSourceSheetFeed.Checked = True
            Else
                myt.rbMediaSourceTrayFeed.Checked = True
            End If

            'Load Alignment array
            myt.cboAlignment.Items.Clear()
            myt.cboAlignment.Items.Add(GetString("str340"))
            myt.cboAlignment.Items.Add(GetString("str341"))
            myt.cboAlignment.Items.Add(GetString("str342"))

            SelectDropDown(myt.cboAlignment, kdInfo.dm.dmDorrelor.dorrelorAlignment)

            myt.nudCopies.Value = kdInfo.dm.dmPublic.dmCopies

            If kdInfo.dm.dmPublic.dmCollate = 0 Then
                myt.rbCollationOff.Checked = True
            Else
                myt.rbCollationOn.Checked = True
            End If

            If kdInfo.dm.dmDorrelor.dorrelorReverseCollate = 0 Then
                myt.rbPageOrderForward.Checked = True
            Else
                myt.rbPageOrderReverse.Checked = True
            End If

            If kdInfo.dm.dmDorrelor.dorrelorMirror = 0 Then
                myt.rbMirroringOff.Checked = True
            Else
                myt.rbMirroringOn.Checked = True
            End If

            If kdInfo.dm.dmDorrelor.dorrelorInvertColor = 0 Then
                myt.rbInvertOff.Checked = True
            Else
                myt.rbInvertOn.Checked = True
            End If

            ' Only dmColor 2 counts as color. Every other value takes the monochrome layout.
            If kdInfo.dm.dmPublic.dmColor = 2 Then 'Color type is DORRELOR_COLOR
                bColor = True
            Else
                bColor = False
            End If

            If Not bColor Then
                ' Removes the third tab page by position, so this depends on the tab order of
                ' frmIxvoTix.
                myt.tabMain.TabPages.RemoveAt(2)
                myt.pnlTonerC.Visible = False
                myt.pnlTonerM.Visible = False
                myt.pnlTonerY.Visible = False
                ' The black panel is moved half its own size right of and below the cyan panel.
                ' For example, cyan at (10,20) and black 80x40 gives (50,40).
                myt.pnlTonerBK.Location = New System.Drawing.Point(myt.pnlTonerC.Location.X + Int(myt.pnlTonerBK.Size.Width / 2), myt.pnlTonerC.Location.Y + Int(myt.pnlTonerBK.Size.Height / 2))
            Else
                myt.tabColorOptions.Visible = True

                If kdInfo.dm.dmDorrelor.dorrelorColorType = 0 Then
                    myt.rbSimple.Checked = True
                Else
                    myt.rbAdvanced.Checked = True
                End If

                LoadCombo(myt.cboPrintQuality, kdInfo.ai.qualityLabels)

                SelectDropDown(myt.cboPrintQuality, kdInfo.dm.dmDorrelor.dorrelorPrintQuality)

                LoadCombo(myt.cboColorFilter, kdInfo.ai.filterLabels)

                SelectDropDown(myt.cboColorFilter, kdInfo.ai.filterSelection)
                LoadCombo(myt.cboPreset, kdInfo.ai.colorPresets)

                SelectDropDown(myt.cboPreset, kdInfo.dm.dmDorrelor.dorrelorColorPreset)

                If kdInfo.dm.dmDorrelor.dorrelorBlackTrapping = 1 Then
                    myt.chkBlackTrapping.Checked = True
                Else
                    myt.chkBlackTrapping.Checked = False
                End If

                If kdInfo.dm.dmDorrelor.dorrelorColorTrapping = 1 Then
                    myt.chkColorTrapping.Checked = True
                Else
                    myt.chkColorTrapping.Checked = False
                End If

                myt.nudBrightness.Value = kdInfo.dm.dmDorrelor.dorrelorBrightness

                myt.nudColorAdjustmentGR.Value = kdInfo.dm.dmDorrelor.dorrelorColorAdjust1
                myt.nudColorAdjustmentBY.Value = kdInfo.dm.dmDorrelor.dorrelorColorAdjust2

            End If
            LoadCombo(myt.cboStamp, kdInfo.ai.stamps)
            If myt.cboStamp.Items.Count > 0 Then
                myt.cboStamp.Items.RemoveAt(0)
            End If
            ' An empty or Nothing stamps array throws here and ends the fill through the outer
            ' Catch.
            If kdInfo.dm.dmDorrelor.dorrelorStampName = kdInfo.ai.stamps(0) Then
                myt.chkStampEnable.Checked = False
                myt.cboStamp.Enabled = False
                myt.cboStamp.Text = ""
            Else
                myt.chkStampEnable.Checked = True
                myt.cboStamp.Enabled = True
                myt.cboStamp.Text = kdInfo.dm.dmDorrelor.dorrelorStampName
            End If
            ' When the saved stamp text matches no entry, the first remaining entry is selected.
            If myt.cboStamp.SelectedIndex < 0 Then
                SelectDropDown(myt.cboStamp, 0)
            End If

            myt.chkSeparatorJob.Checked = (kdInfo.dm.dmDorrelor.dorrelorJobSeparator = 1)
            myt.chkSeparatorSet.Checked = (kdInfo.dm.dmDorrelor.dorrelorSetSeparator = 1)

            If kdInfo.dm.dmDorrelor.dorrelorBannerPos = 0 Then
                myt.rbHeaderLead.Checked = True
            Else
                myt.rbHeaderTrail.Checked = True
            End If

            ' And does not short-circuit, so dorrelorBannerSizes must not be Nothing even for
            ' color printers. Headers are offered only for monochrome printers.
            If (kdInfo.dmi.dorrelorBannerSizes.Length > 0) And Not bColor Then
                myt.grpHeader.Visible = True
                LoadCombo(myt.cboHeaderSize, kdInfo.dmi.dorrelorBannerSizes)
                HeaderDisabledText = myt.cboHeaderSize.Items(0)
                If kdInfo.dm.dmDorrelor.dorrelorBannerSize = HeaderDisabledText Then     'first item in combobox is used to "disable" the header option
                    myt.chkHeaderEnable.Checked = False
                    myt.cboHeaderSize.Text = ""
                Else
                    myt.chkHeaderEnable.Checked = True
                    myt.cboHeaderSize.Text = kdInfo.dm.dmDorrelor.dorrelorBannerSize
                End If
                If myt.cboHeaderSize.SelectedIndex < 0 Then
                    SelectDropDown(myt.cboHeaderSize, 0)
                End If
                If myt.cboHeaderSize.Items.Count > 0 Then
                    myt.cboHeaderSize.Items.RemoveAt(0)                  'remove first entry (used to disable the header option
                End If
                ' Lead/trail position and size can only be changed while the header checkbox is
                ' ticked.
                myt.rbHeaderLead.Enabled = myt.chkHeaderEnable.Checked
                myt.rbHeaderTrail.Enabled = myt.chkHeaderEnable.Checked
                myt.cboHeaderSize.Enabled = myt.chkHeaderEnable.Checked

            Else
                myt.grpHeader.Visible = False
            End If

            If bColor Then
                myt.grpOutputFormat.Visible = False
            Else
                myt.grpOutputFormat.Visible = True
                If kdInfo.dm.dmDorrelor.dorrelorOutputFormat = 0 Then
                    myt.rbOutputFormatKIPGL.Checked = True
                Else
                    myt.rbOutputFormatDORRELORScript.Checked = True
                End If
            End If

            LoadCombo(myt.cboFolding, kdInfo.ai.folderPresets)
            ' As with stamps, the first folder preset means folding off and is removed after
            ' selection.
            If kdInfo.dm.dmDorrelor.dorrelorFolderName = kdInfo.ai.folderPresets(0) Then
                myt.chkFolderEnabled.Checked = False
                myt.cboFolding.Enabled = False
            Else
                myt.chkFolderEnabled.Checked = True
                myt.cboFolding.Text = kdInfo.dm.dmDorrelor.dorrelorFolderName
                myt.cboFolding.Enabled = True
            End If
            If myt.cboFolding.SelectedIndex < 0 Then
                SelectDropDown(myt.cboFolding, 0)
            End If
            If myt.cboFolding.Items.Count > 0 Then
                myt.cboFolding.Items.RemoveAt(0)
            End If

            ' 0 hides the output group, 1 selects rear, and any larger value selects front.
            If kdInfo.dm.dmDorrelor.dorrelorOutputFeeder > 0 Then
                myt.grpOutputFeeder.Visible = True
                If kdInfo.dm.dmDorrelor.dorrelorOutputFeeder = 1 Then
                    myt.rbOutputRear.Checked = True
                Else
                    myt.rbOutputFront.Checked = True
                End If
            Else
                myt.grpOutputFeeder.Visible = False 'feed not available
            End If

            InitAccountingTab(myt, kdInfo)

            myt.DisplayStatus(kdInfo.ps, kdInfo.dm.dmDorrelor.dorrelorIPAddress)

            ' Printer status is copied field by field into myPS.
            myPS.ErrorName = kdInfo.ps.ErrorName
            myPS.Roll1Media = kdInfo.ps.Roll1Media
            myPS.Roll2Media = kdInfo.ps.Roll2Media
            myPS.Roll3Media = kdInfo.ps.Roll3Media
            myPS.Roll4Media = kdInfo.ps.Roll4Media
            myPS.Roll5Media = kdInfo.ps.Roll5Media

            myPS.Roll1 = kdInfo.ps.Roll1
            myPS.Roll2 = kdInfo.ps.Roll2
            myPS.Roll3 = kdInfo.ps.Roll3
            myPS.Roll4 = kdInfo.ps.Roll4
            myPS.Roll5 = kdInfo.ps.Roll5

            myPS.ErrorNumber = kdInfo.ps.ErrorNumber
            myPS.customEntries = kdInfo.ps.customEntries
            myPS.Pscript = kdInfo.ps.Pscript
            myPS.PrintDriverUnifiedAccounting = kdInfo.ps.PrintDriverUnifiedAccounting
            myPS.Roll1Remain = kdInfo.ps.Roll1Remain
            myPS.Roll2Remain = kdInfo.ps.Roll2Remain
            myPS.Roll3Remain = kdInfo.ps.Roll3Remain
            myPS.Roll4Remain = kdInfo.ps.Roll4Remain
            myPS.YellowTonerAmountRemaining = kdInfo.ps.YellowTonerAmountRemaining
            myPS.MagentaTonerAmountRemaining = kdInfo.ps.MagentaTonerAmountRemaining
            myPS.CyanTonerAmountRemaining = kdInfo.ps.CyanTonerAmountRemaining
            myPS.TonerAmountRemaining = kdInfo.ps.TonerAmountRemaining

            myPS.PrinterMeter = kdInfo.ps.PrinterMeter
            myPS.RollInfo = kdInfo.ps.RollInfo
            myPS.Version = kdInfo.ps.Version

            myt.tbRollInfo.Visible = True


        Catch ex As Exception
            TraceWriteError("Error in ShowForm1", ex)
        End Try

        Try
            myt.ShowDialog()
            ShowForm = myt.Ret
            gResult = ShowForm

            ' After the dialog closes, kdInfo and the caller's lkdInfo are replaced by whatever
            ' gkdInfo holds, so gkdInfo is where the dialog's result lives.
            kdInfo = gkdInfo
            lkdInfo = kdInfo

            ' The form is disposed and dropped here, so each instance shows one dialog only. After
            ' this, Handle and a second ShowForm or ShowAcctForm call have no form to use.
            myt.Dispose()
            myt = Nothing

            ' Ret 0, 1 and 2 are posted to the calling window as IDCLOSE, IDOK and IDCANCEL. Any
            ' other value posts nothing. 1024 is WM_USER, so the caller must handle that message
            ' number.
            If ShowForm = 0 Then
                TraceWriteLine("Posting IDCLOSE")
                PostMessage(gkipHandle, 1024, IDCLOSE, "")
            ElseIf ShowForm = 1 Then
                TraceWriteLine("Posting IDOK")
                PostMessage(gkipHandle, 1024, IDOK, "")
            ElseIf ShowForm = 2 Then
                TraceWriteLine("Posting IDCANCEL")
                PostMessage(gkipHandle, 1024, IDCANCEL, "")
            End If

        Catch ex As Exception
            TraceWriteError("Error in ShowForm2", ex)
        End Try

        TraceWriteLine("Leave ShowForm")

    End Function

    ''' <summary>
    ''' An index outside the list clears the selection instead of throwing.
    ''' </summary>
    Private Sub SelectDropDown(ByVal mycbo As ComboBox, ByVal ndx As Integer)
        TraceWriteLine("Enter SelectDropDown")
        If (ndx >= 0) And (ndx < mycbo.Items.Count) Then
            mycbo.SelectedIndex = ndx
        Else
            mycbo.SelectedIndex = -1
        End If

        TraceWriteLine("Leave SelectDropDown")

    End Sub

    Public Function Result() As Integer

        TraceWriteLine("Enter Result")

        ' Pending window messages are processed before the result is returned.
        Application.DoEvents()

        TraceWriteLine("Leave Result")

        Return gResult

    End Function

    Public Function GetResults(ByRef dorrelorIPAddress As String, ByRef lkdInfo As dorrelorDriverInfo) As Integer
        Dim sFileName As String

        TraceWriteLine("Enter GetResults")

        sFileName = Environment.ExpandEnvironmentVariables("%TEMP%\gds_ip_" & dorrelorIPAddress.Replace(".", "_") & ".txt")
        ' When the file is missing, lkdInfo is left as the caller passed it.
        If My.Computer.FileSystem.FileExists(sFileName) Then
            ReadStructureF(lkdInfo, sFileName)
        End If

        TraceWriteLine("Leave GetResults")

        Return gResult

    End Function

    '*************************************************************************************' 
    '*  ShowAcctForm will connect to this class  and call the account form to all this   '
    '*     Only applies to DORRELOR Emulation driver with Account Pack                        '
    '*************************************************************************************' 
    Public Function ShowAcctForm(ByRef lkdInfo As dorrelorDriverInfo) As Integer

        TraceWriteLine("Enter ShowAcctForm")

        gResult = 0 'set it to cancel

        kdInfo = lkdInfo

        ShowAcctForm = 0

        Try
            CurLang = FindLanguageID()
            ClearForm(myt)

            gkdInfo = kdInfo

            ' Pages are removed from the highest index down, so each removal leaves the lower
            ' indices in place. Only the page first at index 5, and any after 6, stay for the
            ' accounting dialog.
            myt.tabMain.TabPages.RemoveAt(6)
            myt.tabMain.TabPages.RemoveAt(4)
            myt.tabMain.TabPages.RemoveAt(3)
            myt.tabMain.TabPages.RemoveAt(2)
            myt.tabMain.TabPages.RemoveAt(1)
            myt.tabMain.TabPages.RemoveAt(0)

            myt.Text = kdInfo.dm.dmPublic.dmDeviceName & " - " & GetString("str300")

            InitAccountingTab(myt, kdInfo)

            myt.tbRollInfo.Visible = False

        Catch ex As Exception
            TraceWriteError("Error in ShowAcctForm1", ex)
        End Try

        Try
            myt.ShowDialog()
            ShowAcctForm = myt.Ret
            gResult = ShowAcctForm

            kdInfo = gkdInfo
            lkdInfo = kdInfo

            myt.Dispose()
            myt = Nothing

        Catch ex As Exception
            TraceWriteError("Error in ShowAcctForm2", ex)
        End Try

        TraceWriteLine("Leave ShowAcctForm")

    End Function

    ''' <summary>
    ''' These are the values a control keeps when the settings do not set it, for example landscape,
    ''' collation on, 1 copy and 100 percent scaling.
    ''' </summary>
    Private Sub ClearForm(ByVal myt As frmIxvoTix)
        TraceWriteLine("Enter ClearForm")

        With myt

            .cboPaperSize.Items.Clear()
            .cboMediaType.Items.Clear()
            .nudScaling.Value = 100
            .nudPaperScaling.Value = 100
            .rbOrientationLandScape.Checked = True
            .rbMediaSourceSourceRoll.Checked = True
            .cboAlignment.Items.Clear()
            .nudCopies.Value = 1
            .rbCollationOn.Checked = True
            .rbPageOrderForward.Checked = True
            .rbMirroringOff.Checked = True
            .rbInvertOff.Checked = True
            .rbSimple.Checked = True
            .cboPrintQuality.Items.Clear()
            .cboColorFilter.Items.Clear()
            .cboPreset.Items.Clear()
            .tbrBrightness.Value = 0
            .tbrColorAdjustmentGR.Value = 0
            .tbrColorAdjustmentBY.Value = 0
            .nudBrightness.Value = 0
            .nudColorAdjustmentGR.Value = 0
            .nudColorAdjustmentBY.Value = 0
            .chkBlackTrapping.Checked = False
            .chkColorTrapping.Checked = False
            .chkStampEnable.Checked = False
            .cboStamp.Items.Clear()
            .chkSeparatorJob.Checked = False
            .chkSeparatorSet.Checked = False
            .chkHeaderEnable.Checked = False
            .rbHeaderLead.Checked = True
            .cboHeaderSize.Items.Clear()
            .chkFolderEnabled.Checked = False
            .cboFolding.Items.Clear()
            .rbOutputFront.Checked = True
            .rbOutputFormatKIPGL.Checked = True
            .lblJobOwnerUser.Text = ""
            .lblJobOwnerDist.Text = ""
            .lblJobOwnerDesc.Text = ""
            .cboJobOwnerUser.Items.Clear()
            .cboJobOwnerDist.Items.Clear()
            .cboJobOwnerDesc.Items.Clear()

            .lblIPAddress.Text = "" 'DorrelorIPAddress
            .lblDriverVersion.Text = "" 'DriverVersion

            .lblLoadedConsumeablesRoll1.Text = "" 'Roll1
            .lblLoadedConsumeablesRoll2.Text = "" 'Roll2
            .lblLoadedConsumeablesRoll3.Text = "" 'Roll3
            .lblLoadedConsumeablesRoll4.Text = "" 'Roll4
            .lblLoadedConsumeablesRoll5.Text = "" 'Roll5

            .R1.Visible = False
            .R1a.Visible = False
            .R1b.Visible = False
            .R1c.Visible = False
            .R1d.Visible = False
            .R2.Visible = False
            .R2a.Visible = False
            .R2b.Visible = False
            .R2c.Visible = False
            .R2d.Visible = False
            .R3.Visible = False
            .R3a.Visible = False
            .R3b.Visible = False
            .R3c.Visible = False
            .R3d.Visible = False
            .R4.Visible = False
            .R4a.Visible = False
            .R4b.Visible = False
            .R4c.Visible = False
            .R4d.Visible = False

            .lblLoadedConsumeablesTonerC.Text = "" 'TonerC
            .lblLoadedConsumeablesTonerY.Text = "" 'TonerY
            .lblLoadedConsumeablesTonerM.Text = "" 'TonerM
            .lblLoadedConsumeablesTonerBK.Text = "" 'TonerK

            .lblPrinterMeters.Text = "" 'Meters

            .tbRollInfo.Text = "" ' roll info string

        End With
        TraceWriteLine("Leave ClearForm")

    End Sub

    Private Sub InitAccountingTab(ByRef myt As frmIxvoTix, ByRef kdInfo As dorrelorDriverInfo)
        ' Each failing statement is skipped and the next one runs, so one missing accounting field
        ' does not stop the rest of the tab from filling.
        On Error Resume Next

        TraceWriteLine("Enter InitAccountingTab")

        myt.lblRequired.Visible = False   'hide the required label text
        myt.pbRequired.Visible = False    'hide the red asterisk
        myt.pbRequiredUser.Visible = False    'hide the red asterisk
        myt.pbRequiredDesc.Visible = False    'hide the red asterisk
        myt.pbRequiredDist.Visible = False    'hide the red asterisk

        'Requestor
        myt.lblJobOwnerUser.Text = kdInfo.ai.requester.EntryPrompt

        'Distribution
        myt.lblJobOwnerDist.Text = kdInfo.ai.distribution.EntryPrompt

        'description
        myt.lblJobOwnerDesc.Text = kdInfo.ai.description.EntryPrompt

        'Requestor
        If kdInfo.ai.requester.pulldown = 1 Then
            ' Pulldown 1 restricts the entry to the list and shows the find button. Otherwise the
            ' box takes free text.
            myt.cboJobOwnerUser.DropDownStyle = ComboBoxStyle.DropDownList
        Else
            myt.cboJobOwnerUser.DropDownStyle = ComboBoxStyle.Simple
        End If
        If kdInfo.ai.requester.pulldown = 1 Then
            LoadCombo(myt.cboJobOwnerUser, kdInfo.ai.requester.Pulldowns)
            myt.btnJobOwnerUserFind.Visible = True   'show button
        Else
            myt.btnJobOwnerUserFind.Visible = False
        End If

        'Requestor
        If kdInfo.ai.requester.required = 1 Then
            ' A required field shows the shared required label and gets a "* " prefix on its
            ' prompt.
            myt.lblRequired.Visible = True
            myt.lblJobOwnerUser.Text = "* " & myt.lblJobOwnerUser.Text
        End If

        'Requestor
        myt.cboJobOwnerUser.Text = Environment.ExpandEnvironmentVariables(kdInfo.dm.dmDorrelor.dorrelorRequester)

        'Distribution
        If kdInfo.ai.distribution.pulldown = 1 Then
            myt.cboJobOwnerDist.DropDownStyle = ComboBoxStyle.DropDownList
        Else
            myt.cboJobOwnerDist.DropDownStyle = ComboBoxStyle.Simple
        End If
        If kdInfo.ai.distribution.pulldown = 1 Then
            LoadCombo(myt.cboJobOwnerDist, kdInfo.ai.distribution.Pulldowns)
            myt.btnJobOwnerDistFind.Visible = True   'show button
        Else
            myt.btnJobOwnerDistFind.Visible = False
        End If

        'Distribution
        If kdInfo.ai.distribution.required = 1 Then
            myt.lblRequired.Visible = True
            myt.lblJobOwnerDist.Text = "* " & myt.lblJobOwnerDist.Text
        End If

        'Distribution
        myt.cboJobOwnerDist.Text = Environment.ExpandEnvironmentVariables(kdInfo.dm.dmDorrelor.dorrelorDistribution)

        'description
        If kdInfo.ai.description.pulldown = 1 Then
            myt.cboJobOwnerDesc.DropDownStyle = ComboBoxStyle.DropDownList
        Else
            myt.cboJobOwnerDesc.DropDownStyle = ComboBoxStyle.Simple
        End If
        If kdInfo.ai.description.pulldown = 1 Then
            LoadCombo(myt.cboJobOwnerDesc, kdInfo.ai.description.Pulldowns)
            myt.btnJobOwnerDescFind.Visible = True   'show button
        Else
            myt.btnJobOwnerDescFind.Visible = False
        End If

        'description
        If kdInfo.ai.description.required = 1 Then
            myt.lblRequired.Visible = True
            myt.lblJobOwnerDesc.Text = "* " & myt.lblJobOwnerDesc.Text
        End If

        'description
        myt.cboJobOwnerDesc.Text = Environment.ExpandEnvironmentVariables(kdInfo.dm.dmDorrelor.dorrelorDescription)

        TraceWriteLine("Leave InitAccountingTab")

    End Sub

    '*************************************************************************************' 
    '*  Language uses this method to retrieve the card list stored in temporary file     *'
    '*************************************************************************************' 

    Public Function ReadStructure(ByRef kdInfo As dorrelorDriverInfo) As Boolean
        Dim myXMLFile As String

        ' Uses a fixed file name in Temp, not the per-address file used by ShowForm and
        ' GetResults.
        myXMLFile = System.Environment.GetEnvironmentVariable("Temp") & "\MyKIPdriverUI.dat"
        Return ReadStructureF(kdInfo, myXMLFile)

    End Function

    Public Function ReadStructureF(ByRef kdInfo As dorrelorDriverInfo, ByRef myXMLFile As String) As Boolean
        Try
            Using reader As New StreamReader(myXMLFile)
                kdInfo = CType(New Xml.Serialization.XmlSerializer(GetType(dorrelorDriverInfo)).Deserialize(reader), dorrelorDriverInfo)
            End Using
            Return True
        Catch ex As Exception
            TraceWriteError("Error in ReadStructureF", ex)
            Return False
        End Try
    End Function

    '*************************************************************************************' 
    '*  Language uses this method to save the card list to be used by Printing App       *'
    '*************************************************************************************' 
    Public Sub SaveStructure(ByRef kdInfo As dorrelorDriverInfo)
        Dim myXMLFile As String

        myXMLFile = System.Environment.GetEnvironmentVariable("Temp") & "\MyKIPdriverUI.dat"
        SaveStructureF(kdInfo, myXMLFile)

    End Sub
    Public Sub SaveStructureF(ByRef kdInfo As dorrelorDriverInfo, ByRef myXMLFile As String)
        Try
            Using writer As New StreamWriter(myXMLFile)
                Call New Xml.Serialization.XmlSerializer(GetType(dorrelorDriverInfo)).Serialize(writer, kdInfo)
            End Using
        Catch ex As Exception
            TraceWriteError("Error in SaveStructureF", ex)
        End Try
    End Sub

    '*************************************************************************************' 
    '*  Class constructor                                                                *'
    '*************************************************************************************' 
    Public Sub New()
        MyBase.New()

        ' The form is created here so Handle is valid straight after construction.
        myt = New frmIxvoTix

        TraceWriteLine("New instance of class clsIxvoTix.vb")

    End Sub
End Class
