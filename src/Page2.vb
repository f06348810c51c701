' Lets the user edit the IP addresses of the two drivers held on MainForm, check them, save them
' to My.Settings and then go back to MainForm. Whenever the page is shown, each text box is filled
' from its driver's current address. The IP button checks the two boxes separately: each valid
' address is applied and saved, and each invalid one turns its box red. Only when both pass does
' the page hide itself and open MainForm through a FormChangeButton built in code.
Option Strict On
Option Explicit On
Imports AdvancedHMIDrivers
Imports MfgControl.AdvancedHMI.Drivers
Imports System.Net

Public Class Page2

    ''' <summary>
    ''' This runs on hide as well as show, so any unsaved edits in the boxes are replaced by the
    ''' drivers' current addresses.
    ''' </summary>
    Private Sub Form_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        'Determine if form is visible or not
        Utilities.StopComsOnHidden(components, Me)

        'Assign current IP addresses to these text boxes.
        VipaAddress.Text = MainForm.VIPA_IM0531MT00.IPAddress
        ControllerAddress.Text = MainForm.MP3300iec.IPAddress
    End Sub

    Private Sub ReturnToMainButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub VipaAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VipaAddress.TextChanged
    End Sub

    Private Sub ControllerAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllerAddress.TextChanged
    End Sub

    Private Sub IPButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPButton1.Click
        Dim VIPAIPAddress As IPAddress
        Dim ControllerIPAddress As IPAddress
        Dim VIPAValid As Boolean
        Dim ControllerValid As Boolean
        Dim ChangeForm As New FormChangeButton

        ChangeForm.FormToOpen = GetType(MainForm)                                                   'Set form to open to MainForm
        ChangeForm.KeypadWidth = 300
        ChangeForm.Name = "FormChangeButton1"
        ChangeForm.Passcode = ""                                                                    'Set Passcode to nothing
        ChangeForm.PasswordChar = False
        ChangeForm.PLCAddressVisible = ""

        If IPAddress.TryParse(VipaAddress.Text, VIPAIPAddress) AndAlso VIPAIPAddress.AddressFamily = Sockets.AddressFamily.InterNetwork AndAlso VIPAIPAddress.ToString() = VipaAddress.Text Then

            'Set VIPA IP address and preserve the setting in file "My Settings" namespace...
            MainForm.VIPA_IM0531MT00.IPAddress = VipaAddress.Text
            ' The box is read back from the driver, so it shows whatever value the driver actually
            ' kept.
            VipaAddress.Text = MainForm.VIPA_IM0531MT00.IPAddress                                       'Assign VipaAddress text box to contain the IP address
            My.Settings.VIPAIpAddress = MainForm.VIPA_IM0531MT00.IPAddress
            VIPAValid = True
            VipaAddress.BackColor = Color.White
        Else
            VIPAValid = False
            VipaAddress.BackColor = Color.Red
        End If

        If IPAddress.TryParse(ControllerAddress.Text, ControllerIPAddress) AndAlso ControllerIPAddress.AddressFamily = Sockets.AddressFamily.InterNetwork AndAlso ControllerIPAddress.ToString() = ControllerAddress.Text Then
            'Set Controller - MPiec address and preserve the setting in file "My Settings" namespace...
            MainForm.MP3300iec.IPAddress = ControllerAddress.Text
            ControllerAddress.Text = MainForm.MP3300iec.IPAddress                                       'Assign ControllerAddress text box to contain the IP address
            My.Settings.MP3300iecIpAddress = MainForm.MP3300iec.IPAddress
            ControllerValid = True
            ControllerAddress.BackColor = Color.White
        Else
            ControllerValid = False
            ControllerAddress.BackColor = Color.Red

        End If

        ' Both boxes are checked first, so every bad field is marked in one click. A valid address
        ' may already be applied and saved even when the other field fails.
        If ControllerValid = True And VIPAValid = True Then
            WarningLabel.Text = ""
            Me.Visible = False
            ChangeForm.PerformClick()
        Else
            WarningLabel.Text = "Invalid IP"
        End If
    End Sub

    Private Sub FormChangeButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Closing the page in any way brings MainForm back into view.
    ''' </summary>
    Private Sub Page2_FormClosing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        MainForm.Visible = True
    End Sub
End Class
