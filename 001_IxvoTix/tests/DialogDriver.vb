' Drives the modal dialogs as a user would: waits until a form of a type shows, then sets its
' controls and presses its buttons from a timer that ticks inside the dialog's message loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module DialogDriver

    Private failure As Exception

    Public Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim shown As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                timer.Stop()
                timer.Dispose()
                Try
                    act(shown)
                Catch ex As Exception
                    If failure Is Nothing Then failure = ex
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
                        f.Close()
                    Next
                End Try
            End Sub
        timer.Start()
    End Sub

    ' Calls show, which opens a modal dialog of type T, and acts on that dialog once it shows.
    Public Function Drive(Of T As Form)(ByVal show As Func(Of Integer), ByVal act As Action(Of T)) As Integer
        failure = Nothing
        WhenShown(act)
        Dim ret As Integer = show()
        If failure IsNot Nothing Then Throw New Exception("driving the dialog failed", failure)
        Return ret
    End Function

    ' The example program's sample driver info, read as the host reads it.
    Public Function Sample() As dorrelorDriverInfo
        Dim info As New dorrelorDriverInfo
        Assert.True(New clsIxvoTix().ReadStructureF(info, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.xml")))
        Return info
    End Function

    ' The driver info as SaveStructureF writes it, for comparing whole structures.
    Public Function AsXml(ByVal info As dorrelorDriverInfo) As String
        Dim file As String = Path.GetTempFileName()
        Call New clsIxvoTix().SaveStructureF(info, file)
        Dim text As String = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        Return text
    End Function

End Module
