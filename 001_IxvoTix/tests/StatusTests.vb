Imports System.Net
Imports System.Net.Sockets

Public Class StatusTests

    ' A printer on 127.0.0.1 that answers one connection per reply and records the request lines.
    Private Function Printer(ByVal requests As List(Of String), ParamArray replies() As String) As String
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint once
        ' Start has bound it.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim answer As New Threading.Thread(
            Sub()
                For Each reply As String In replies
                    Using client As TcpClient = listener.AcceptTcpClient()
                        Dim stream As NetworkStream = client.GetStream()
                        requests.Add(New StreamReader(stream).ReadLine())
                        Dim writer As New StreamWriter(stream)
                        writer.WriteLine(reply)
                        writer.Flush()
                    End Using
                Next
                ' After the last reply the listener stops, so a connection beyond the listed
                ' replies is refused.
                listener.Stop()
            End Sub)
        ' A background thread does not keep the test process alive if fewer connections arrive
        ' than replies were listed.
        answer.IsBackground = True
        answer.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port.ToString()
    End Function

    <Fact>
    Public Sub RefreshShowsThePrintersReplyAndAShortOrUnreadableReplyShowsInvalid()
        Dim requests As New List(Of String)
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        ' The three refreshes below take these replies in order; the third matches the first
        ' except that its eleventh field, full, is not a number.
        ui.kdInfo.dm.dmDorrelor.dorrelorIPPort = Printer(requests,
            "Film;Bond;;;;42;24;0;-1;;1;4;0;0;4;255;255;255;Meter: 99 m2;;2.0.2;;0", "short;reply",
            "Film;Bond;;;;42;24;0;-1;;full;4;0;0;4;255;255;255;Meter: 99 m2;;2.0.2;;0")
        Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                f.tabMain.SelectedTab = f.tabPrinterStatus
                Assert.Equal("Roll 1 - 36"" Bond", f.lblLoadedConsumeablesRoll1.Text)
                f.btnRefresh.PerformClick()
                ' The request line joins the command, printer name, host, port and a last field
                ' with semicolons.
                Assert.Equal("RefreshStatus;Wide Format Printer;127.0.0.1;" & ui.kdInfo.dm.dmDorrelor.dorrelorIPPort & ";sample", requests(0))
                ' Fields Film and 42 of the first reply give roll 1, and Bond and 24 give roll 2.
                Assert.Equal("Roll 1 - 42"" Film", f.lblLoadedConsumeablesRoll1.Text)
                Assert.Equal("Roll 2 - 24"" Bond", f.lblLoadedConsumeablesRoll2.Text)
                Assert.Equal("Roll 4 - Empty", f.lblLoadedConsumeablesRoll4.Text)
                Assert.Equal("Toner - 100%", f.lblLoadedConsumeablesTonerBK.Text)
                Assert.Equal("", f.lblLoadedConsumeablesTonerC.Text)
                Assert.Equal("Meter: 99 m2", f.lblPrinterMeters.Text)
                Assert.Equal("2.0.2", f.lblDriverVersion.Text)
                Assert.True(f.R2d.Visible)
                Assert.False(f.R1b.Visible)
                Assert.StartsWith("Roll 1 - 42"" Film", f.tbRollInfo.Text)

                f.btnRefresh.PerformClick()
                ' A reply of only two fields must show INVALID and hide both groups.
                Assert.Equal("INVALID", f.tbRollInfo.Text)
                Assert.False(f.grpLoadedConsumables.Visible)
                Assert.False(f.grpPrinterMeters.Visible)

                ' Clearing the box makes the next check prove that INVALID is written again rather
                ' than left over.
                f.tbRollInfo.Text = ""
                f.btnRefresh.PerformClick()
                Assert.Equal("INVALID", f.tbRollInfo.Text)
                Assert.True(f.btnRefresh.Enabled)
                f.btnCancel.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub InstallRequestSendsItsLineToThePrinter()
        Dim requests As New List(Of String)
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        Dim port As String = Printer(requests, "1")
        ui.kdInfo.dm.dmDorrelor.dorrelorIPPort = port
        Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                f.tabMain.SelectedTab = f.tabPrinterStatus
                f.btnInstallRequest.PerformClick()
                f.btnCancel.PerformClick()
            End Sub)
        ' The list must hold only the install line, so selecting the tab sends no request first;
        ' that line ends at the port, without the refresh line's last field.
        Assert.Equal({"InstallRequest;Wide Format Printer;127.0.0.1;" & port}, requests)
    End Sub

End Class
