' Drives Form1 as the program opens it, on the GPIB card's stand-in from stubs/.
Public Class Form1Tests

    Private Shared Function OpenForm() As Form1
        Dim Form As New Form1
        Form.Show()
        Return Form
    End Function

    <Fact>
    Public Sub StartShowsInitialValues()
        Using Form As Form1 = OpenForm()
            Assert.Equal("4", Form.SG4105GpAddress.Text)
            Assert.Equal("1", Form.MyGpAddress.Text)
            Assert.Equal("1000", Form.INFREQ.Text)
            Assert.Equal("3", Form.INVOLT.Text)
            Assert.True(Form.SIN.Checked)
            Assert.False(Form.SelfTest.Enabled)
            Assert.False(Form.OutOn.Enabled)
            Assert.False(Form.OutOff.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub GpibClearEnablesTheInstrumentButtons()
        Using Form As Form1 = OpenForm()
            Form.GpibClear.PerformClick()
            Assert.Equal("GPIB初期化正常終了", Form.Com.Text)
            Assert.True(Form.SelfTest.Enabled)
            Assert.True(Form.OutOn.Enabled)
            Assert.False(Form.GpibClear.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub GpibClearWithNoAddressShowsTheError()
        Using Form As Form1 = OpenForm()
            Form.SG4105GpAddress.Text = ""
            Form.GpibClear.PerformClick()
            Assert.StartsWith("gpclr()ｴﾗｰ : ", Form.Com.Text)
            Assert.False(Form.SelfTest.Enabled)
            Assert.False(Form.OutOn.Enabled)
            Assert.True(Form.GpibClear.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesTheForm()
        Dim Form As Form1 = OpenForm()
        Form.Cancel.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub
End Class
