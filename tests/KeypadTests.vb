Imports AdvancedHMIControls

Public Class KeypadTests
    ''' <summary>
    ''' Clicks the meter and returns the keypad it opened, or Nothing when none opened;
    ''' SingleOrDefault throws if two keypads are open at once.
    ''' </summary>
    Private Shared Function OpenKeypad(Meter As DigitalPanelMeter) As KeypadForm
        Simulate(Meter, "OnClick", EventArgs.Empty)
        Return Application.OpenForms.OfType(Of KeypadForm)().SingleOrDefault()
    End Function

    Private Shared Sub Enter(Keypad As KeypadForm, Entry As String)
        ' Find also searches nested controls, and indexing with (0) throws when the named control
        ' is absent.
        Keypad.Controls.Find("ValueBox", True)(0).Text = Entry
        DirectCast(Keypad.Controls.Find("EnterKey", True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub EnteredValueReachesItsHoldingRegister()
        UiThread.Run(Sub()
                         Dim Form = ShowMainForm()
                         Assert.Null(OpenKeypad(Form.DigitalPanelMeter5))
                         Dim Keypad = OpenKeypad(Form.DigitalPanelMeter2)
                         Enter(Keypad, "250")
                         ' Checked with no wait right after the Enter click, so the write must
                         ' happen within the click, before the keypad closes.
                         Assert.Equal(250, Controller.GetValue("40001"))
                         Assert.True(Keypad.IsDisposed)
                         ' The meter shows the value only once the driver reads it back, hence the
                         ' wait.
                         Assert.True(WaitUntil(Function() Form.DigitalPanelMeter2.Value = 250))
                     End Sub)
    End Sub

    <Fact>
    Public Sub EmptyNonNumericOrOutOfRangeEntryWritesNothing()
        UiThread.Run(Sub()
                         Dim SetPositionZ = ShowMainForm().DigitalPanelMeter15
                         ' Seeded with 7 so that a write by any of the three rejected entries
                         ' below would show.
                         Controller.SetValue("40013", 7)
                         Dim Keypad = OpenKeypad(SetPositionZ)
                         Dim Message = Keypad.Controls.Find("MessageLabel", True)(0)
                         For Each Entry In {"", "abc"}
                             ' Cleared before each entry, so each one must set a message of its
                             ' own.
                             Message.Text = ""
                             Enter(Keypad, Entry)
                             Assert.False(Keypad.IsDisposed)
                             Assert.NotEqual("", Message.Text)
                         Next
                         ' With limits of 1 and 10, the entry 11 falls outside the range.
                         SetPositionZ.KeypadMinValue = 1
                         SetPositionZ.KeypadMaxValue = 10
                         Try
                             Message.Text = ""
                             Enter(Keypad, "11")
                             Assert.NotEqual("", Message.Text)
                         Finally
                             ' Both limits go back to 0 even on failure, because the shared form
                             ' outlives this test.
                             SetPositionZ.KeypadMinValue = 0
                             SetPositionZ.KeypadMaxValue = 0
                         End Try
                         DirectCast(Keypad.Controls.Find("CancelKey", True)(0), Button).PerformClick()
                         Assert.True(Keypad.IsDisposed)
                         ' The register still at 7 shows that neither the rejected entries nor
                         ' Cancel wrote anything.
                         Assert.Equal(7, Controller.GetValue("40013"))
                     End Sub)
    End Sub
End Class
