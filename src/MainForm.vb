' Shows three PLC alarm values as text and keeps two driver IP addresses in step with saved
' settings. Each visibility change reloads both addresses from My.Settings, and every change after
' the first also calls Utilities.StopComsOnHidden. Three data subscribers each write their value,
' in hexadecimal, into a matching alarm label.
Imports AdvancedHMIDrivers
Imports MfgControl.AdvancedHMI.Drivers.Common

Public Class MainForm
    ''' <summary>
    ''' Starts False, so the first VisibleChanged, when the form is first shown, only sets the flag
    ''' and skips StopComsOnHidden.
    ''' </summary>
    Dim NotFirstShow As Boolean

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If NotFirstShow Then
            Utilities.StopComsOnHidden(Me.components, Me)
        Else
            NotFirstShow = True
        End If
        ' Runs on every visibility change, whether shown or hidden, so an edited setting takes
        ' effect at the next change.
        VIPA_IM0531MT00.IPAddress = My.Settings.VIPAIpAddress
        MP3300iec.IPAddress = My.Settings.MP3300iecIpAddress
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub BasicButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DigitalPanelMeter1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BasicButton8_Click(sender As Object, e As EventArgs) Handles BasicButton8.Click

    End Sub

    Private Sub BasicButton13_Click(sender As Object, e As EventArgs) Handles BasicButton13.Click

    End Sub

    Private Sub DigitalPanelMeter3_Click(sender As Object, e As EventArgs) Handles DigitalPanelMeter3.Click

    End Sub

    Private Sub Label5_Click_1(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub DataSubscriber_X_DataChanged(sender As Object, e As PlcComEventArgs) Handles DataSubscriber_X.DataChanged
        Try
            ' Hex(0) is "0", so a zero value means no alarm. A value of 26 gives "Alarm A.1A". If
            ' Hex cannot convert the value, the empty Catch discards the exception and the label
            ' keeps its old text.
            If Hex(DataSubscriber_X.Value) = "0" Then
                Alarm_X.Text = "No Alarm"
            Else
                Alarm_X.Text = "Alarm A." & Hex(DataSubscriber_X.Value)
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub DataSubscriber_Y_DataChanged(sender As Object, e As PlcComEventArgs) Handles DataSubscriber_Y.DataChanged
        Try
            ' Same mapping as for X, written to Alarm_Y.
            If Hex(DataSubscriber_Y.Value) = "0" Then
                Alarm_Y.Text = "No Alarm"
            Else
                Alarm_Y.Text = "Alarm A." & Hex(DataSubscriber_Y.Value)
            End If

        Catch ex As Exception
        End Try
    End Sub


    Private Sub Alarm_X_Click(sender As Object, e As EventArgs) Handles Alarm_X.Click

    End Sub

    Private Sub Alarm_Y_Click(sender As Object, e As EventArgs) Handles Alarm_Y.Click

    End Sub

    Private Sub Alarm_Z_Click(sender As Object, e As EventArgs) Handles Alarm_Z.Click

    End Sub

    Private Sub DataSubscriber_Z_DataChanged(sender As Object, e As PlcComEventArgs) Handles DataSubscriber_Z.DataChanged
        Try
            ' Same mapping as for X, written to Alarm_Z.
            If Hex(DataSubscriber_Z.Value) = "0" Then
                Alarm_Z.Text = "No Alarm"
            Else
                Alarm_Z.Text = "Alarm A." & Hex(DataSubscriber_Z.Value)
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub BasicButton23_Click(sender As Object, e As EventArgs) Handles BasicButton23.Click

    End Sub

    Private Sub FormChangeButton1_Click(sender As Object, e As EventArgs) Handles FormChangeButton1.Click
        ' Clears Page2's warning text, then shows this form. That raises VisibleChanged only if
        ' the form was hidden, which reloads the IP addresses.
        Page2.WarningLabel.Text = ""
        Me.Visible = True


    End Sub

    Private Sub BasicButton11_Click(sender As Object, e As EventArgs) Handles BasicButton11.Click

    End Sub

    Private Sub BasicButton3_Click(sender As Object, e As EventArgs) Handles BasicButton3.Click

    End Sub
End Class
