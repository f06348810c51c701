' Replacement for the outside control library: the numeric keypad that a DigitalPanelMeter opens.

Namespace AdvancedHMIControls
    Public Class KeypadForm
        Inherits Form

        Private ReadOnly Meter As DigitalPanelMeter
        Private ReadOnly ValueBox As New TextBox With {.Name = "ValueBox", .Dock = DockStyle.Top}
        Private ReadOnly MessageLabel As New Label With {.Name = "MessageLabel", .Dock = DockStyle.Bottom, .ForeColor = Color.Red}

        Public Sub New(Meter As DigitalPanelMeter)
            Me.Meter = Meter
            Text = If(Meter.KeypadText, Meter.Text)
            Width = Meter.KeypadWidth
            BackColor = Color.Black
            ForeColor = Meter.KeypadFontColor
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            Dim Pad As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 3, .RowCount = 5}
            For Column = 1 To 3
                Pad.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33))
            Next
            For Row = 1 To 5
                Pad.RowStyles.Add(New RowStyle(SizeType.Percent, 20))
            Next
            For Each Key In "789456123-0."
                Pad.Controls.Add(NewKey(Key, Sub() ValueBox.AppendText(Key)))
            Next
            Pad.Controls.Add(NewKey("Clear", Sub() ValueBox.Clear()))
            Pad.Controls.Add(NewKey("Cancel", Sub() Close()))
            Pad.Controls.Add(NewKey("Enter", AddressOf Enter_Click))
            Height = Width + 40
            Controls.Add(Pad)
            Controls.Add(ValueBox)
            Controls.Add(MessageLabel)
        End Sub

        Private Function NewKey(Caption As String, Action As Action) As Button
            Dim Key As New Button With {.Name = Caption & "Key", .Text = Caption, .Dock = DockStyle.Fill, .BackColor = Color.Gray}
            AddHandler Key.Click, Sub(sender, e) Action()
            Return Key
        End Function

        ''' <summary>
        ''' Writes the entry and closes, or stays open and says why nothing was written.
        ''' </summary>
        Private Sub Enter_Click()
            Dim Problem = Meter.WriteKeypadEntry(ValueBox.Text)
            If Problem Is Nothing Then
                Close()
            Else
                MessageLabel.Text = Problem
            End If
        End Sub
    End Class
End Namespace
