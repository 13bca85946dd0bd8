' Declares the designer half of a Windows Forms dialog whose fields hold tab pages, group boxes,
' radio buttons, check boxes, combo boxes, numeric spinners, track bars, picture boxes and panels
' for print settings and printer status. The constructor runs InitializeComponent, which in the
' designer pattern creates and lays out these controls, so each WithEvents field stays Nothing
' until that call returns. Dispose releases the components container before the base form disposes
' itself. Three plain fields at the end hold an integer, an array of points and a flag, starting
' at 0, Nothing and True.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIxvoTix
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form's disposal run even if disposing the container throws,
        ' so the window handle and child controls are still released.
        Try
            ' disposing is False when the call comes from the finalizer, where other managed
            ' objects may already be finalized, so the container is touched only on an explicit
            ' Dispose; the Nothing check covers a form where no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component added to it, which is how
                ' non-control components such as an image list can be released together with the
                ' form.
                components.Dispose()
            End If
        Finally
            ' The base Form disposal also disposes the child controls held in the form's Controls
            ' collection.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these fields; assigning a new
    ''' control to one of them detaches those handlers from the old control and attaches them to the
    ''' new one, so replacing a control at run time keeps its handlers. Friend makes every control
    ''' reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabMedia As System.Windows.Forms.TabPage
    Friend WithEvents grpPaperScaling As System.Windows.Forms.GroupBox
    Friend WithEvents grpScaling As System.Windows.Forms.GroupBox
    Friend WithEvents grpMediaType As System.Windows.Forms.GroupBox
    Friend WithEvents cboMediaType As System.Windows.Forms.ComboBox
    Friend WithEvents grpMediaSource As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Auto-checked radio buttons clear each other only when they share a parent container, so the
    ''' three media source buttons, including rbMediaSourceTrayFeed further down, form one exclusive
    ''' set only if they sit in the same group box.
    ''' </summary>
    Friend WithEvents rbMediaSourceSheetFeed As System.Windows.Forms.RadioButton
    Friend WithEvents rbMediaSourceSourceRoll As System.Windows.Forms.RadioButton
    Friend WithEvents grpPaperSize As System.Windows.Forms.GroupBox
    Friend WithEvents cboPaperSize As System.Windows.Forms.ComboBox
    Friend WithEvents grpAlignment As System.Windows.Forms.GroupBox
    Friend WithEvents cboAlignment As System.Windows.Forms.ComboBox
    Friend WithEvents grpOrientation As System.Windows.Forms.GroupBox
    Friend WithEvents pbOrientation As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These four orientation buttons follow the same rule: checking one clears the others only
    ''' while all four share one parent.
    ''' </summary>
    Friend WithEvents rbOrientationReversePortrait As System.Windows.Forms.RadioButton
    Friend WithEvents rbOrientationReverseLandscape As System.Windows.Forms.RadioButton
    Friend WithEvents rbOrientationPortrait As System.Windows.Forms.RadioButton
    Friend WithEvents rbOrientationLandScape As System.Windows.Forms.RadioButton
    Friend WithEvents tabCopies As System.Windows.Forms.TabPage
    Friend WithEvents grpInvert As System.Windows.Forms.GroupBox
    Friend WithEvents pbInvert As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each On/Off pair here, and those for mirroring, page order and collation, relies on its own
    ''' group box parent to keep exactly one button of the pair checked once either has been
    ''' checked.
    ''' </summary>
    Friend WithEvents rbInvertOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbInvertOn As System.Windows.Forms.RadioButton
    Friend WithEvents grpMirroring As System.Windows.Forms.GroupBox
    Friend WithEvents pbMirroring As System.Windows.Forms.PictureBox
    Friend WithEvents rbMirroringOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbMirroringOn As System.Windows.Forms.RadioButton
    Friend WithEvents grpPageOrder As System.Windows.Forms.GroupBox
    Friend WithEvents pbPageOrder As System.Windows.Forms.PictureBox
    Friend WithEvents rbPageOrderReverse As System.Windows.Forms.RadioButton
    Friend WithEvents rbPageOrderForward As System.Windows.Forms.RadioButton
    Friend WithEvents grpCollation As System.Windows.Forms.GroupBox
    Friend WithEvents pbCollation As System.Windows.Forms.PictureBox
    Friend WithEvents rbCollationOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbCollationOn As System.Windows.Forms.RadioButton
    Friend WithEvents grpCopies As System.Windows.Forms.GroupBox
    Friend WithEvents tabStamping As System.Windows.Forms.TabPage
    Friend WithEvents grpSeparator As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Check boxes, unlike radio buttons, are independent, so both separator options can be on at
    ''' once.
    ''' </summary>
    Friend WithEvents chkSeparatorSet As System.Windows.Forms.CheckBox
    Friend WithEvents chkSeparatorJob As System.Windows.Forms.CheckBox
    Friend WithEvents grpHeader As System.Windows.Forms.GroupBox
    Friend WithEvents chkHeaderEnable As System.Windows.Forms.CheckBox
    Friend WithEvents rbHeaderTrail As System.Windows.Forms.RadioButton
    Friend WithEvents rbHeaderLead As System.Windows.Forms.RadioButton
    Friend WithEvents grpStamp As System.Windows.Forms.GroupBox
    Friend WithEvents cboStamp As System.Windows.Forms.ComboBox
    Friend WithEvents tabPrinterOptions As System.Windows.Forms.TabPage
    Friend WithEvents grpFolding As System.Windows.Forms.GroupBox
    Friend WithEvents cboFolding As System.Windows.Forms.ComboBox
    Friend WithEvents grpOutputFormat As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The two output format buttons exclude each other through their shared parent, so reading
    ''' Checked on one of them is enough to know the format.
    ''' </summary>
    Friend WithEvents rbOutputFormatDORRELORScript As System.Windows.Forms.RadioButton
    Friend WithEvents rbOutputFormatKIPGL As System.Windows.Forms.RadioButton
    Friend WithEvents tabAccounting As System.Windows.Forms.TabPage
    Friend WithEvents grpJobOwner As System.Windows.Forms.GroupBox
    Friend WithEvents btnJobOwnerDescFind As System.Windows.Forms.Button
    Friend WithEvents btnJobOwnerDistFind As System.Windows.Forms.Button
    Friend WithEvents btnJobOwnerUserFind As System.Windows.Forms.Button
    Friend WithEvents lblJobOwnerDesc As System.Windows.Forms.Label
    Friend WithEvents lblJobOwnerDist As System.Windows.Forms.Label
    Friend WithEvents lblJobOwnerUser As System.Windows.Forms.Label
    Friend WithEvents cboJobOwnerDesc As System.Windows.Forms.ComboBox
    Friend WithEvents cboJobOwnerDist As System.Windows.Forms.ComboBox
    Friend WithEvents cboJobOwnerUser As System.Windows.Forms.ComboBox
    Friend WithEvents tabPrinterStatus As System.Windows.Forms.TabPage
    Friend WithEvents grpPrinterMeters As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrinterMeters As System.Windows.Forms.Label
    Friend WithEvents grpLoadedConsumables As System.Windows.Forms.GroupBox
    Friend WithEvents lblLoadedConsumeablesTonerBK As System.Windows.Forms.Label
    Friend WithEvents pbLoadedConsumeablesTonerBK As System.Windows.Forms.PictureBox
    Friend WithEvents lblLoadedConsumeablesRoll4 As System.Windows.Forms.Label
    Friend WithEvents lblLoadedConsumeablesRoll3 As System.Windows.Forms.Label
    Friend WithEvents lblLoadedConsumeablesRoll2 As System.Windows.Forms.Label
    Friend WithEvents lblLoadedConsumeablesRoll1 As System.Windows.Forms.Label
    Friend WithEvents grpDriverVersion As System.Windows.Forms.GroupBox
    Friend WithEvents lblDriverVersion As System.Windows.Forms.Label
    Friend WithEvents grpIPAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblIPAddress As System.Windows.Forms.Label
    Friend WithEvents tbRollInfo As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDebug As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' An image list serves images by index or key; if it is created with the components container,
    ''' the Dispose above releases it.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cboHeaderSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblHeaderSize As System.Windows.Forms.Label
    Friend WithEvents lblLoadedConsumeablesRoll5 As System.Windows.Forms.Label
    Friend WithEvents pbLoadedConsumeablesTonerY As System.Windows.Forms.PictureBox
    Friend WithEvents pbLoadedConsumeablesTonerM As System.Windows.Forms.PictureBox
    Friend WithEvents pbLoadedConsumeablesTonerC As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' NumericUpDown.Value is Decimal and setting it outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException, so any value loaded into these three spinners must be checked
    ''' or clamped first.
    ''' </summary>
    Friend WithEvents nudScaling As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPaperScaling As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudCopies As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnInstallRequest As System.Windows.Forms.Button
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents tabColorOptions As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblLoadedConsumeablesTonerY As System.Windows.Forms.Label
    Friend WithEvents lblLoadedConsumeablesTonerM As System.Windows.Forms.Label
    Friend WithEvents lblLoadedConsumeablesTonerC As System.Windows.Forms.Label
    Friend WithEvents grpColorOptions As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' rbSimple and rbAdvanced exclude each other only through a shared parent; their Checked
    ''' values are the only state here tying them to pnlSimple and pnlAdvanced.
    ''' </summary>
    Friend WithEvents rbAdvanced As System.Windows.Forms.RadioButton
    Friend WithEvents rbSimple As System.Windows.Forms.RadioButton
    Friend WithEvents pnlAdvanced As System.Windows.Forms.Panel
    Friend WithEvents chkColorTrapping As System.Windows.Forms.CheckBox
    Friend WithEvents chkBlackTrapping As System.Windows.Forms.CheckBox
    Friend WithEvents cboColorFilter As System.Windows.Forms.ComboBox
    Friend WithEvents cboPrintQuality As System.Windows.Forms.ComboBox
    Friend WithEvents lblColorFilter As System.Windows.Forms.Label
    Friend WithEvents lblPrintQuality As System.Windows.Forms.Label
    Friend WithEvents pnlSimple As System.Windows.Forms.Panel
    Friend WithEvents pbPreset As System.Windows.Forms.PictureBox
    Friend WithEvents pnlAdjustments As System.Windows.Forms.Panel
    ''' <summary>
    ''' The same Decimal range rule applies to these colour adjustment and brightness spinners.
    ''' </summary>
    Friend WithEvents nudColorAdjustmentBY As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudColorAdjustmentGR As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudBrightness As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblColorAdjustment As System.Windows.Forms.Label
    Friend WithEvents lblBrightness As System.Windows.Forms.Label
    Friend WithEvents pbColorAdjustmentGR As System.Windows.Forms.PictureBox
    Friend WithEvents pbBrightness As System.Windows.Forms.PictureBox
    Friend WithEvents pbColorAdjustmentBY As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TrackBar.Value is Integer and also throws outside Minimum to Maximum; copying a spinner's
    ''' Decimal into it needs a conversion, and CInt rounds halves to even, so 12.5 becomes 12 while
    ''' 13.5 becomes 14.
    ''' </summary>
    Friend WithEvents tbrBrightness As System.Windows.Forms.TrackBar
    Friend WithEvents tbrColorAdjustmentGR As System.Windows.Forms.TrackBar
    Friend WithEvents tbrColorAdjustmentBY As System.Windows.Forms.TrackBar
    Friend WithEvents cboPreset As System.Windows.Forms.ComboBox
    Friend WithEvents lblPreset As System.Windows.Forms.Label
    Friend WithEvents pnlTonerC As System.Windows.Forms.Panel
    Friend WithEvents pnlTonerY As System.Windows.Forms.Panel
    Friend WithEvents pnlTonerM As System.Windows.Forms.Panel
    Friend WithEvents pnlTonerBK As System.Windows.Forms.Panel
    Friend WithEvents lblRequired As System.Windows.Forms.Label
    Friend WithEvents pbRequiredDesc As System.Windows.Forms.PictureBox
    Friend WithEvents pbRequiredDist As System.Windows.Forms.PictureBox
    Friend WithEvents pbRequiredUser As System.Windows.Forms.PictureBox
    Friend WithEvents pbRequired As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents grpOutputFeeder As System.Windows.Forms.GroupBox
    Friend WithEvents rbOutputRear As System.Windows.Forms.RadioButton
    Friend WithEvents rbOutputFront As System.Windows.Forms.RadioButton
    Friend WithEvents chkStampEnable As System.Windows.Forms.CheckBox
    Friend WithEvents btnShowSize As System.Windows.Forms.Button
    Friend WithEvents btnShowScale As System.Windows.Forms.Button
    Friend WithEvents chkFolderEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents rbMediaSourceTrayFeed As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents R1 As System.Windows.Forms.Panel
    Friend WithEvents R1a As System.Windows.Forms.Panel
    Friend WithEvents R1d As System.Windows.Forms.Panel
    Friend WithEvents R1c As System.Windows.Forms.Panel
    Friend WithEvents R1b As System.Windows.Forms.Panel
    Friend WithEvents R2 As System.Windows.Forms.Panel
    Friend WithEvents R2d As System.Windows.Forms.Panel
    Friend WithEvents R2c As System.Windows.Forms.Panel
    Friend WithEvents R2b As System.Windows.Forms.Panel
    Friend WithEvents R2a As System.Windows.Forms.Panel
    Friend WithEvents R4 As System.Windows.Forms.Panel
    Friend WithEvents R4d As System.Windows.Forms.Panel
    Friend WithEvents R4c As System.Windows.Forms.Panel
    Friend WithEvents R4b As System.Windows.Forms.Panel
    Friend WithEvents R4a As System.Windows.Forms.Panel
    Friend WithEvents R3 As System.Windows.Forms.Panel
    Friend WithEvents R3d As System.Windows.Forms.Panel
    Friend WithEvents R3c As System.Windows.Forms.Panel
    Friend WithEvents R3b As System.Windows.Forms.Panel
    Friend WithEvents R3a As System.Windows.Forms.Panel

    ''' <summary>
    ''' Public Integer starting at 0; any code holding a reference to the form can read or set it,
    ''' and the field stays readable after the window closes because it belongs to the object, not
    ''' the window.
    ''' </summary>
    Public Ret As Integer = 0
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until assigned; reading its Length or
    ''' indexing it before then throws NullReferenceException.
    ''' </summary>
    Public DorrelorFormSize() As Point
    ''' <summary>
    ''' Starts True for every new instance; being Private, only code inside this class, including
    ''' other parts of this partial class, can change it.
    ''' </summary>
    Private bFormLoading As Boolean = True

    ''' <summary>
    ''' Public parameterless constructor; InitializeComponent has to run here before any control
    ''' field is used, since in the designer pattern that call is what creates and assigns the
    ''' controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
