''' <summary>
''' Declares serializable value types that hold printer status, accounting choices and driver header
''' data. dorrelorDriverInfo gathers a PSDEVMODE, a FormData, a printerStatus, an accountingInfo and
''' an integer stat into one value, and accountingInfo in turn nests three accountingEntry values.
''' Arrays here are declared without a size, and several of them have a separate count field beside
''' them, such as customEntries, folderEntries and stampEntries. Both header structures begin with a
''' FILETIME array and end with a signature field.
''' </summary>
<Serializable()> _
Public Structure FILETIME
    ''' <summary>
    ''' The two halves form one 64-bit value as High * 2^32 + Low; for example, High 1 and Low 5
    ''' give 4294967301.
    ''' </summary>
    Dim dwLowDateTime As UInteger
    Dim dwHighDateTime As UInteger
End Structure

<Serializable()> _
Public Structure entrydata
    Dim data As Byte
End Structure

<Serializable()> _
Public Structure printerStatus
    Dim ErrorName As String
    Dim Roll1Media As String
    Dim Roll2Media As String
    Dim Roll3Media As String
    Dim Roll4Media As String
    Dim Roll5Media As String
    Dim Roll1 As String
    Dim Roll2 As String
    Dim Roll3 As String
    Dim Roll4 As String
    Dim Roll5 As String
    ''' <summary>
    ''' customMedia is unsized and is Nothing in a default instance, and nothing in the structure
    ''' ties its length to customEntries below.
    ''' </summary>
    Dim customMedia() As String
    Dim ErrorNumber As Integer
    Dim customEntries As Integer
    Dim Pscript As Integer
    Dim PrintDriverUnifiedAccounting As Integer
    ''' <summary>
    ''' The remaining levels are single unsigned bytes, so each one holds 0 to 255.
    ''' </summary>
    Dim Roll1Remain As Byte
    Dim Roll2Remain As Byte
    Dim Roll3Remain As Byte
    Dim Roll4Remain As Byte
    Dim YellowTonerAmountRemaining As Byte
    Dim MagentaTonerAmountRemaining As Byte
    Dim CyanTonerAmountRemaining As Byte
    Dim TonerAmountRemaining As Byte
    Dim PrinterMeter As String
    Dim RollInfo As String
    Dim Version As String
    Dim DORRELORTrayInstalled As Byte
End Structure

''' <summary>
''' Same fields as printerStatus, minus customMedia and DORRELORTrayInstalled.
''' </summary>
<Serializable()> _
Public Structure printerStatus2
    Dim ErrorName As String
    Dim Roll1Media As String
    Dim Roll2Media As String
    Dim Roll3Media As String
    Dim Roll4Media As String
    Dim Roll5Media As String
    Dim Roll1 As String
    Dim Roll2 As String
    Dim Roll3 As String
    Dim Roll4 As String
    Dim Roll5 As String
    Dim ErrorNumber As Integer
    Dim customEntries As Integer
    Dim Pscript As Integer
    Dim PrintDriverUnifiedAccounting As Integer
    Dim Roll1Remain As Byte
    Dim Roll2Remain As Byte
    Dim Roll3Remain As Byte
    Dim Roll4Remain As Byte
    Dim YellowTonerAmountRemaining As Byte
    Dim MagentaTonerAmountRemaining As Byte
    Dim CyanTonerAmountRemaining As Byte
    Dim TonerAmountRemaining As Byte
    Dim PrinterMeter As String
    Dim RollInfo As String
    ''' <summary>
    ''' printerStatus2 has no array fields, so nothing needs allocating before use, although its
    ''' string fields still start as Nothing.
    ''' </summary>
    Dim Version As String
End Structure

''' <summary>
''' Unlike the other structures here, myStr has no Serializable attribute, so runtime serialization
''' of a myStr value fails.
''' </summary>
Public Structure myStr
    Dim ErrorName As String
End Structure

<Serializable()> _
Public Structure selectedEntry
    Dim selectedPulldown As String
    Dim selectedPassword As String
End Structure

<Serializable()> _
Public Structure accountingEntry
    ''' <summary>
    ''' Pulldowns and Passwords are separate unsized arrays and entries is a separate count, so
    ''' nothing here makes their lengths agree.
    ''' </summary>
    Dim Pulldowns() As String
    Dim Passwords() As String
    Dim DefaultEntry As String
    Dim EntryPrompt As String
    Dim entries As Integer
    Dim required As Byte
    Dim pulldown As Byte
End Structure

<Serializable()> _
Public Structure accountingInfo
    Dim requester As accountingEntry
    Dim distribution As accountingEntry
    Dim description As accountingEntry
    Dim customPapers() As String
    Dim customEntries As Integer

    Dim folderPresets() As String
    Dim folderEntries As Integer

    Dim colorPresets() As String
    Dim colorPresetsEntries As Integer

    Dim stamps() As String
    Dim stampEntries As Integer

    Dim filterLabels() As String
    Dim filterSelection As Integer

    Dim qualityLabels() As String

    Dim clear As Byte
    Dim noreq As Byte
End Structure

<Serializable()> _
Public Structure dorrelorDriverInfo
    ''' <summary>
    ''' Every member is nested by value, so copying a dorrelorDriverInfo copies all scalar fields of
    ''' the whole tree, while array fields remain shared references.
    ''' </summary>
    Dim dm As PSDEVMODE
    Dim dmi As FormData
    Dim ps As printerStatus
    Dim ai As accountingInfo
    Dim stat As Integer
End Structure

<Serializable()> _
Public Structure printerStatusHeader
    ''' <summary>
    ''' time is an unsized FILETIME array and is Nothing until it is allocated.
    ''' </summary>
    Dim time() As FILETIME
    Dim size As UInteger
    Dim signature As UInteger 'signature so we know this is a DORRELOR Driver
End Structure

<Serializable()> _
Public Structure kipaiheader
    Dim time() As FILETIME
    ''' <summary>
    ''' Counts and sizes are UInteger, so they range from 0 to 4294967295 and cannot be negative.
    ''' </summary>
    Dim requesterEntries As UInteger
    Dim distributionEntries As UInteger
    Dim descriptionEntries As UInteger
    Dim requesterSize As UInteger
    Dim distributionSize As UInteger
    Dim descriptionSize As UInteger
    Dim folderEntries As UInteger
    Dim stampEntries As UInteger
    Dim customEntries As UInteger
    Dim cuFoStSize As UInteger
    Dim requesterRequired As Byte
    Dim distributionRequired As Byte
    Dim descriptionRequired As Byte
    Dim clear As Byte
    Dim filterEntries As UInteger
    Dim filterSize As UInteger
    Dim colorPresetsEntries As UInteger
    Dim signature As UInteger 'DORRELOR Driver signature
End Structure
