' Replacement for the outside control library: a command button that writes a bit through its
' ComComponent and shows the state that the device reports.
Imports MfgControl.AdvancedHMI.Controls
Imports MfgControl.AdvancedHMI.Drivers

Namespace AdvancedHMIControls
    Public Class BasicButton
        Inherits Button

        ' Ends a momentary press: after MaximumHoldTime while held, after MinimumHoldTime once released.
        Private ReadOnly HoldTimer As New Timer
        Private ReadOnly HoldWatch As New Stopwatch
        Private Holding As Boolean
        Private m_Highlight As Boolean
        Private m_SelectTextAlternate As Boolean

        Public Sub New()
            AddHandler HoldTimer.Tick, Sub(sender, e) Release()
        End Sub

        Public Property ComComponent As IComComponent
        Public Property HighlightColor As Color = Color.Green
        Public Property MaximumHoldTime As Integer = 3000
        Public Property MinimumHoldTime As Integer = 500
        Public Property OutputType As OutputType
        Public Property PLCAddressClick As String
        Public Property PLCAddressHighlight As String
        Public Property PLCAddressSelectTextAlternate As String
        Public Property TextAlternate As String
        ''' <summary>
        ''' ValueToWrite is kept but never written by this stub; the library's BasicButton writes it
        ''' when OutputType is WriteValue, one of several output types beside MomentarySet and
        ''' Toggle.
        ''' </summary>
        Public Property ValueToWrite As Integer

        ''' <summary>
        ''' While True the button shows HighlightColor in place of its own BackColor.
        ''' </summary>
        Public Property Highlight As Boolean
            Get
                Return m_Highlight
            End Get
            Set(value As Boolean)
                m_Highlight = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' While True the button shows TextAlternate in place of its own Text.
        ''' </summary>
        Public Property SelectTextAlternate As Boolean
            Get
                Return m_SelectTextAlternate
            End Get
            Set(value As Boolean)
                m_SelectTextAlternate = value
                Invalidate()
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return If(m_Highlight, HighlightColor, MyBase.BackColor)
            End Get
            Set(value As Color)
                MyBase.BackColor = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(m_SelectTextAlternate, TextAlternate, MyBase.Text)
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If ComComponent Is Nothing Then Return
            If PLCAddressHighlight <> "" Then
                ComComponent.Subscribe(PLCAddressHighlight, Sub(sender, e) Highlight = CBool(e.Value))
            End If
            If PLCAddressSelectTextAlternate <> "" Then
                ComComponent.Subscribe(PLCAddressSelectTextAlternate, Sub(sender, e) SelectTextAlternate = CBool(e.Value))
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If OutputType <> OutputType.MomentarySet OrElse e.Button <> MouseButtons.Left Then Return
            WriteClick("1")
            Holding = True
            HoldWatch.Restart()
            HoldTimer.Stop()
            HoldTimer.Interval = MaximumHoldTime
            HoldTimer.Start()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not Holding Then Return
            Dim Remaining = MinimumHoldTime - CInt(HoldWatch.ElapsedMilliseconds)
            If Remaining > 0 Then
                HoldTimer.Stop()
                HoldTimer.Interval = Remaining
                HoldTimer.Start()
            Else
                Release()
            End If
        End Sub

        Private Sub Release()
            HoldTimer.Stop()
            If Not Holding Then Return
            Holding = False
            WriteClick("0")
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If OutputType <> OutputType.Toggle Then Return
            Try
                ComComponent.Write(PLCAddressClick, If(CBool(ComComponent.Read(PLCAddressClick)), "0", "1"))
            Catch ex As Exception
                ' No device: the button stays usable and the click writes nothing.
            End Try
        End Sub

        Private Sub WriteClick(Value As String)
            Try
                ComComponent.Write(PLCAddressClick, Value)
            Catch ex As Exception
                ' No device: the button stays usable and the press writes nothing.
            End Try
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then HoldTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
