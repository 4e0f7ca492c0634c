' Drives Form1 as the program opens it, on the GPIB card's stand-in from stubs/.
Public Class Form1Tests

    ''' <summary>
    ''' Each test opens its own form, so the instrument's settings and reply queue start empty and
    ''' no state carries over between tests.
    ''' </summary>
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
            ' The instrument buttons start disabled (see the first test) and are enabled only once
            ' the clear succeeds.
            Assert.Equal("GPIB初期化正常終了", Form.Com.Text)
            Assert.True(Form.SelfTest.Enabled)
            Assert.True(Form.OutOn.Enabled)
            Assert.False(Form.GpibClear.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub GpibClearWithNoAddressShowsTheError()
        Using Form As Form1 = OpenForm()
            ' An empty address fails IsAddress because Integer.TryParse rejects "", so gpclr
            ' returns ADDRESS_ERROR (1) and the form should report the error and keep its buttons
            ' as they were.
            Form.SG4105GpAddress.Text = ""
            Form.GpibClear.PerformClick()
            Assert.StartsWith("gpclr()ｴﾗｰ : ", Form.Com.Text)
            Assert.False(Form.SelfTest.Enabled)
            Assert.False(Form.OutOn.Enabled)
            Assert.True(Form.GpibClear.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' The output and self-test tests start here because their buttons stay disabled until
    ''' GpibClear has succeeded.
    ''' </summary>
    Private Shared Function OpenClearedForm() As Form1
        Dim Form As Form1 = OpenForm()
        Form.GpibClear.PerformClick()
        Return Form
    End Function

    <Fact>
    Public Sub OutOnShowsWhatTheInstrumentReports()
        Using Form As Form1 = OpenClearedForm()
            ' These values differ from the start values (SIN, 1000, 3), so the monitors can match
            ' only if the entered values were read back after OutOn.
            Form.TRI.Checked = True
            Form.INFREQ.Text = "2500"
            Form.INVOLT.Text = "1.5"
            Form.OutOn.PerformClick()
            Assert.Equal("TRI", Form.WAVEMONITOR.Text)
            Assert.Equal("1.5", Form.VOLTMONITOR.Text)
            Assert.Equal("2500", Form.FREQMONITOR.Text)
            Assert.False(Form.OutOn.Enabled)
            Assert.True(Form.OutOff.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OutOffSwitchesTheOutputOff()
        Using Form As Form1 = OpenClearedForm()
            Form.OutOn.PerformClick()
            Form.OutOff.PerformClick()
            Assert.Equal("", Form.WAVEMONITOR.Text & Form.VOLTMONITOR.Text & Form.FREQMONITOR.Text)
            Assert.True(Form.OutOn.Enabled)
            Assert.False(Form.OutOff.Enabled)
            ' gpred replaces Buffer with at most Count characters of the reply, so this
            ' 256-character buffer ends up as exactly "OFF".
            Dim Reply As String = New String(Chr(0), 256)
            ' The query queues the value stored under ":OUTP"; had nothing been stored, no reply
            ' would be queued and gpred would return TIMEOUT_ERROR (2).
            Assert.Equal(0, Form.PCIGPIBAX.gpwrt("4", ":OUTP?"))
            Assert.Equal(0, Form.PCIGPIBAX.gpred("4", Reply, Len(Reply)))
            Assert.Equal("OFF", Reply)
        End Using
    End Sub

    <Fact>
    Public Sub SelfTestReportsPassed()
        Using Form As Form1 = OpenClearedForm()
            ' Closes the message box once it is open, reading its text as accessibility does.
            Dim Message As String = Nothing
            Dim Closer As New Timer With {.Interval = 200}
            AddHandler Closer.Tick,
                Sub()
                    For Each Box As Form In Application.OpenForms
                        If Box IsNot Form Then
                            Message = Box.GetType().GetProperty("UIAMessage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Box)
                            Closer.Stop()
                            Box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            Closer.Start()
            ' PerformClick blocks while the message box is open, so only the timer's Tick handler
            ' can read the box's text and close it.
            Form.SelfTest.PerformClick()
            Assert.Contains("正常", Message)
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesTheForm()
        Dim Form As Form1 = OpenForm()
        Form.Cancel.PerformClick()
        ' A form opened with Show is disposed when it closes, so IsDisposed shows that Cancel
        ' closed it.
        Assert.True(Form.IsDisposed)
    End Sub
End Class
