''' <summary>
''' Checks the main form against the ModbusDevice servers from Machine; each test runs its body on
''' the one UI thread through UiThread.Run and shows MainForm's default instance, so all tests share
''' one form. A value set in a device reaches a control only after the driver's poll timer reads it
''' and posts it back, so the value checks pump messages with WaitUntil for up to five seconds. The
''' recovery test points MP3300iec at an address with no listener, expects no value for two seconds,
''' then starts a device there; its Finally restores the settings address for the later tests.
''' </summary>
Public Class MainFormTests
    <Fact>
    Public Sub StartShowsMainFormWithTheAddressesFromSettings()
        UiThread.Run(Sub()
                         Dim Form = ShowMainForm()
                         Assert.True(Form.Visible)
                         Assert.Equal("Ixbeza Remote IO", Form.Text)
                         Assert.NotNull(Form.PictureBox1.BackgroundImage)
                         Assert.NotNull(Form.FormChangeButton1.BackgroundImage)
                         Assert.Equal(My.Settings.MP3300iecIpAddress, Form.MP3300iec.IPAddress)
                         Assert.Equal(My.Settings.VIPAIpAddress, Form.VIPA_IM0531MT00.IPAddress)
                     End Sub)
    End Sub

    <Fact>
    Public Sub MeterShowsTheDeviceValue()
        UiThread.Run(Sub()
                         Dim Form = ShowMainForm()
                         Controller.SetValue("30002", 1234)
                         Assert.True(WaitUntil(Function() Form.DigitalPanelMeter5.Value = 1234))
                     End Sub)
    End Sub

    <Fact>
    Public Sub AlarmLabelFollowsItsRegister()
        UiThread.Run(Sub()
                         Dim Form = ShowMainForm()
                         Controller.SetValue("30001", 30)
                         Assert.True(WaitUntil(Function() Form.Alarm_X.Text = "Alarm A.1E"))
                         Controller.SetValue("30001", 0)
                         Assert.True(WaitUntil(Function() Form.Alarm_X.Text = "No Alarm"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub DriverRecoversWhenTheDeviceAppearsAfterTheStart()
        UiThread.Run(Sub()
                         Dim Form = ShowMainForm()
                         Form.MP3300iec.IPAddress = "127.0.0.4"
                         Try
                             Assert.False(WaitUntil(Function() Form.DigitalPanelMeter13.Value = 44, 2))
                             Dim Device = StartDevice("127.0.0.4")
                             Device.SetValue("30013", 44)
                             Assert.True(WaitUntil(Function() Form.DigitalPanelMeter13.Value = 44))
                         Finally
                             Form.MP3300iec.IPAddress = My.Settings.MP3300iecIpAddress
                         End Try
                     End Sub)
    End Sub
End Class
