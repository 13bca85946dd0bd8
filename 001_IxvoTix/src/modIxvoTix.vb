Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' Shared state and helpers of the printing-preferences dialog: tracing, the localized strings of
''' printDriver, the dialog's working driver info and the messages posted to the host's window.
''' </summary>
Module modIxvoTix

    Public gkdInfo As dorrelorDriverInfo        ' the dialog's working copy of the driver info
    Public gkipHandle As IntPtr                 ' the host's window handle
    Public bColor As Boolean                    ' True on a colour printer
    Public HeaderDisabledText As String         ' header size entry that means "no header"
    Public myPS As printerStatus2               ' status copy filled by ShowForm
    Public findList() As String                 ' frmFind's entries
    Public findListU() As String                ' the same entries in upper case
    Public CurLang As String = FindLanguageID()

    Public Const IDOK As Integer = 1
    Public Const IDCANCEL As Integer = 2
    Public Const IDCLOSE As Integer = 8

    Public Declare Function PostMessage Lib "user32" Alias "PostMessageA" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As String) As Integer

    Public Sub TraceWriteLine(ByVal text As String)
        Trace.WriteLine(text)
    End Sub

    Public Sub TraceWriteError(ByVal text As String, ByVal ex As Exception)
        Trace.WriteLine(text & ": " & ex.ToString)
    End Sub

    ' The name of the user's UI language, e.g. "de-DE".
    Public Function FindLanguageID() As String
        Return CultureInfo.CurrentUICulture.Name
    End Function

    Public Function GetString(ByVal name As String) As String
        Return printDriver.ResourceManager.GetString(name, CultureInfo.GetCultureInfo(CurLang))
    End Function

    ' Asks the printer for its status: the reply's ";"-separated fields, "" when it cannot be reached.
    Public Function RefreshStatus(ByVal deviceName As String, ByVal ipAddress As String, ByVal port As String, ByVal unique As String) As String
        Return AskPrinter("RefreshStatus;" & deviceName & ";" & ipAddress & ";" & port & ";" & unique, ipAddress, port)
    End Function

    ' Sends the install request to the printer: its reply as a number, 0 when it cannot be reached.
    Public Function InstallRequest(ByVal deviceName As String, ByVal ipAddress As String, ByVal port As String) As Integer
        Return Val(AskPrinter("InstallRequest;" & deviceName & ";" & ipAddress & ";" & port, ipAddress, port))
    End Function

    ' Writes one request line to the printer at ipAddress:port and reads its one-line reply.
    Private Function AskPrinter(ByVal request As String, ByVal ipAddress As String, ByVal port As String) As String
        TraceWriteLine("Enter AskPrinter: " & request)
        Try
            Using client As New TcpClient()
                If Not client.ConnectAsync(ipAddress, CInt(port)).Wait(5000) Then Return ""
                client.ReceiveTimeout = 10000
                Dim stream As NetworkStream = client.GetStream()
                Dim writer As New StreamWriter(stream)
                writer.WriteLine(request)
                writer.Flush()
                Dim reply As String = New StreamReader(stream).ReadLine()
                Return If(reply, "")
            End Using
        Catch ex As Exception
            TraceWriteError("Error in AskPrinter", ex)
            Return ""
        End Try
    End Function

End Module
