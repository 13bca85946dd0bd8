' Declares serializable value types for printer settings. DEVMODE holds device name, orientation,
' paper size, scale, copies, color and collate. PRIVATEDEVMODE holds flags, a checksum, option
' bytes and custom dimensions. KaGsDEVMODE holds accounting text and output options, and PSDEVMODE
' nests one of each of these three. FormData groups form names, form sizes as Point values, and
' banner sizes. Every field is public, because Dim inside a Structure declares a public member.
Imports System.Runtime.InteropServices

<Serializable()> _
Public Structure FormData
    Dim dorrelorForms() As String
    Dim dorrelorFormsSizes() As IxvoTix.Point
    Dim dorrelorBannerSizes() As String
End Structure

<Serializable()> _
Public Structure Point
    Dim xval As Double
    Dim yval As Double
End Structure

<Serializable()> _
Public Structure DEVMODE
    Dim dmDeviceName As String
    Dim dmOrientation As Short
    Dim dmPaperSize As Short
    Dim dmScale As Short
    Dim dmCopies As Short
    Dim dmColor As Short
    Dim dmCollate As Short
End Structure

<Serializable()> _
Public Structure PRIVATEDEVMODE
    Dim dwPrivDATA As UInteger
    Dim dwFlags As UInteger
    ''' <summary>
    ''' When marshaled to unmanaged memory, this array is laid out inline as exactly five Chars. The
    ''' attribute does not allocate the managed array, which stays Nothing until it is assigned.
    ''' </summary>
    <MarshalAs(UnmanagedType.ByValArray, SizeConst:=5)> Public wstrEPSFile() As Char
    ''' <summary>
    ''' Unsized arrays such as coloradj and options are Nothing in a default instance, so they must
    ''' be allocated before they are indexed.
    ''' </summary>
    Dim coloradj() As COLORADJUSTMENT
    Dim wChecksum As UShort
    Dim wOptionCount As UShort
    Dim options() As Byte
    Dim dmCustomWidth As UInteger
    Dim dmCustomLength As UInteger
End Structure

<Serializable()> _
Public Structure PSDEVMODE
    ''' <summary>
    ''' The parts are nested by value: assigning a PSDEVMODE copies every scalar field of all three
    ''' parts, while array fields still refer to the same arrays.
    ''' </summary>
    Dim dmPublic As DEVMODE
    Dim dmPrivate As PRIVATEDEVMODE
    Dim dmDorrelor As KaGsDEVMODE
End Structure

<Serializable()> _
Public Structure KaGsDEVMODE
    ' Accounting stuff
    Dim dorrelorRequester As String
    Dim dorrelorDistribution As String
    Dim dorrelorDescription As String

    Dim dorrelorBannerSize As String
    Dim dorrelorBannerPos As Integer
    Dim dorrelorScale As UInteger
    Dim dorrelorScaler As UInteger
    Dim dorrelorManagementCleared As Integer
    Dim isDorrelorPortMonitor As Integer
    Dim dorrelorMediaType As String
    Dim dorrelorStampName As String
    Dim dorrelorFolderName As String
    Dim dorrelorFilterNumber As String
    Dim dorrelorMirror As Integer
    Dim dorrelorReverseCollate As Integer
    Dim dorrelorOutputFormat As Integer
    Dim dorrelorMediaSource As Integer
    Dim dorrelorPrintQuality As Integer
    Dim dorrelorBlackTrapping As Byte
    Dim dorrelorColorTrapping As Byte
    Dim dorrelorColorManagement As Byte
    Dim dorrelorMetricUnits As Byte
    Dim dorrelorColorType As Byte
    Dim dorrelorColorPreset As Byte
    ''' <summary>
    ''' These three fields are signed bytes with a range of -128 to 127, unlike the unsigned Byte
    ''' fields above them.
    ''' </summary>
    Dim dorrelorBrightness As SByte
    Dim dorrelorColorAdjust1 As SByte
    Dim dorrelorColorAdjust2 As SByte
    Dim dorrelorTransRequester As String
    Dim dorrelorTransDistribution As String
    Dim dorrelorTransDescription As String
    Dim dorrelorIPAddress As String
    Dim dorrelorIPPort As String
    Dim dorrelorUnique As String
    Dim dorrelorAlignment As Integer
    Dim dorrelorInvertColor As Byte
    Dim dorrelorJobSeparator As Byte
    Dim dorrelorSetSeparator As Byte
    Dim dorrelorOutputFeeder As Byte
    Dim endSignature As UInteger
End Structure
