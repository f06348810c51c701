' Replacement for the outside control library: a meter that shows its caption and the value at
' PLCAddressValue, and opens a keypad for a new value where PLCAddressKeypad is set.
Imports MfgControl.AdvancedHMI.Drivers

Namespace AdvancedHMIControls
    Public Class DigitalPanelMeter
        Inherits Control

        Private m_Value As Double

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ComComponent As IComComponent
        Public Property DecimalPosition As Integer
        Public Property KeypadFontColor As Color = Color.WhiteSmoke
        Public Property KeypadMaxValue As Double
        Public Property KeypadMinValue As Double
        Public Property KeypadScaleFactor As Double = 1
        Public Property KeypadText As String
        Public Property KeypadWidth As Integer = 300
        Public Property NumberOfDigits As Integer
        Public Property PLCAddressKeypad As String
        Public Property PLCAddressValue As String
        Public Property Resolution As Decimal
        Public Property ValueScaleFactor As Decimal = 1
        Public Property ValueScaleOffset As Decimal

        Public Property Value As Double
            Get
                Return m_Value
            End Get
            Set(value As Double)
                m_Value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If ComComponent IsNot Nothing AndAlso PLCAddressValue <> "" Then
                ComComponent.Subscribe(PLCAddressValue, Sub(sender, e) Value = CDbl(e.Value) * ValueScaleFactor + ValueScaleOffset)
            End If
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If PLCAddressKeypad = "" Then Return
            Dim Keypad As New KeypadForm(Me)
            Keypad.Show(FindForm())
        End Sub

        ''' <summary>
        ''' Checks an entry from the keypad and writes it, times KeypadScaleFactor, to PLCAddressKeypad.
        ''' Returns why nothing was written, or Nothing when the value was written.
        ''' </summary>
        Friend Function WriteKeypadEntry(Entry As String) As String
            Dim Entered As Double
            If Entry.Trim() = "" Then Return "Enter a value"
            If Not Double.TryParse(Entry, Entered) Then Return "Not a number"
            If Not (KeypadMinValue = 0 AndAlso KeypadMaxValue = 0) AndAlso (Entered < KeypadMinValue OrElse Entered > KeypadMaxValue) Then
                Return "Must be " & KeypadMinValue & " to " & KeypadMaxValue
            End If
            Try
                ComComponent.Write(PLCAddressKeypad, CStr(Entered * KeypadScaleFactor))
            Catch ex As Exception
                Return ex.Message
            End Try
            Return Nothing
        End Function

        ''' <summary>
        ''' Draws the caption on the first line and the value, with DecimalPosition decimals, below it.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using Brush As New SolidBrush(ForeColor), ValueFont As New Font(Font.FontFamily, Math.Max(Height \ 2, 6), FontStyle.Bold, GraphicsUnit.Pixel)
                e.Graphics.DrawString(Text, Font, Brush, 0, 0)
                Dim Shown = m_Value.ToString("F" & DecimalPosition)
                Dim Size = e.Graphics.MeasureString(Shown, ValueFont)
                e.Graphics.DrawString(Shown, ValueFont, Brush, Width - Size.Width, Height - Size.Height)
            End Using
        End Sub
    End Class
End Namespace
