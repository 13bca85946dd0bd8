''' <summary>
''' Round-trips one sample driver-info record through SaveStructureF and ReadStructureF using a
''' temporary file, after setting a negative brightness and a three-item options array. The XML
''' forms are compared as a whole, and the array fields are also compared directly. Once the file is
''' deleted, a second ReadStructureF must return False.
''' </summary>
Public Class StructureTests

    <Fact>
    Public Sub WhatSaveStructureFWritesReadStructureFReadsBackEqual()
        Dim ui As New clsIxvoTix()
        Dim saved As dorrelorDriverInfo = Sample()
        saved.dm.dmDorrelor.dorrelorBrightness = -5
        saved.dm.dmPrivate.options = {1, 2, 3}
        Dim file As String = Path.GetTempFileName()
        ui.SaveStructureF(saved, file)

        Dim back As New dorrelorDriverInfo
        Assert.True(ui.ReadStructureF(back, file))
        IO.File.Delete(file)
        Assert.Equal(AsXml(saved), AsXml(back))
        Assert.Equal(saved.dmi.dorrelorForms, back.dmi.dorrelorForms)
        Assert.Equal(saved.dmi.dorrelorFormsSizes, back.dmi.dorrelorFormsSizes)
        Assert.Equal(saved.ai.requester.Passwords, back.ai.requester.Passwords)
        Assert.Equal(saved.dm.dmPrivate.options, back.dm.dmPrivate.options)
        Assert.Equal(-5, back.dm.dmDorrelor.dorrelorBrightness)

        Assert.False(ui.ReadStructureF(back, file))
    End Sub

End Class
