''' <summary>
''' Checks the custom-size dialog opened from the preferences dialog. The inch and millimetre edges
''' convert into each other, the scale percent sets the scaled edges, and OK carries the scale and
''' the size back into the main dialog and the driver info.
''' </summary>
Public Class PaperSizeTests

    <Fact>
    Public Sub TheCustomSizeAndTheScaleGoBackIntoTheDialog()
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        Dim ret As Integer = Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                Assert.Equal("Show Size...", f.btnShowSize.Text)
                ' Index 6 is the entry named "Custom", and selecting it turns the size button from
                ' showing into changing the size.
                f.cboPaperSize.SelectedIndex = 6
                Assert.Equal("Change Size...", f.btnShowSize.Text)
                WhenShown(Of frmChangeFormSize)(
                    Sub(size)
                        Assert.Equal("Custom", size.txtName.Text)
                        Assert.Equal("36.00", size.txtShortEdgeIn.Text)
                        Assert.Equal("1219.200", size.txtLongEdgeMM.Text)
                        Assert.Equal("914.400", size.txtSSShortEdgeMM.Text)
                        ' 1000 mm / 25.4 gives 39.37 in. At 50% the scaled short edge is 500 mm,
                        ' and the long edge of 1219.2 mm, which is 48 in, becomes 24 in.
                        size.txtShortEdgeMM.Text = "1000"
                        Assert.Equal("39.37", size.txtShortEdgeIn.Text)
                        size.txtScalePercent.Text = "50"
                        Assert.Equal("500.000", size.txtSSShortEdgeMM.Text)
                        Assert.Equal("24.00", size.txtSSLongEdgeIn.Text)
                        size.btnOK.PerformClick()
                    End Sub)
                f.btnShowScale.PerformClick()
                Assert.Equal(50D, f.nudPaperScaling.Value)
                f.btnOK.PerformClick()
            End Sub)

        Assert.Equal(1, ret)
        Assert.Equal(50UI, ui.kdInfo.dm.dmDorrelor.dorrelorScale)
        ' Sizes are saved in thousandths of a millimetre, so 1000 mm is stored as 1000000 and
        ' 1219.2 mm as 1219200.
        Assert.Equal(1000000.0, ui.kdInfo.dmi.dorrelorFormsSizes(6).xval)
        Assert.Equal(1219200.0, ui.kdInfo.dmi.dorrelorFormsSizes(6).yval)
    End Sub

    <Fact>
    Public Sub AnEmptyEdgeKeepsTheScaleAndAScaleOf0Gives1()
        Dim ui As New clsIxvoTix With {.kdInfo = Sample()}
        Drive(Of frmIxvoTix)(Function() ui.ShowForm(ui.kdInfo, IntPtr.Zero),
            Sub(f)
                f.cboPaperSize.SelectedIndex = 6
                WhenShown(Of frmChangeFormSize)(
                    Sub(size)
                        ' With the short edge empty no ratio can be formed, so setting a scaled
                        ' edge leaves the scale at 100. A typed scale of 0 reaches the main dialog
                        ' as 1.
                        size.txtShortEdgeIn.Text = ""
                        size.txtSSShortEdgeIn.Text = "10"
                        Assert.Equal("100", size.txtScalePercent.Text)
                        size.txtScalePercent.Text = "0"
                        size.btnOK.PerformClick()
                    End Sub)
                f.btnShowScale.PerformClick()
                Assert.Equal(1D, f.nudPaperScaling.Value)
                f.btnCancel.PerformClick()
            End Sub)
    End Sub

End Class
