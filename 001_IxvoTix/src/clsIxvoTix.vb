' Drives a modal printer-settings dialog. ShowForm copies a dorrelorDriverInfo into the form's
' controls, saves it as XML in a temp file named after the printer's IP address, shows the dialog,
' then hands back whatever the shared gkdInfo holds and posts the result to a caller-supplied
' window handle. ShowAcctForm runs the same cycle with only the accounting page left. GetResults
' and ReadStructure read XML snapshots back, and Result returns the last dialog result. State
' passes through shared module members (gkdInfo, gkipHandle, bColor, myPS, CurLang) as well as
' these fields. The form is built in the constructor and released after one dialog, so each
' instance serves one display call.
Option Explicit On
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Public Class clsIxvoTix

    ''' <summary>
    ''' Created once in the constructor and set to Nothing after ShowForm or ShowAcctForm closes its
    ''' dialog; Handle and both display methods need it to still be set.
    ''' </summary>
    Private mainForm As frmIxvoTix 'main form to be displayed

    ''' <summary>
    ''' Last dialog result taken from the form's Ret. It is reset to 0 on entry to each display
    ''' method and returned by Result and GetResults.
    ''' </summary>
    Private gResult As Integer

    ''' <summary>
    ''' Working copy of the driver info. It is filled from the caller's argument and, after the
    ''' dialog, replaced by the shared gkdInfo.
    ''' </summary>
    Public kdInfo As dorrelorDriverInfo

    'The properties is read-only by other apps.
    Public ReadOnly Property Handle() As IntPtr
        Get
            ' Reading Handle makes the form create its window if it has none yet. Once a dialog
            ' has closed, mainForm is Nothing and this read fails.
            Return mainForm.Handle
        End Get
    End Property

    ''' <summary>
    ''' Appends each non-empty string as an item, so combo indices match array indices only until
    ''' the first empty entry. For example, {"A4", "", "A3"} yields items A4 and A3, and index 2
    ''' then falls outside the list.
    ''' </summary>
    Private Sub LoadCombo(ByVal myCbo As ComboBox, ByVal strArray() As String, Optional ByVal bClear As Boolean = True)
        Dim i As Integer

        ' Clearing comes before the Nothing check, so a Nothing array with bClear left True still
        ' empties the combo.
        If bClear = True Then
            myCbo.Items.Clear()
        End If
        If IsNothing(strArray) Then
            Exit Sub
        End If
        For i = 0 To strArray.Length - 1
            Try
                ' Empty strings are skipped rather than added as blank items; an exception from a
                ' single Add is swallowed and the loop continues.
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

        ' gResult stays 0 unless the dialog closes normally and its Ret is copied in below.
        gResult = 0 'set it to cancel

        ' The shared handle is the target of the PostMessage call made after the dialog closes.
        gkipHandle = dorrelorHandle

        ' The form is filled from the driver info the caller passes.
        kdInfo = lkdInfo

        ShowForm = 0

        Try
            Dim sFileName As String = Environment.ExpandEnvironmentVariables("%TEMP%\gds_ip_" & kdInfo.dm.dmDorrelor.dorrelorIPAddress.Replace(".", "_") & ".txt")
            ' The language is set before any GetString call below, so the caption and alignment
            ' items use it.
            CurLang = FindLanguageID()
            ClearForm(mainForm)
            ' Refresh is offered only when the port-monitor flag is non-zero.
            If kdInfo.dm.dmDorrelor.isDorrelorPortMonitor = 0 Then
                mainForm.btnRefresh.Enabled = False
            Else
                mainForm.btnRefresh.Enabled = True
            End If

            ' gkdInfo starts as the incoming info; whatever it holds when the dialog closes
            ' becomes the caller's result.
            gkdInfo = kdInfo

            ' The snapshot is written from the values passed in, before the user edits anything.
            SaveStructureF(gkdInfo, sFileName)

            mainForm.Text = kdInfo.dm.dmPublic.dmDeviceName & " - " & GetString("str300")

            Try
                LoadCombo(mainForm.cboPaperSize, kdInfo.dmi.dorrelorForms)      'fill paper sizes combo box
                ' dmPaperSize is used as an index into the loaded combo; an index out of range
                ' selects nothing (see SelectDropDown).
                SelectDropDown(mainForm.cboPaperSize, kdInfo.dm.dmPublic.dmPaperSize)

                ' DorrelorFormSize gets the same upper bound as dorrelorFormsSizes, so each entry
                ' matches the form name at the same index.
                ReDim mainForm.DorrelorFormSize(kdInfo.dmi.dorrelorFormsSizes.GetUpperBound(0))
                For ndx = 0 To kdInfo.dmi.dorrelorFormsSizes.GetUpperBound(0)
                    mainForm.DorrelorFormSize(ndx).xval = kdInfo.dmi.dorrelorFormsSizes(ndx).xval
                    mainForm.DorrelorFormSize(ndx).yval = kdInfo.dmi.dorrelorFormsSizes(ndx).yval
                Next
            Catch ex As Exception
                TraceWriteError("Error in ShowForm - loc=1", ex)
            End Try

            LoadCombo(mainForm.cboMediaType, kdInfo.ps.customMedia)    'fill media types combo box
            ' The media type is set by text rather than by index, so it is shown even when it is
            ' not one of the loaded customMedia entries.
            mainForm.cboMediaType.Text = kdInfo.dm.dmDorrelor.dorrelorMediaType

            'fill scaling and orientation selection
            mainForm.nudScaling.Value = kdInfo.dm.dmPublic.dmScale

            mainForm.nudPaperScaling.Value = kdInfo.dm.dmDorrelor.dorrelorScale

            ' Values 1 to 4 map to portrait, landscape, reverse portrait and reverse landscape;
            ' any other value falls back to portrait.
            Select Case kdInfo.dm.dmPublic.dmOrientation
                Case 1
                    mainForm.rbOrientationPortrait.Checked = True
                Case 2
                    mainForm.rbOrientationLandScape.Checked = True  'set landscape orientation
                Case 3
                    mainForm.rbOrientationReversePortrait.Checked = True
                Case 4
                    mainForm.rbOrientationReverseLandscape.Checked = True 'set landscape rotated 270 degrees
                Case Else
                    mainForm.rbOrientationPortrait.Checked = True
            End Select

            'fill media source selection
            If kdInfo.ps.DORRELORTrayInstalled = 1 Then
                mainForm.rbMediaSourceTrayFeed.Visible = True 'True only if sheet feeder is attached
            Else
                mainForm.rbMediaSourceTrayFeed.Visible = False
            End If
            ' A media source of 0 selects roll and 1 selects sheet feed; every other value selects
            ' the tray radio, even when that radio is hidden above.
            If kdInfo.dm.dmDorrelor.dorrelorMediaSource = 0 Then
                mainForm.rbMediaSourceSourceRoll.Checked = True
            ElseIf kdInfo.dm.dmDorrelor.dorrelorMediaSource = 1 Then
                mainForm.rbMediaSourceSheetFeed.Checked = True
            Else
                mainForm.rbMediaSourceTrayFeed.Checked = True
            End If

            'Load Alignment array
            mainForm.cboAlignment.Items.Clear()
            mainForm.cboAlignment.Items.Add(GetString("str340"))
            mainForm.cboAlignment.Items.Add(GetString("str341"))
            mainForm.cboAlignment.Items.Add(GetString("str342"))

            SelectDropDown(mainForm.cboAlignment, kdInfo.dm.dmDorrelor.dorrelorAlignment)

            mainForm.nudCopies.Value = kdInfo.dm.dmPublic.dmCopies

            If kdInfo.dm.dmPublic.dmCollate = 0 Then
                mainForm.rbCollationOff.Checked = True
            Else
                mainForm.rbCollationOn.Checked = True
            End If

            If kdInfo.dm.dmDorrelor.dorrelorReverseCollate = 0 Then
                mainForm.rbPageOrderForward.Checked = True
            Else
                mainForm.rbPageOrderReverse.Checked = True
            End If

            If kdInfo.dm.dmDorrelor.dorrelorMirror = 0 Then
                mainForm.rbMirroringOff.Checked = True
            Else
                mainForm.rbMirroringOn.Checked = True
            End If

            If kdInfo.dm.dmDorrelor.dorrelorInvertColor = 0 Then
                mainForm.rbInvertOff.Checked = True
            Else
                mainForm.rbInvertOn.Checked = True
            End If

            ' bColor is a shared member, and it controls which groups below are shown: color
            ' options for color printers, header and output format only for monochrome ones.
            If kdInfo.dm.dmPublic.dmColor = 2 Then 'Color type is DORRELOR_COLOR
                bColor = True
            Else
                bColor = False
            End If

            If Not bColor Then
                ' Removes the third tab page by position, so this depends on the tab order of
                ' frmIxvoTix.
                mainForm.tabMain.TabPages.RemoveAt(2)
                mainForm.pnlTonerC.Visible = False
                mainForm.pnlTonerM.Visible = False
                mainForm.pnlTonerY.Visible = False
                ' The black toner panel is moved half its own size right of and below the cyan
                ' panel's corner. For example, cyan at (10, 20) with black 40 by 30 moves black to
                ' (30, 35).
                mainForm.pnlTonerBK.Location = New System.Drawing.Point(mainForm.pnlTonerC.Location.X + Int(mainForm.pnlTonerBK.Size.Width / 2), mainForm.pnlTonerC.Location.Y + Int(mainForm.pnlTonerBK.Size.Height / 2))
            Else
                mainForm.tabColorOptions.Visible = True

                If kdInfo.dm.dmDorrelor.dorrelorColorType = 0 Then
                    mainForm.rbSimple.Checked = True
                Else
                    mainForm.rbAdvanced.Checked = True
                End If

                ' Print quality, filter and preset are loaded and selected by index only for color
                ' printers; their combos otherwise stay as ClearForm left them.
                LoadCombo(mainForm.cboPrintQuality, kdInfo.ai.qualityLabels)

                SelectDropDown(mainForm.cboPrintQuality, kdInfo.dm.dmDorrelor.dorrelorPrintQuality)

                LoadCombo(mainForm.cboColorFilter, kdInfo.ai.filterLabels)

                SelectDropDown(mainForm.cboColorFilter, kdInfo.ai.filterSelection)
                LoadCombo(mainForm.cboPreset, kdInfo.ai.colorPresets)

                SelectDropDown(mainForm.cboPreset, kdInfo.dm.dmDorrelor.dorrelorColorPreset)

                If kdInfo.dm.dmDorrelor.dorrelorBlackTrapping = 1 Then
                    mainForm.chkBlackTrapping.Checked = True
                Else
                    mainForm.chkBlackTrapping.Checked = False
                End If

                If kdInfo.dm.dmDorrelor.dorrelorColorTrapping = 1 Then
                    mainForm.chkColorTrapping.Checked = True
                Else
                    mainForm.chkColorTrapping.Checked = False
                End If

                ' The numeric values are assigned directly, so a stored value outside a control's
                ' Minimum and Maximum throws, and the outer Catch then skips every remaining step
                ' before the dialog.
                mainForm.nudBrightness.Value = kdInfo.dm.dmDorrelor.dorrelorBrightness

                mainForm.nudColorAdjustmentGR.Value = kdInfo.dm.dmDorrelor.dorrelorColorAdjust1
                mainForm.nudColorAdjustmentBY.Value = kdInfo.dm.dmDorrelor.dorrelorColorAdjust2

            End If
            ' The first stamp entry means "no stamp". It is loaded and then removed from the list,
            ' but it is still compared against stamps(0) below, so ai.stamps needs at least one
            ' element.
            LoadCombo(mainForm.cboStamp, kdInfo.ai.stamps)
            If mainForm.cboStamp.Items.Count > 0 Then
                mainForm.cboStamp.Items.RemoveAt(0)
            End If
            If kdInfo.dm.dmDorrelor.dorrelorStampName = kdInfo.ai.stamps(0) Then
                mainForm.chkStampEnable.Checked = False
                mainForm.cboStamp.Enabled = False
                mainForm.cboStamp.Text = ""
            Else
                mainForm.chkStampEnable.Checked = True
                mainForm.cboStamp.Enabled = True
                mainForm.cboStamp.Text = kdInfo.dm.dmDorrelor.dorrelorStampName
            End If
            ' If the stamp text matches no remaining item, nothing is selected and the first
            ' remaining entry is chosen instead.
            If mainForm.cboStamp.SelectedIndex < 0 Then
                SelectDropDown(mainForm.cboStamp, 0)
            End If

            ' Only a value of exactly 1 ticks a separator box; any other value leaves it unticked.
            mainForm.chkSeparatorJob.Checked = (kdInfo.dm.dmDorrelor.dorrelorJobSeparator = 1)
            mainForm.chkSeparatorSet.Checked = (kdInfo.dm.dmDorrelor.dorrelorSetSeparator = 1)

            If kdInfo.dm.dmDorrelor.dorrelorBannerPos = 0 Then
                mainForm.rbHeaderLead.Checked = True
            Else
                mainForm.rbHeaderTrail.Checked = True
            End If

            ' And does not short-circuit, so dorrelorBannerSizes must not be Nothing even for
            ' color printers. Headers are offered only for monochrome printers.
            If (kdInfo.dmi.dorrelorBannerSizes.Length > 0) And Not bColor Then
                mainForm.grpHeader.Visible = True
                LoadCombo(mainForm.cboHeaderSize, kdInfo.dmi.dorrelorBannerSizes)
                ' The first banner size is the header's "disabled" marker. It is kept in
                ' HeaderDisabledText before it is removed from the combo.
                HeaderDisabledText = mainForm.cboHeaderSize.Items(0)
                If kdInfo.dm.dmDorrelor.dorrelorBannerSize = HeaderDisabledText Then     'first item in combobox is used to "disable" the header option
                    mainForm.chkHeaderEnable.Checked = False
                    mainForm.cboHeaderSize.Text = ""
                Else
                    mainForm.chkHeaderEnable.Checked = True
                    mainForm.cboHeaderSize.Text = kdInfo.dm.dmDorrelor.dorrelorBannerSize
                End If
                ' When the header is disabled, the text is blank, so this selects index 0 (the
                ' marker) just before the marker is removed below.
                If mainForm.cboHeaderSize.SelectedIndex < 0 Then
                    SelectDropDown(mainForm.cboHeaderSize, 0)
                End If
                If mainForm.cboHeaderSize.Items.Count > 0 Then
                    mainForm.cboHeaderSize.Items.RemoveAt(0)                  'remove first entry (used to disable the header option
                End If
                ' The header position and size controls are enabled only when the header checkbox
                ' starts ticked.
                mainForm.rbHeaderLead.Enabled = mainForm.chkHeaderEnable.Checked
                mainForm.rbHeaderTrail.Enabled = mainForm.chkHeaderEnable.Checked
                mainForm.cboHeaderSize.Enabled = mainForm.chkHeaderEnable.Checked

            Else
                mainForm.grpHeader.Visible = False
            End If

            If bColor Then
                mainForm.grpOutputFormat.Visible = False
            Else
                mainForm.grpOutputFormat.Visible = True
                If kdInfo.dm.dmDorrelor.dorrelorOutputFormat = 0 Then
                    mainForm.rbOutputFormatKIPGL.Checked = True
                Else
                    mainForm.rbOutputFormatDORRELORScript.Checked = True
                End If
            End If

            LoadCombo(mainForm.cboFolding, kdInfo.ai.folderPresets)
            ' Folding follows the stamp pattern: folderPresets(0) means "no folding", must exist,
            ' and is removed from the list after selection.
            If kdInfo.dm.dmDorrelor.dorrelorFolderName = kdInfo.ai.folderPresets(0) Then
                mainForm.chkFolderEnabled.Checked = False
                mainForm.cboFolding.Enabled = False
            Else
                mainForm.chkFolderEnabled.Checked = True
                mainForm.cboFolding.Text = kdInfo.dm.dmDorrelor.dorrelorFolderName
                mainForm.cboFolding.Enabled = True
            End If
            If mainForm.cboFolding.SelectedIndex < 0 Then
                SelectDropDown(mainForm.cboFolding, 0)
            End If
            If mainForm.cboFolding.Items.Count > 0 Then
                mainForm.cboFolding.Items.RemoveAt(0)
            End If

            ' Output feeder 0 hides the group, 1 selects rear, and any value above 1 selects
            ' front.
            If kdInfo.dm.dmDorrelor.dorrelorOutputFeeder > 0 Then
                mainForm.grpOutputFeeder.Visible = True
                If kdInfo.dm.dmDorrelor.dorrelorOutputFeeder = 1 Then
                    mainForm.rbOutputRear.Checked = True
                Else
                    mainForm.rbOutputFront.Checked = True
                End If
            Else
                mainForm.grpOutputFeeder.Visible = False 'feed not available
            End If

            ' The accounting fields are filled here for the full dialog as well as for
            ' ShowAcctForm.
            InitAccountingTab(mainForm, kdInfo)

            mainForm.DisplayStatus(kdInfo.ps, kdInfo.dm.dmDorrelor.dorrelorIPAddress)

            ' The printer status fields are mirrored into the shared myPS structure one by one,
            ' not as a whole-structure copy.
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

            mainForm.tbRollInfo.Visible = True


        Catch ex As Exception
            TraceWriteError("Error in ShowForm1", ex)
        End Try

        Try
            ' The dialog is modal, so the lines below run only after it closes.
            mainForm.ShowDialog()
            ' Ret decides both the return value and which message, if any, is posted below.
            ShowForm = mainForm.Ret
            gResult = ShowForm

            ' After the dialog closes, kdInfo and the caller's lkdInfo are replaced by whatever
            ' gkdInfo holds, so gkdInfo is where the dialog's result lives.
            kdInfo = gkdInfo
            ' Because lkdInfo is ByRef, the caller's variable is replaced with gkdInfo. This
            ' happens on every close, whatever Ret is.
            lkdInfo = kdInfo

            ' The form is released here, so a second display call on this instance finds mainForm
            ' set to Nothing.
            mainForm.Dispose()
            mainForm = Nothing

            ' Message number 1024 (the Windows WM_USER base) is posted with IDCLOSE for 0, IDOK
            ' for 1 and IDCANCEL for 2. Any other Ret posts nothing.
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
    ''' Any index outside 0 to Items.Count - 1, including a negative one, clears the selection
    ''' instead of throwing. For example, with three items, ndx 3 gives SelectedIndex -1.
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

    ''' <summary>
    ''' Pending window messages are processed with DoEvents before returning; the value is 0 until a
    ''' dialog has closed.
    ''' </summary>
    Public Function Result() As Integer

        TraceWriteLine("Enter Result")

        Application.DoEvents()

        TraceWriteLine("Leave Result")

        Return gResult

    End Function

    ''' <summary>
    ''' Reads the snapshot that ShowForm wrote for this IP address back into lkdInfo. If the file is
    ''' missing or cannot be parsed, lkdInfo keeps its current value, and the return value is still
    ''' gResult, not the read status.
    ''' </summary>
    Public Function GetResults(ByRef dorrelorIPAddress As String, ByRef lkdInfo As dorrelorDriverInfo) As Integer
        Dim sFileName As String

        TraceWriteLine("Enter GetResults")

        sFileName = Environment.ExpandEnvironmentVariables("%TEMP%\gds_ip_" & dorrelorIPAddress.Replace(".", "_") & ".txt")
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

        ' No temp file is written and no message is posted on this path, unlike ShowForm.
        gResult = 0 'set it to cancel

        kdInfo = lkdInfo

        ShowAcctForm = 0

        Try
            CurLang = FindLanguageID()
            ClearForm(mainForm)

            gkdInfo = kdInfo

            ' Tabs are removed from the highest index down so that each removal leaves the lower
            ' indices unchanged. Of the first seven pages, only the one at index 5 remains.
            mainForm.tabMain.TabPages.RemoveAt(6)
            mainForm.tabMain.TabPages.RemoveAt(4)
            mainForm.tabMain.TabPages.RemoveAt(3)
            mainForm.tabMain.TabPages.RemoveAt(2)
            mainForm.tabMain.TabPages.RemoveAt(1)
            mainForm.tabMain.TabPages.RemoveAt(0)

            mainForm.Text = kdInfo.dm.dmPublic.dmDeviceName & " - " & GetString("str300")

            InitAccountingTab(mainForm, kdInfo)

            ' The roll info box is hidden here, while ShowForm shows it.
            mainForm.tbRollInfo.Visible = False

        Catch ex As Exception
            TraceWriteError("Error in ShowAcctForm1", ex)
        End Try

        Try
            mainForm.ShowDialog()
            ShowAcctForm = mainForm.Ret
            gResult = ShowAcctForm

            ' As in ShowForm, the caller's info is replaced with gkdInfo whatever the dialog
            ' returned.
            kdInfo = gkdInfo
            lkdInfo = kdInfo

            mainForm.Dispose()
            mainForm = Nothing

        Catch ex As Exception
            TraceWriteError("Error in ShowAcctForm2", ex)
        End Try

        TraceWriteLine("Leave ShowAcctForm")

    End Function

    ''' <summary>
    ''' Resets every control to a fixed default before a display method fills it. The parameter
    ''' shadows the field of the same name, and both refer to the same form.
    ''' </summary>
    Private Sub ClearForm(ByVal mainForm As frmIxvoTix)
        TraceWriteLine("Enter ClearForm")

        With mainForm

            .cboPaperSize.Items.Clear()
            .cboMediaType.Items.Clear()
            .nudScaling.Value = 100
            .nudPaperScaling.Value = 100
            ' Landscape is the default, but ShowForm replaces it with the stored orientation;
            ' ShowAcctForm keeps it.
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
            ' Each trackbar is zeroed along with the numeric box beside it.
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

            ' All roll indicator images start hidden; the ShowForm path calls DisplayStatus after
            ' clearing.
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

    ''' <summary>
    ''' On Error Resume Next means a failing statement is skipped and the rest still run, so one
    ''' missing prompt or pulldown list does not stop the other fields.
    ''' </summary>
    Private Sub InitAccountingTab(ByRef mainForm As frmIxvoTix, ByRef kdInfo As dorrelorDriverInfo)
        On Error Resume Next

        TraceWriteLine("Enter InitAccountingTab")

        ' The "required" label starts hidden and is shown again if any of the three fields is
        ' marked required.
        mainForm.lblRequired.Visible = False   'hide the required label text
        mainForm.pbRequired.Visible = False    'hide the red asterisk
        mainForm.pbRequiredUser.Visible = False    'hide the red asterisk
        mainForm.pbRequiredDesc.Visible = False    'hide the red asterisk
        mainForm.pbRequiredDist.Visible = False    'hide the red asterisk

        'Requestor
        mainForm.lblJobOwnerUser.Text = kdInfo.ai.requester.EntryPrompt

        'Distribution
        mainForm.lblJobOwnerDist.Text = kdInfo.ai.distribution.EntryPrompt

        'description
        mainForm.lblJobOwnerDesc.Text = kdInfo.ai.description.EntryPrompt

        'Requestor
        If kdInfo.ai.requester.pulldown = 1 Then
            ' A pulldown value of 1 limits the field to its list and shows its find button; any
            ' other value gives a free-text box.
            mainForm.cboJobOwnerUser.DropDownStyle = ComboBoxStyle.DropDownList
        Else
            mainForm.cboJobOwnerUser.DropDownStyle = ComboBoxStyle.Simple
        End If
        If kdInfo.ai.requester.pulldown = 1 Then
            LoadCombo(mainForm.cboJobOwnerUser, kdInfo.ai.requester.Pulldowns)
            mainForm.btnJobOwnerUserFind.Visible = True   'show button
        Else
            mainForm.btnJobOwnerUserFind.Visible = False
        End If

        'Requestor
        If kdInfo.ai.requester.required = 1 Then
            mainForm.lblRequired.Visible = True
            ' Required fields get a "* " prefix on their prompt.
            mainForm.lblJobOwnerUser.Text = "* " & mainForm.lblJobOwnerUser.Text
        End If

        'Requestor
        mainForm.cboJobOwnerUser.Text = Environment.ExpandEnvironmentVariables(kdInfo.dm.dmDorrelor.dorrelorRequester)

        'Distribution
        If kdInfo.ai.distribution.pulldown = 1 Then
            mainForm.cboJobOwnerDist.DropDownStyle = ComboBoxStyle.DropDownList
        Else
            mainForm.cboJobOwnerDist.DropDownStyle = ComboBoxStyle.Simple
        End If
        If kdInfo.ai.distribution.pulldown = 1 Then
            LoadCombo(mainForm.cboJobOwnerDist, kdInfo.ai.distribution.Pulldowns)
            mainForm.btnJobOwnerDistFind.Visible = True   'show button
        Else
            mainForm.btnJobOwnerDistFind.Visible = False
        End If

        'Distribution
        If kdInfo.ai.distribution.required = 1 Then
            mainForm.lblRequired.Visible = True
            mainForm.lblJobOwnerDist.Text = "* " & mainForm.lblJobOwnerDist.Text
        End If

        'Distribution
        mainForm.cboJobOwnerDist.Text = Environment.ExpandEnvironmentVariables(kdInfo.dm.dmDorrelor.dorrelorDistribution)

        'description
        If kdInfo.ai.description.pulldown = 1 Then
            mainForm.cboJobOwnerDesc.DropDownStyle = ComboBoxStyle.DropDownList
        Else
            mainForm.cboJobOwnerDesc.DropDownStyle = ComboBoxStyle.Simple
        End If
        If kdInfo.ai.description.pulldown = 1 Then
            LoadCombo(mainForm.cboJobOwnerDesc, kdInfo.ai.description.Pulldowns)
            mainForm.btnJobOwnerDescFind.Visible = True   'show button
        Else
            mainForm.btnJobOwnerDescFind.Visible = False
        End If

        'description
        If kdInfo.ai.description.required = 1 Then
            mainForm.lblRequired.Visible = True
            mainForm.lblJobOwnerDesc.Text = "* " & mainForm.lblJobOwnerDesc.Text
        End If

        'description
        mainForm.cboJobOwnerDesc.Text = Environment.ExpandEnvironmentVariables(kdInfo.dm.dmDorrelor.dorrelorDescription)

        TraceWriteLine("Leave InitAccountingTab")

    End Sub

    '*************************************************************************************' 
    '*  Language uses this method to retrieve the card list stored in temporary file     *'
    '*************************************************************************************' 

    Public Function ReadStructure(ByRef kdInfo As dorrelorDriverInfo) As Boolean
        Dim myXMLFile As String

        ' Fixed file name in the temp folder, shared with SaveStructure.
        myXMLFile = System.Environment.GetEnvironmentVariable("Temp") & "\MyKIPdriverUI.dat"
        Return ReadStructureF(kdInfo, myXMLFile)

    End Function

    ''' <summary>
    ''' The XML is deserialized into a new dorrelorDriverInfo. kdInfo is assigned only after that
    ''' succeeds, so on a missing file or bad XML it keeps its old value and the result is False.
    ''' </summary>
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
    ''' <summary>
    ''' Serializes kdInfo as XML, replacing any existing file of that name. A failure is only
    ''' logged, and the caller is not told.
    ''' </summary>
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

        ' The form is created once per instance; the display methods dispose of it and do not
        ' recreate it.
        mainForm = New frmIxvoTix

        TraceWriteLine("New instance of class clsIxvoTix.vb")

    End Sub
End Class
