Imports AdvancedHMIControls

Public Class ButtonTests
    ''' <summary>
    ''' Left button, one click, at point 5,5 with no wheel turn; this one shared instance serves
    ''' every press and release below.
    ''' </summary>
    Private Shared ReadOnly LeftButton As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)

    <Fact>
    Public Sub MomentaryReleaseWritesZeroNoSoonerThanTheMinimumHold()
        UiThread.Run(Sub()
                         Dim AlarmResetX = ShowMainForm().BasicButton8
                         Dim Watch = Stopwatch.StartNew()
                         Simulate(AlarmResetX, "OnMouseDown", LeftButton)
                         Simulate(AlarmResetX, "OnMouseUp", LeftButton)
                         ' Right after the release the coil still reads 1, because the zero is
                         ' held back until the minimum hold has passed.
                         Assert.Equal(1, Controller.GetValue("00002"))
                         ' WaitUntil pumps the UI thread's messages so the button's delayed write
                         ' of 0 can run; it gives up after 5 seconds.
                         Assert.True(WaitUntil(Function() Controller.GetValue("00002") = 0))
                         ' The watch started before the press, so an elapsed time at or above
                         ' MinimumHoldTime shows the zero did not come early.
                         Assert.True(Watch.ElapsedMilliseconds >= AlarmResetX.MinimumHoldTime)
                     End Sub)
    End Sub

    <Fact>
    Public Sub MomentaryPressHeldPastTheMaximumReleasesItself()
        UiThread.Run(Sub()
                         Dim MoveRelX = ShowMainForm().BasicButton5
                         Dim Watch = Stopwatch.StartNew()
                         ' Pressed and never released here, so only the button itself can write
                         ' the 0 that follows.
                         Simulate(MoveRelX, "OnMouseDown", LeftButton)
                         Assert.Equal(1, Controller.GetValue("00005"))
                         Assert.True(WaitUntil(Function() Controller.GetValue("00005") = 0))
                         Assert.True(Watch.ElapsedMilliseconds >= MoveRelX.MaximumHoldTime)
                         ' The release that follows writes nothing more.
                         Controller.SetValue("00005", 1)
                         ' The coil was set back to 1 first, so any 0 written by this release
                         ' would show.
                         Simulate(MoveRelX, "OnMouseUp", LeftButton)
                         ' The condition never holds; this only pumps messages for about one
                         ' second so that a late write would land before the check.
                         WaitUntil(Function() False, 1)
                         Assert.Equal(1, Controller.GetValue("00005"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ToggleWritesTheOppositeOfTheCoil()
        UiThread.Run(Sub()
                         Dim ControlPower = ShowMainForm().BasicButton12
                         ' Two clicks in turn are expected to give 1 and then 0, which needs the
                         ' coil at 0 when the test begins.
                         ControlPower.PerformClick()
                         Assert.Equal(1, Coupler.GetValue("00010"))
                         ControlPower.PerformClick()
                         Assert.Equal(0, Coupler.GetValue("00010"))
                     End Sub)
    End Sub

    <Fact>
    Public Sub HighlightAndAlternateTextFollowTheDevice()
        UiThread.Run(Sub()
                         Dim AlarmResetY As BasicButton = ShowMainForm().BasicButton17
                         ' Taken before the discrete input turns on, so the last check can prove
                         ' the colour comes back.
                         Dim OwnBackColor = AlarmResetY.BackColor
                         Controller.SetValue("10012", 1)
                         Assert.True(WaitUntil(Function() AlarmResetY.Highlight))
                         Assert.Equal(AlarmResetY.HighlightColor, AlarmResetY.BackColor)
                         Assert.True(WaitUntil(Function() AlarmResetY.Text = AlarmResetY.TextAlternate))
                         Controller.SetValue("10012", 0)
                         Assert.True(WaitUntil(Function() Not AlarmResetY.Highlight AndAlso AlarmResetY.Text = "Alarm Reset"))
                         Assert.Equal(OwnBackColor, AlarmResetY.BackColor)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ButtonWithoutItsDeviceStaysUsable()
        UiThread.Run(Sub()
                         Dim Form = ShowMainForm()
                         Form.VIPA_IM0531MT00.IPAddress = "127.0.0.6"
                         Try
                             Form.BasicButton12.PerformClick()
                             Simulate(Form.BasicButton8, "OnMouseDown", LeftButton)
                             Assert.True(Form.Visible)
                         Finally
                             Simulate(Form.BasicButton8, "OnMouseUp", LeftButton)
                             Form.VIPA_IM0531MT00.IPAddress = My.Settings.VIPAIpAddress
                         End Try
                     End Sub)
    End Sub
End Class
