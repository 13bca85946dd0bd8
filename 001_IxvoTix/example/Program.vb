' The host's part, and no more: reads a driver info file, shows the printing-preferences dialog
' and writes the driver info back. Usage: Example.exe INPUT OUTPUT [acct]
Module Program

    <STAThread()>
    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: Example.exe INPUT OUTPUT [acct]")
            Return 2
        End If

        Dim driverUI As New IxvoTix.clsIxvoTix()
        Dim info As New IxvoTix.dorrelorDriverInfo
        If Not driverUI.ReadStructureF(info, args(0)) Then
            Console.Error.WriteLine("cannot read " & args(0))
            Return 1
        End If
        driverUI.kdInfo = info

        Dim ret As Integer
        If args.Length > 2 AndAlso args(2) = "acct" Then
            ret = driverUI.ShowAcctForm(info)
        Else
            ret = driverUI.ShowForm(info, IntPtr.Zero)
        End If
        Console.WriteLine("returned " & ret)
        Console.WriteLine("Result() " & driverUI.Result())

        driverUI.SaveStructureF(driverUI.kdInfo, args(1))
        Return 0
    End Function

End Module
