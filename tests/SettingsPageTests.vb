''' <summary>
''' Drives the settings page as a user would: the gear on the main form opens the page and hides the
''' form. Its save button turns a bad box red and keeps the page open, or with both boxes valid
''' hides the page, shows the main form and moves the drivers and My.Settings to the new addresses.
''' Tests that change an address put it back in Finally, because the forms and the settings persist
''' from test to test. The last test uses two MySettings instances to show that a saved address
''' holds at the next start.
''' </summary>
Public Class SettingsPageTests
    ''' <summary>
    ''' Clicks the gear, as a user opens the settings page.
    ''' </summary>
    Private Shared Function OpenPage2() As Page2
        ShowMainForm().FormChangeButton1.PerformClick()
        Return My.Forms.Page2
    End Function

    <Fact>
    Public Sub SaveSendsTheDriversToTheNewAddresses()
        UiThread.Run(Sub()
                         Dim Device = StartDevice("127.0.0.3")
                         Device.SetValue("30003", 333)
                         Dim Page = OpenPage2()
                         Assert.True(Page.Visible)
                         Assert.False(My.Forms.MainForm.Visible)
                         Assert.Equal("127.0.0.1", Page.ControllerAddress.Text)
                         Assert.Equal("127.0.0.2", Page.VipaAddress.Text)
                         ' The warning starts out empty, so the "Invalid IP" seen later must come
                         ' from the save.
                         Assert.Equal("", Page.WarningLabel.Text)
                         Page.ControllerAddress.Text = "127.0.0.3"
                         Page.IPButton1.PerformClick()
                         Try
                             Assert.False(Page.Visible)
                             Assert.True(My.Forms.MainForm.Visible)
                             Assert.Equal("127.0.0.3", My.Forms.MainForm.MP3300iec.IPAddress)
                             Assert.Equal("127.0.0.3", My.Settings.MP3300iecIpAddress)
                             Assert.True(WaitUntil(Function() My.Forms.MainForm.DigitalPanelMeter6.Value = 333))
                         Finally
                             OpenPage2().ControllerAddress.Text = "127.0.0.1"
                             My.Forms.Page2.IPButton1.PerformClick()
                         End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub InvalidOrEmptyAddressTurnsItsBoxRed()
        UiThread.Run(Sub()
                         Dim Page = OpenPage2()
                         ' The last part 300 is out of range and the other box is empty, so both
                         ' turn red, the page stays and the driver keeps 127.0.0.1.
                         Page.ControllerAddress.Text = "127.0.0.300"
                         Page.VipaAddress.Text = ""
                         Page.IPButton1.PerformClick()
                         Assert.Equal(Color.Red, Page.ControllerAddress.BackColor)
                         Assert.Equal(Color.Red, Page.VipaAddress.BackColor)
                         Assert.Equal("Invalid IP", Page.WarningLabel.Text)
                         Assert.True(Page.Visible)
                         Assert.Equal("127.0.0.1", My.Forms.MainForm.MP3300iec.IPAddress)
                         ' A bare number or an IPv6 address is no address for either device.
                         Page.ControllerAddress.Text = "1"
                         Page.VipaAddress.Text = "::1"
                         Page.IPButton1.PerformClick()
                         Assert.Equal(Color.Red, Page.ControllerAddress.BackColor)
                         Assert.Equal(Color.Red, Page.VipaAddress.BackColor)
                         Assert.True(Page.Visible)
                         ' Neither setting changed after the second failed save.
                         Assert.Equal("127.0.0.1", My.Settings.MP3300iecIpAddress)
                         Assert.Equal("127.0.0.2", My.Settings.VIPAIpAddress)
                         ' Closing without saving brings the main form back with its addresses
                         ' unchanged.
                         Page.Close()
                         Assert.True(My.Forms.MainForm.Visible)
                     End Sub)
    End Sub

    <Fact>
    Public Sub DriversPollNothingWhileMainFormIsHidden()
        UiThread.Run(Sub()
                         Dim Page = OpenPage2()
                         Controller.SetValue("30008", 88)
                         ' While the page is open the main form is hidden, so no read reaches
                         ' meter 7 within 2.5 seconds; once the page closes, one does.
                         Assert.False(WaitUntil(Function() My.Forms.MainForm.DigitalPanelMeter7.Value = 88, 2.5))
                         Page.Close()
                         Assert.True(WaitUntil(Function() My.Forms.MainForm.DigitalPanelMeter7.Value = 88))
                     End Sub)
    End Sub

    <Fact>
    Public Sub SavedAddressIsInForceAtTheNextStart()
        ' A start that reads both addresses, as MainForm does, and changes one of them.
        Dim ThisStart As New My.MySettings()
        ' Runs on the test's own thread, since it touches no form; the coupler address is read now
        ' so the check below can show that saving one address left the other unchanged.
        Dim VipaAddress = ThisStart.VIPAIpAddress
        ThisStart.MP3300iecIpAddress = "127.0.0.9"
        Try
            ' The application framework saves the settings on exit; the next start reads them anew.
            ThisStart.Save()
            Dim NextStart As New My.MySettings()
            Assert.Equal("127.0.0.9", NextStart.MP3300iecIpAddress)
            Assert.Equal(VipaAddress, NextStart.VIPAIpAddress)
        Finally
            ThisStart.MP3300iecIpAddress = "127.0.0.1"
            ThisStart.Save()
        End Try
    End Sub
End Class
