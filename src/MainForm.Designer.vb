<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Alarm_X = New System.Windows.Forms.Label()
        Me.Alarm_Y = New System.Windows.Forms.Label()
        Me.Alarm_Z = New System.Windows.Forms.Label()
        Me.BasicButton12 = New AdvancedHMIControls.BasicButton()
        Me.VIPA_IM0531MT00 = New AdvancedHMIDrivers.ModbusTCPCom(Me.components)
        Me.BasicButton24 = New AdvancedHMIControls.BasicButton()
        Me.MP3300iec = New AdvancedHMIDrivers.ModbusTCPCom(Me.components)
        Me.BasicButton25 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton26 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter13 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.DigitalPanelMeter14 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton27 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton28 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton29 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter15 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.DigitalPanelMeter16 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton30 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton31 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter17 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton32 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton15 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton16 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton17 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter7 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.DigitalPanelMeter8 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton18 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton19 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton20 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter9 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.DigitalPanelMeter10 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton21 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton22 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter11 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton23 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton14 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton13 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton11 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton10 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton9 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton8 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter6 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.DigitalPanelMeter5 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton7 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton6 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton5 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter4 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.DigitalPanelMeter3 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton1 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton4 = New AdvancedHMIControls.BasicButton()
        Me.DigitalPanelMeter2 = New AdvancedHMIControls.DigitalPanelMeter()
        Me.BasicButton3 = New AdvancedHMIControls.BasicButton()
        Me.BasicButton2 = New AdvancedHMIControls.BasicButton()
        Me.DataSubscriber_X = New AdvancedHMIControls.DataSubscriber(Me.components)
        Me.DataSubscriber_Y = New AdvancedHMIControls.DataSubscriber(Me.components)
        Me.DataSubscriber_Z = New AdvancedHMIControls.DataSubscriber(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FormChangeButton1 = New MfgControl.AdvancedHMI.FormChangeButton()
        CType(Me.VIPA_IM0531MT00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MP3300iec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSubscriber_X, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSubscriber_Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSubscriber_Z, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(110, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 16)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Remote I/O Interface"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "X_Axis"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(110, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Y_Axis"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(205, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Z_Axis"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(15, 582)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(218, 13)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = "Z_Axis Hardware Connection Options"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(111, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 7)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "2018-04-20 Rev 101"
        '
        'Alarm_X
        '
        Me.Alarm_X.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm_X.ForeColor = System.Drawing.Color.Red
        Me.Alarm_X.Location = New System.Drawing.Point(12, 109)
        Me.Alarm_X.Name = "Alarm_X"
        Me.Alarm_X.Size = New System.Drawing.Size(92, 13)
        Me.Alarm_X.TabIndex = 99
        Me.Alarm_X.Text = "Alarm_X"
        Me.Alarm_X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alarm_Y
        '
        Me.Alarm_Y.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm_Y.ForeColor = System.Drawing.Color.Red
        Me.Alarm_Y.Location = New System.Drawing.Point(110, 109)
        Me.Alarm_Y.Name = "Alarm_Y"
        Me.Alarm_Y.Size = New System.Drawing.Size(93, 13)
        Me.Alarm_Y.TabIndex = 100
        Me.Alarm_Y.Text = "Alarm_Y"
        Me.Alarm_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alarm_Z
        '
        Me.Alarm_Z.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm_Z.ForeColor = System.Drawing.Color.Red
        Me.Alarm_Z.Location = New System.Drawing.Point(209, 109)
        Me.Alarm_Z.Name = "Alarm_Z"
        Me.Alarm_Z.Size = New System.Drawing.Size(91, 15)
        Me.Alarm_Z.TabIndex = 101
        Me.Alarm_Z.Text = "Alarm_Z"
        Me.Alarm_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BasicButton12
        '
        Me.BasicButton12.BackColor = System.Drawing.Color.Green
        Me.BasicButton12.ComComponent = Me.VIPA_IM0531MT00
        Me.BasicButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.BasicButton12.Highlight = False
        Me.BasicButton12.HighlightColor = System.Drawing.Color.Red
        Me.BasicButton12.Location = New System.Drawing.Point(110, 598)
        Me.BasicButton12.MaximumHoldTime = 3000
        Me.BasicButton12.MinimumHoldTime = 500
        Me.BasicButton12.Name = "BasicButton12"
        Me.BasicButton12.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.Toggle
        Me.BasicButton12.PLCAddressClick = "00010"
        Me.BasicButton12.PLCAddressHighlight = "00010"
        Me.BasicButton12.PLCAddressSelectTextAlternate = "00010"
        Me.BasicButton12.SelectTextAlternate = False
        Me.BasicButton12.Size = New System.Drawing.Size(92, 56)
        Me.BasicButton12.TabIndex = 104
        Me.BasicButton12.Text = "XYZ Control Power Connected"
        Me.BasicButton12.TextAlternate = "XYZ Control Power Disconnected"
        Me.BasicButton12.UseVisualStyleBackColor = False
        Me.BasicButton12.ValueToWrite = 1
        '
        'VIPA_IM0531MT00
        '
        Me.VIPA_IM0531MT00.DisableSubscriptions = False
        Me.VIPA_IM0531MT00.IniFileName = ""
        Me.VIPA_IM0531MT00.IniFileSection = Nothing
        Me.VIPA_IM0531MT00.IPAddress = "192.168.15.203"
        Me.VIPA_IM0531MT00.MaxReadGroupSize = CType(20, Short)
        Me.VIPA_IM0531MT00.PollRateOverride = 1000
        Me.VIPA_IM0531MT00.SwapBytes = True
        Me.VIPA_IM0531MT00.SwapWords = False
        Me.VIPA_IM0531MT00.TcpipPort = CType(502, UShort)
        Me.VIPA_IM0531MT00.TimeOut = 3000
        Me.VIPA_IM0531MT00.UnitId = CType(1, Byte)
        '
        'BasicButton24
        '
        Me.BasicButton24.BackColor = System.Drawing.Color.Gray
        Me.BasicButton24.ComComponent = Me.MP3300iec
        Me.BasicButton24.Highlight = False
        Me.BasicButton24.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton24.Location = New System.Drawing.Point(208, 487)
        Me.BasicButton24.MaximumHoldTime = 3000
        Me.BasicButton24.MinimumHoldTime = 500
        Me.BasicButton24.Name = "BasicButton24"
        Me.BasicButton24.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton24.PLCAddressClick = "00028"
        Me.BasicButton24.PLCAddressHighlight = "00028"
        Me.BasicButton24.SelectTextAlternate = False
        Me.BasicButton24.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton24.TabIndex = 98
        Me.BasicButton24.Text = "AbsEnc-Rst"
        Me.BasicButton24.TextAlternate = "Set Zero"
        Me.BasicButton24.UseVisualStyleBackColor = False
        Me.BasicButton24.ValueToWrite = 1
        '
        'MP3300iec
        '
        Me.MP3300iec.DisableSubscriptions = False
        Me.MP3300iec.IniFileName = ""
        Me.MP3300iec.IniFileSection = Nothing
        Me.MP3300iec.IPAddress = "192.168.15.85"
        Me.MP3300iec.MaxReadGroupSize = CType(20, Short)
        Me.MP3300iec.PollRateOverride = 1000
        Me.MP3300iec.SwapBytes = True
        Me.MP3300iec.SwapWords = False
        Me.MP3300iec.TcpipPort = CType(502, UShort)
        Me.MP3300iec.TimeOut = 3000
        Me.MP3300iec.UnitId = CType(1, Byte)
        '
        'BasicButton25
        '
        Me.BasicButton25.BackColor = System.Drawing.Color.Gray
        Me.BasicButton25.ComComponent = Me.MP3300iec
        Me.BasicButton25.Highlight = False
        Me.BasicButton25.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton25.Location = New System.Drawing.Point(208, 456)
        Me.BasicButton25.MaximumHoldTime = 3000
        Me.BasicButton25.MinimumHoldTime = 500
        Me.BasicButton25.Name = "BasicButton25"
        Me.BasicButton25.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton25.PLCAddressClick = "00027"
        Me.BasicButton25.PLCAddressHighlight = "00027"
        Me.BasicButton25.SelectTextAlternate = False
        Me.BasicButton25.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton25.TabIndex = 97
        Me.BasicButton25.Text = "Write Pn"
        Me.BasicButton25.TextAlternate = "Set Zero"
        Me.BasicButton25.UseVisualStyleBackColor = False
        Me.BasicButton25.ValueToWrite = 1
        '
        'BasicButton26
        '
        Me.BasicButton26.BackColor = System.Drawing.Color.Gray
        Me.BasicButton26.ComComponent = Me.MP3300iec
        Me.BasicButton26.Highlight = False
        Me.BasicButton26.HighlightColor = System.Drawing.Color.Red
        Me.BasicButton26.Location = New System.Drawing.Point(208, 81)
        Me.BasicButton26.MaximumHoldTime = 3000
        Me.BasicButton26.MinimumHoldTime = 500
        Me.BasicButton26.Name = "BasicButton26"
        Me.BasicButton26.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton26.PLCAddressClick = "00022"
        Me.BasicButton26.PLCAddressHighlight = "00022"
        Me.BasicButton26.SelectTextAlternate = False
        Me.BasicButton26.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton26.TabIndex = 96
        Me.BasicButton26.Text = "Alarm Reset"
        Me.BasicButton26.TextAlternate = "Reset Req'rd"
        Me.BasicButton26.UseVisualStyleBackColor = False
        Me.BasicButton26.ValueToWrite = 1
        '
        'DigitalPanelMeter13
        '
        Me.DigitalPanelMeter13.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter13.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter13.DecimalPosition = 0
        Me.DigitalPanelMeter13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter13.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter13.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter13.KeypadMaxValue = 0R
        Me.DigitalPanelMeter13.KeypadMinValue = 0R
        Me.DigitalPanelMeter13.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter13.KeypadText = Nothing
        Me.DigitalPanelMeter13.KeypadWidth = 300
        Me.DigitalPanelMeter13.Location = New System.Drawing.Point(208, 415)
        Me.DigitalPanelMeter13.Name = "DigitalPanelMeter13"
        Me.DigitalPanelMeter13.NumberOfDigits = 6
        Me.DigitalPanelMeter13.PLCAddressKeypad = ""
        Me.DigitalPanelMeter13.PLCAddressValue = "30013"
        Me.DigitalPanelMeter13.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter13.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter13.TabIndex = 95
        Me.DigitalPanelMeter13.Text = "Actual Speed"
        Me.DigitalPanelMeter13.Value = 0R
        Me.DigitalPanelMeter13.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter13.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DigitalPanelMeter14
        '
        Me.DigitalPanelMeter14.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter14.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter14.DecimalPosition = 0
        Me.DigitalPanelMeter14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter14.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter14.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter14.KeypadMaxValue = 0R
        Me.DigitalPanelMeter14.KeypadMinValue = 0R
        Me.DigitalPanelMeter14.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter14.KeypadText = Nothing
        Me.DigitalPanelMeter14.KeypadWidth = 300
        Me.DigitalPanelMeter14.Location = New System.Drawing.Point(208, 374)
        Me.DigitalPanelMeter14.Name = "DigitalPanelMeter14"
        Me.DigitalPanelMeter14.NumberOfDigits = 6
        Me.DigitalPanelMeter14.PLCAddressKeypad = ""
        Me.DigitalPanelMeter14.PLCAddressValue = "30012"
        Me.DigitalPanelMeter14.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter14.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter14.TabIndex = 94
        Me.DigitalPanelMeter14.Text = "Actual Position"
        Me.DigitalPanelMeter14.Value = 0R
        Me.DigitalPanelMeter14.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter14.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton27
        '
        Me.BasicButton27.BackColor = System.Drawing.Color.Gray
        Me.BasicButton27.ComComponent = Me.MP3300iec
        Me.BasicButton27.Highlight = False
        Me.BasicButton27.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.BasicButton27.Location = New System.Drawing.Point(208, 518)
        Me.BasicButton27.MaximumHoldTime = 3000
        Me.BasicButton27.MinimumHoldTime = 500
        Me.BasicButton27.Name = "BasicButton27"
        Me.BasicButton27.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton27.PLCAddressClick = "00029"
        Me.BasicButton27.PLCAddressHighlight = "10024"
        Me.BasicButton27.PLCAddressSelectTextAlternate = "10024"
        Me.BasicButton27.SelectTextAlternate = False
        Me.BasicButton27.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton27.TabIndex = 93
        Me.BasicButton27.Text = "Set Zero"
        Me.BasicButton27.TextAlternate = "ZeroSet Rqrd"
        Me.BasicButton27.UseVisualStyleBackColor = False
        Me.BasicButton27.ValueToWrite = 1
        '
        'BasicButton28
        '
        Me.BasicButton28.BackColor = System.Drawing.Color.Gray
        Me.BasicButton28.ComComponent = Me.MP3300iec
        Me.BasicButton28.Highlight = False
        Me.BasicButton28.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton28.Location = New System.Drawing.Point(208, 343)
        Me.BasicButton28.MaximumHoldTime = 3000
        Me.BasicButton28.MinimumHoldTime = 500
        Me.BasicButton28.Name = "BasicButton28"
        Me.BasicButton28.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton28.PLCAddressClick = "00026"
        Me.BasicButton28.PLCAddressHighlight = "00026"
        Me.BasicButton28.SelectTextAlternate = False
        Me.BasicButton28.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton28.TabIndex = 92
        Me.BasicButton28.Text = "Move Abs"
        Me.BasicButton28.TextAlternate = "Move Abs"
        Me.BasicButton28.UseVisualStyleBackColor = False
        Me.BasicButton28.ValueToWrite = 1
        '
        'BasicButton29
        '
        Me.BasicButton29.BackColor = System.Drawing.Color.Gray
        Me.BasicButton29.ComComponent = Me.MP3300iec
        Me.BasicButton29.Highlight = False
        Me.BasicButton29.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton29.Location = New System.Drawing.Point(208, 271)
        Me.BasicButton29.MaximumHoldTime = 3000
        Me.BasicButton29.MinimumHoldTime = 500
        Me.BasicButton29.Name = "BasicButton29"
        Me.BasicButton29.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton29.PLCAddressClick = "00025"
        Me.BasicButton29.PLCAddressHighlight = "00025"
        Me.BasicButton29.SelectTextAlternate = False
        Me.BasicButton29.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton29.TabIndex = 91
        Me.BasicButton29.Text = "Move Rel"
        Me.BasicButton29.TextAlternate = "Move Rel"
        Me.BasicButton29.UseVisualStyleBackColor = False
        Me.BasicButton29.ValueToWrite = 1
        '
        'DigitalPanelMeter15
        '
        Me.DigitalPanelMeter15.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter15.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter15.DecimalPosition = 0
        Me.DigitalPanelMeter15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter15.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter15.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter15.KeypadMaxValue = 0R
        Me.DigitalPanelMeter15.KeypadMinValue = 0R
        Me.DigitalPanelMeter15.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter15.KeypadText = Nothing
        Me.DigitalPanelMeter15.KeypadWidth = 300
        Me.DigitalPanelMeter15.Location = New System.Drawing.Point(208, 302)
        Me.DigitalPanelMeter15.Name = "DigitalPanelMeter15"
        Me.DigitalPanelMeter15.NumberOfDigits = 6
        Me.DigitalPanelMeter15.PLCAddressKeypad = "40013"
        Me.DigitalPanelMeter15.PLCAddressValue = "40013"
        Me.DigitalPanelMeter15.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter15.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter15.TabIndex = 90
        Me.DigitalPanelMeter15.Text = "Set Position"
        Me.DigitalPanelMeter15.Value = 0R
        Me.DigitalPanelMeter15.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter15.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DigitalPanelMeter16
        '
        Me.DigitalPanelMeter16.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter16.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter16.DecimalPosition = 0
        Me.DigitalPanelMeter16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter16.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter16.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter16.KeypadMaxValue = 0R
        Me.DigitalPanelMeter16.KeypadMinValue = 0R
        Me.DigitalPanelMeter16.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter16.KeypadText = Nothing
        Me.DigitalPanelMeter16.KeypadWidth = 300
        Me.DigitalPanelMeter16.Location = New System.Drawing.Point(208, 230)
        Me.DigitalPanelMeter16.Name = "DigitalPanelMeter16"
        Me.DigitalPanelMeter16.NumberOfDigits = 6
        Me.DigitalPanelMeter16.PLCAddressKeypad = "40012"
        Me.DigitalPanelMeter16.PLCAddressValue = "40012"
        Me.DigitalPanelMeter16.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter16.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter16.TabIndex = 89
        Me.DigitalPanelMeter16.Text = "Set Distance"
        Me.DigitalPanelMeter16.Value = 0R
        Me.DigitalPanelMeter16.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter16.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton30
        '
        Me.BasicButton30.BackColor = System.Drawing.Color.Gray
        Me.BasicButton30.ComComponent = Me.MP3300iec
        Me.BasicButton30.Highlight = False
        Me.BasicButton30.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton30.Location = New System.Drawing.Point(208, 199)
        Me.BasicButton30.MaximumHoldTime = 32768
        Me.BasicButton30.MinimumHoldTime = 50
        Me.BasicButton30.Name = "BasicButton30"
        Me.BasicButton30.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton30.PLCAddressClick = "00024"
        Me.BasicButton30.PLCAddressHighlight = "00024"
        Me.BasicButton30.SelectTextAlternate = False
        Me.BasicButton30.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton30.TabIndex = 88
        Me.BasicButton30.Text = "Jog-"
        Me.BasicButton30.TextAlternate = "Jog -"
        Me.BasicButton30.UseVisualStyleBackColor = False
        Me.BasicButton30.ValueToWrite = 1
        '
        'BasicButton31
        '
        Me.BasicButton31.BackColor = System.Drawing.Color.Gray
        Me.BasicButton31.ComComponent = Me.MP3300iec
        Me.BasicButton31.Highlight = False
        Me.BasicButton31.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton31.Location = New System.Drawing.Point(208, 168)
        Me.BasicButton31.MaximumHoldTime = 32768
        Me.BasicButton31.MinimumHoldTime = 50
        Me.BasicButton31.Name = "BasicButton31"
        Me.BasicButton31.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton31.PLCAddressClick = "00023"
        Me.BasicButton31.PLCAddressHighlight = "00023"
        Me.BasicButton31.SelectTextAlternate = False
        Me.BasicButton31.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton31.TabIndex = 87
        Me.BasicButton31.Text = "Jog+"
        Me.BasicButton31.TextAlternate = "Jog +"
        Me.BasicButton31.UseVisualStyleBackColor = False
        Me.BasicButton31.ValueToWrite = 1
        '
        'DigitalPanelMeter17
        '
        Me.DigitalPanelMeter17.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter17.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter17.DecimalPosition = 0
        Me.DigitalPanelMeter17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter17.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter17.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter17.KeypadMaxValue = 0R
        Me.DigitalPanelMeter17.KeypadMinValue = 0R
        Me.DigitalPanelMeter17.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter17.KeypadText = Nothing
        Me.DigitalPanelMeter17.KeypadWidth = 300
        Me.DigitalPanelMeter17.Location = New System.Drawing.Point(208, 127)
        Me.DigitalPanelMeter17.Name = "DigitalPanelMeter17"
        Me.DigitalPanelMeter17.NumberOfDigits = 6
        Me.DigitalPanelMeter17.PLCAddressKeypad = "40011"
        Me.DigitalPanelMeter17.PLCAddressValue = "40011"
        Me.DigitalPanelMeter17.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter17.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter17.TabIndex = 86
        Me.DigitalPanelMeter17.Text = "Set Speed"
        Me.DigitalPanelMeter17.Value = 0R
        Me.DigitalPanelMeter17.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter17.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton32
        '
        Me.BasicButton32.BackColor = System.Drawing.Color.Gray
        Me.BasicButton32.ComComponent = Me.MP3300iec
        Me.BasicButton32.Highlight = False
        Me.BasicButton32.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton32.Location = New System.Drawing.Point(208, 50)
        Me.BasicButton32.MaximumHoldTime = 3000
        Me.BasicButton32.MinimumHoldTime = 500
        Me.BasicButton32.Name = "BasicButton32"
        Me.BasicButton32.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.Toggle
        Me.BasicButton32.PLCAddressClick = "00021"
        Me.BasicButton32.PLCAddressHighlight = "10021"
        Me.BasicButton32.SelectTextAlternate = False
        Me.BasicButton32.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton32.TabIndex = 84
        Me.BasicButton32.Text = "Servo ON"
        Me.BasicButton32.TextAlternate = "Servo ON"
        Me.BasicButton32.UseVisualStyleBackColor = False
        Me.BasicButton32.ValueToWrite = 1
        '
        'BasicButton15
        '
        Me.BasicButton15.BackColor = System.Drawing.Color.Gray
        Me.BasicButton15.ComComponent = Me.MP3300iec
        Me.BasicButton15.Highlight = False
        Me.BasicButton15.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton15.Location = New System.Drawing.Point(110, 487)
        Me.BasicButton15.MaximumHoldTime = 3000
        Me.BasicButton15.MinimumHoldTime = 500
        Me.BasicButton15.Name = "BasicButton15"
        Me.BasicButton15.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton15.PLCAddressClick = "00018"
        Me.BasicButton15.PLCAddressHighlight = "00018"
        Me.BasicButton15.SelectTextAlternate = False
        Me.BasicButton15.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton15.TabIndex = 81
        Me.BasicButton15.Text = "AbsEnc-Rst"
        Me.BasicButton15.TextAlternate = "Set Zero"
        Me.BasicButton15.UseVisualStyleBackColor = False
        Me.BasicButton15.ValueToWrite = 1
        '
        'BasicButton16
        '
        Me.BasicButton16.BackColor = System.Drawing.Color.Gray
        Me.BasicButton16.ComComponent = Me.MP3300iec
        Me.BasicButton16.Highlight = False
        Me.BasicButton16.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton16.Location = New System.Drawing.Point(110, 456)
        Me.BasicButton16.MaximumHoldTime = 3000
        Me.BasicButton16.MinimumHoldTime = 500
        Me.BasicButton16.Name = "BasicButton16"
        Me.BasicButton16.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton16.PLCAddressClick = "00017"
        Me.BasicButton16.PLCAddressHighlight = "00017"
        Me.BasicButton16.SelectTextAlternate = False
        Me.BasicButton16.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton16.TabIndex = 80
        Me.BasicButton16.Text = "Write Pn"
        Me.BasicButton16.TextAlternate = "Set Zero"
        Me.BasicButton16.UseVisualStyleBackColor = False
        Me.BasicButton16.ValueToWrite = 1
        '
        'BasicButton17
        '
        Me.BasicButton17.BackColor = System.Drawing.Color.Gray
        Me.BasicButton17.ComComponent = Me.MP3300iec
        Me.BasicButton17.Highlight = False
        Me.BasicButton17.HighlightColor = System.Drawing.Color.Red
        Me.BasicButton17.Location = New System.Drawing.Point(110, 81)
        Me.BasicButton17.MaximumHoldTime = 3000
        Me.BasicButton17.MinimumHoldTime = 500
        Me.BasicButton17.Name = "BasicButton17"
        Me.BasicButton17.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton17.PLCAddressClick = "00012"
        Me.BasicButton17.PLCAddressHighlight = "10012"
        Me.BasicButton17.PLCAddressSelectTextAlternate = "10012"
        Me.BasicButton17.SelectTextAlternate = False
        Me.BasicButton17.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton17.TabIndex = 79
        Me.BasicButton17.Text = "Alarm Reset"
        Me.BasicButton17.TextAlternate = "Reset Req'rd"
        Me.BasicButton17.UseVisualStyleBackColor = False
        Me.BasicButton17.ValueToWrite = 1
        '
        'DigitalPanelMeter7
        '
        Me.DigitalPanelMeter7.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter7.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter7.DecimalPosition = 0
        Me.DigitalPanelMeter7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter7.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter7.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter7.KeypadMaxValue = 0R
        Me.DigitalPanelMeter7.KeypadMinValue = 0R
        Me.DigitalPanelMeter7.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter7.KeypadText = Nothing
        Me.DigitalPanelMeter7.KeypadWidth = 300
        Me.DigitalPanelMeter7.Location = New System.Drawing.Point(110, 415)
        Me.DigitalPanelMeter7.Name = "DigitalPanelMeter7"
        Me.DigitalPanelMeter7.NumberOfDigits = 6
        Me.DigitalPanelMeter7.PLCAddressKeypad = ""
        Me.DigitalPanelMeter7.PLCAddressValue = "30008"
        Me.DigitalPanelMeter7.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter7.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter7.TabIndex = 78
        Me.DigitalPanelMeter7.Text = "Actual Speed"
        Me.DigitalPanelMeter7.Value = 0R
        Me.DigitalPanelMeter7.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter7.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DigitalPanelMeter8
        '
        Me.DigitalPanelMeter8.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter8.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter8.DecimalPosition = 0
        Me.DigitalPanelMeter8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter8.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter8.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter8.KeypadMaxValue = 0R
        Me.DigitalPanelMeter8.KeypadMinValue = 0R
        Me.DigitalPanelMeter8.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter8.KeypadText = Nothing
        Me.DigitalPanelMeter8.KeypadWidth = 300
        Me.DigitalPanelMeter8.Location = New System.Drawing.Point(110, 374)
        Me.DigitalPanelMeter8.Name = "DigitalPanelMeter8"
        Me.DigitalPanelMeter8.NumberOfDigits = 6
        Me.DigitalPanelMeter8.PLCAddressKeypad = ""
        Me.DigitalPanelMeter8.PLCAddressValue = "30007"
        Me.DigitalPanelMeter8.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter8.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter8.TabIndex = 77
        Me.DigitalPanelMeter8.Text = "Actual Position"
        Me.DigitalPanelMeter8.Value = 0R
        Me.DigitalPanelMeter8.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter8.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton18
        '
        Me.BasicButton18.BackColor = System.Drawing.Color.Gray
        Me.BasicButton18.ComComponent = Me.MP3300iec
        Me.BasicButton18.Highlight = False
        Me.BasicButton18.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton18.Location = New System.Drawing.Point(110, 518)
        Me.BasicButton18.MaximumHoldTime = 3000
        Me.BasicButton18.MinimumHoldTime = 500
        Me.BasicButton18.Name = "BasicButton18"
        Me.BasicButton18.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton18.PLCAddressClick = "00019"
        Me.BasicButton18.PLCAddressHighlight = "00019"
        Me.BasicButton18.SelectTextAlternate = False
        Me.BasicButton18.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton18.TabIndex = 76
        Me.BasicButton18.Text = "Set Zero"
        Me.BasicButton18.TextAlternate = "Set Zero"
        Me.BasicButton18.UseVisualStyleBackColor = False
        Me.BasicButton18.ValueToWrite = 1
        '
        'BasicButton19
        '
        Me.BasicButton19.BackColor = System.Drawing.Color.Gray
        Me.BasicButton19.ComComponent = Me.MP3300iec
        Me.BasicButton19.Highlight = False
        Me.BasicButton19.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton19.Location = New System.Drawing.Point(110, 343)
        Me.BasicButton19.MaximumHoldTime = 3000
        Me.BasicButton19.MinimumHoldTime = 500
        Me.BasicButton19.Name = "BasicButton19"
        Me.BasicButton19.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton19.PLCAddressClick = "00016"
        Me.BasicButton19.PLCAddressHighlight = "00016"
        Me.BasicButton19.SelectTextAlternate = False
        Me.BasicButton19.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton19.TabIndex = 75
        Me.BasicButton19.Text = "Move Abs"
        Me.BasicButton19.TextAlternate = "Move Abs"
        Me.BasicButton19.UseVisualStyleBackColor = False
        Me.BasicButton19.ValueToWrite = 1
        '
        'BasicButton20
        '
        Me.BasicButton20.BackColor = System.Drawing.Color.Gray
        Me.BasicButton20.ComComponent = Me.MP3300iec
        Me.BasicButton20.Highlight = False
        Me.BasicButton20.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton20.Location = New System.Drawing.Point(110, 271)
        Me.BasicButton20.MaximumHoldTime = 3000
        Me.BasicButton20.MinimumHoldTime = 500
        Me.BasicButton20.Name = "BasicButton20"
        Me.BasicButton20.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton20.PLCAddressClick = "00015"
        Me.BasicButton20.PLCAddressHighlight = "00015"
        Me.BasicButton20.SelectTextAlternate = False
        Me.BasicButton20.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton20.TabIndex = 74
        Me.BasicButton20.Text = "Move Rel"
        Me.BasicButton20.TextAlternate = "Move Rel"
        Me.BasicButton20.UseVisualStyleBackColor = False
        Me.BasicButton20.ValueToWrite = 1
        '
        'DigitalPanelMeter9
        '
        Me.DigitalPanelMeter9.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter9.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter9.DecimalPosition = 0
        Me.DigitalPanelMeter9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter9.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter9.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter9.KeypadMaxValue = 0R
        Me.DigitalPanelMeter9.KeypadMinValue = 0R
        Me.DigitalPanelMeter9.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter9.KeypadText = Nothing
        Me.DigitalPanelMeter9.KeypadWidth = 300
        Me.DigitalPanelMeter9.Location = New System.Drawing.Point(110, 302)
        Me.DigitalPanelMeter9.Name = "DigitalPanelMeter9"
        Me.DigitalPanelMeter9.NumberOfDigits = 6
        Me.DigitalPanelMeter9.PLCAddressKeypad = "40008"
        Me.DigitalPanelMeter9.PLCAddressValue = "40008"
        Me.DigitalPanelMeter9.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter9.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter9.TabIndex = 73
        Me.DigitalPanelMeter9.Text = "Set Position"
        Me.DigitalPanelMeter9.Value = 0R
        Me.DigitalPanelMeter9.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter9.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DigitalPanelMeter10
        '
        Me.DigitalPanelMeter10.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter10.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter10.DecimalPosition = 0
        Me.DigitalPanelMeter10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter10.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter10.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter10.KeypadMaxValue = 0R
        Me.DigitalPanelMeter10.KeypadMinValue = 0R
        Me.DigitalPanelMeter10.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter10.KeypadText = Nothing
        Me.DigitalPanelMeter10.KeypadWidth = 300
        Me.DigitalPanelMeter10.Location = New System.Drawing.Point(110, 230)
        Me.DigitalPanelMeter10.Name = "DigitalPanelMeter10"
        Me.DigitalPanelMeter10.NumberOfDigits = 6
        Me.DigitalPanelMeter10.PLCAddressKeypad = "40007"
        Me.DigitalPanelMeter10.PLCAddressValue = "40007"
        Me.DigitalPanelMeter10.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter10.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter10.TabIndex = 72
        Me.DigitalPanelMeter10.Text = "Set Distance"
        Me.DigitalPanelMeter10.Value = 0R
        Me.DigitalPanelMeter10.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter10.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton21
        '
        Me.BasicButton21.BackColor = System.Drawing.Color.Gray
        Me.BasicButton21.ComComponent = Me.MP3300iec
        Me.BasicButton21.Highlight = False
        Me.BasicButton21.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton21.Location = New System.Drawing.Point(110, 199)
        Me.BasicButton21.MaximumHoldTime = 32768
        Me.BasicButton21.MinimumHoldTime = 50
        Me.BasicButton21.Name = "BasicButton21"
        Me.BasicButton21.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton21.PLCAddressClick = "00014"
        Me.BasicButton21.PLCAddressHighlight = "00014"
        Me.BasicButton21.SelectTextAlternate = False
        Me.BasicButton21.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton21.TabIndex = 71
        Me.BasicButton21.Text = "Jog-"
        Me.BasicButton21.TextAlternate = "Jog -"
        Me.BasicButton21.UseVisualStyleBackColor = False
        Me.BasicButton21.ValueToWrite = 1
        '
        'BasicButton22
        '
        Me.BasicButton22.BackColor = System.Drawing.Color.Gray
        Me.BasicButton22.ComComponent = Me.MP3300iec
        Me.BasicButton22.Highlight = False
        Me.BasicButton22.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton22.Location = New System.Drawing.Point(110, 168)
        Me.BasicButton22.MaximumHoldTime = 32768
        Me.BasicButton22.MinimumHoldTime = 50
        Me.BasicButton22.Name = "BasicButton22"
        Me.BasicButton22.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton22.PLCAddressClick = "00013"
        Me.BasicButton22.PLCAddressHighlight = "00013"
        Me.BasicButton22.SelectTextAlternate = False
        Me.BasicButton22.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton22.TabIndex = 70
        Me.BasicButton22.Text = "Jog+"
        Me.BasicButton22.TextAlternate = "Jog +"
        Me.BasicButton22.UseVisualStyleBackColor = False
        Me.BasicButton22.ValueToWrite = 1
        '
        'DigitalPanelMeter11
        '
        Me.DigitalPanelMeter11.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter11.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter11.DecimalPosition = 0
        Me.DigitalPanelMeter11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter11.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter11.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter11.KeypadMaxValue = 0R
        Me.DigitalPanelMeter11.KeypadMinValue = 0R
        Me.DigitalPanelMeter11.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter11.KeypadText = Nothing
        Me.DigitalPanelMeter11.KeypadWidth = 300
        Me.DigitalPanelMeter11.Location = New System.Drawing.Point(110, 127)
        Me.DigitalPanelMeter11.Name = "DigitalPanelMeter11"
        Me.DigitalPanelMeter11.NumberOfDigits = 6
        Me.DigitalPanelMeter11.PLCAddressKeypad = "40006"
        Me.DigitalPanelMeter11.PLCAddressValue = "40006"
        Me.DigitalPanelMeter11.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter11.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter11.TabIndex = 69
        Me.DigitalPanelMeter11.Text = "Set Speed"
        Me.DigitalPanelMeter11.Value = 0R
        Me.DigitalPanelMeter11.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter11.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton23
        '
        Me.BasicButton23.BackColor = System.Drawing.Color.Gray
        Me.BasicButton23.ComComponent = Me.MP3300iec
        Me.BasicButton23.Highlight = False
        Me.BasicButton23.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton23.Location = New System.Drawing.Point(110, 50)
        Me.BasicButton23.MaximumHoldTime = 3000
        Me.BasicButton23.MinimumHoldTime = 500
        Me.BasicButton23.Name = "BasicButton23"
        Me.BasicButton23.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.Toggle
        Me.BasicButton23.PLCAddressClick = "00011"
        Me.BasicButton23.PLCAddressHighlight = "10011"
        Me.BasicButton23.SelectTextAlternate = False
        Me.BasicButton23.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton23.TabIndex = 67
        Me.BasicButton23.Text = "Servo ON"
        Me.BasicButton23.TextAlternate = "Servo ON"
        Me.BasicButton23.UseVisualStyleBackColor = False
        Me.BasicButton23.ValueToWrite = 1
        '
        'BasicButton14
        '
        Me.BasicButton14.BackColor = System.Drawing.Color.Red
        Me.BasicButton14.ComComponent = Me.VIPA_IM0531MT00
        Me.BasicButton14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.BasicButton14.Highlight = False
        Me.BasicButton14.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton14.Location = New System.Drawing.Point(208, 629)
        Me.BasicButton14.MaximumHoldTime = 3000
        Me.BasicButton14.MinimumHoldTime = 500
        Me.BasicButton14.Name = "BasicButton14"
        Me.BasicButton14.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.Toggle
        Me.BasicButton14.PLCAddressClick = "00002"
        Me.BasicButton14.PLCAddressHighlight = "00002"
        Me.BasicButton14.PLCAddressSelectTextAlternate = "00002"
        Me.BasicButton14.SelectTextAlternate = False
        Me.BasicButton14.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton14.TabIndex = 65
        Me.BasicButton14.Text = "N-OT Disc."
        Me.BasicButton14.TextAlternate = "N-OT Conn."
        Me.BasicButton14.UseVisualStyleBackColor = False
        Me.BasicButton14.ValueToWrite = 1
        '
        'BasicButton13
        '
        Me.BasicButton13.BackColor = System.Drawing.Color.Red
        Me.BasicButton13.ComComponent = Me.VIPA_IM0531MT00
        Me.BasicButton13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.BasicButton13.Highlight = False
        Me.BasicButton13.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton13.Location = New System.Drawing.Point(208, 598)
        Me.BasicButton13.MaximumHoldTime = 3000
        Me.BasicButton13.MinimumHoldTime = 500
        Me.BasicButton13.Name = "BasicButton13"
        Me.BasicButton13.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.Toggle
        Me.BasicButton13.PLCAddressClick = "00001"
        Me.BasicButton13.PLCAddressHighlight = "00001"
        Me.BasicButton13.PLCAddressSelectTextAlternate = "00001"
        Me.BasicButton13.SelectTextAlternate = False
        Me.BasicButton13.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton13.TabIndex = 64
        Me.BasicButton13.Text = "P-OT Disc."
        Me.BasicButton13.TextAlternate = "P-OT Conn."
        Me.BasicButton13.UseVisualStyleBackColor = False
        Me.BasicButton13.ValueToWrite = 1
        '
        'BasicButton11
        '
        Me.BasicButton11.BackColor = System.Drawing.Color.Gray
        Me.BasicButton11.ComComponent = Me.MP3300iec
        Me.BasicButton11.Highlight = False
        Me.BasicButton11.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.BasicButton11.Location = New System.Drawing.Point(12, 549)
        Me.BasicButton11.MaximumHoldTime = 3000
        Me.BasicButton11.MinimumHoldTime = 500
        Me.BasicButton11.Name = "BasicButton11"
        Me.BasicButton11.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton11.PLCAddressClick = "00030"
        Me.BasicButton11.PLCAddressHighlight = "10030"
        Me.BasicButton11.PLCAddressSelectTextAlternate = "10030"
        Me.BasicButton11.SelectTextAlternate = False
        Me.BasicButton11.Size = New System.Drawing.Size(289, 25)
        Me.BasicButton11.TabIndex = 62
        Me.BasicButton11.Text = "Soft Reboot Controller and Servos (wait 30 sec)"
        Me.BasicButton11.TextAlternate = "Reboot Required (Turn Servos OFF)"
        Me.BasicButton11.UseVisualStyleBackColor = False
        Me.BasicButton11.ValueToWrite = 1
        '
        'BasicButton10
        '
        Me.BasicButton10.BackColor = System.Drawing.Color.Gray
        Me.BasicButton10.ComComponent = Me.MP3300iec
        Me.BasicButton10.Highlight = False
        Me.BasicButton10.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton10.Location = New System.Drawing.Point(12, 487)
        Me.BasicButton10.MaximumHoldTime = 3000
        Me.BasicButton10.MinimumHoldTime = 500
        Me.BasicButton10.Name = "BasicButton10"
        Me.BasicButton10.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton10.PLCAddressClick = "00008"
        Me.BasicButton10.PLCAddressHighlight = "00008"
        Me.BasicButton10.SelectTextAlternate = False
        Me.BasicButton10.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton10.TabIndex = 61
        Me.BasicButton10.Text = "AbsEnc-Rst"
        Me.BasicButton10.TextAlternate = "Set Zero"
        Me.BasicButton10.UseVisualStyleBackColor = False
        Me.BasicButton10.ValueToWrite = 1
        '
        'BasicButton9
        '
        Me.BasicButton9.BackColor = System.Drawing.Color.Gray
        Me.BasicButton9.ComComponent = Me.MP3300iec
        Me.BasicButton9.Highlight = False
        Me.BasicButton9.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton9.Location = New System.Drawing.Point(12, 456)
        Me.BasicButton9.MaximumHoldTime = 3000
        Me.BasicButton9.MinimumHoldTime = 500
        Me.BasicButton9.Name = "BasicButton9"
        Me.BasicButton9.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton9.PLCAddressClick = "00007"
        Me.BasicButton9.PLCAddressHighlight = "00007"
        Me.BasicButton9.SelectTextAlternate = False
        Me.BasicButton9.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton9.TabIndex = 60
        Me.BasicButton9.Text = "Write Pn"
        Me.BasicButton9.TextAlternate = "Set Zero"
        Me.BasicButton9.UseVisualStyleBackColor = False
        Me.BasicButton9.ValueToWrite = 1
        '
        'BasicButton8
        '
        Me.BasicButton8.BackColor = System.Drawing.Color.Gray
        Me.BasicButton8.ComComponent = Me.MP3300iec
        Me.BasicButton8.Highlight = False
        Me.BasicButton8.HighlightColor = System.Drawing.Color.Red
        Me.BasicButton8.Location = New System.Drawing.Point(12, 81)
        Me.BasicButton8.MaximumHoldTime = 3000
        Me.BasicButton8.MinimumHoldTime = 500
        Me.BasicButton8.Name = "BasicButton8"
        Me.BasicButton8.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton8.PLCAddressClick = "00002"
        Me.BasicButton8.PLCAddressHighlight = "10002"
        Me.BasicButton8.PLCAddressSelectTextAlternate = "10002"
        Me.BasicButton8.SelectTextAlternate = False
        Me.BasicButton8.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton8.TabIndex = 59
        Me.BasicButton8.Text = "Alarm Reset"
        Me.BasicButton8.TextAlternate = "Reset Req'rd"
        Me.BasicButton8.UseVisualStyleBackColor = False
        Me.BasicButton8.ValueToWrite = 1
        '
        'DigitalPanelMeter6
        '
        Me.DigitalPanelMeter6.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter6.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter6.DecimalPosition = 0
        Me.DigitalPanelMeter6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter6.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter6.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter6.KeypadMaxValue = 0R
        Me.DigitalPanelMeter6.KeypadMinValue = 0R
        Me.DigitalPanelMeter6.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter6.KeypadText = Nothing
        Me.DigitalPanelMeter6.KeypadWidth = 300
        Me.DigitalPanelMeter6.Location = New System.Drawing.Point(12, 415)
        Me.DigitalPanelMeter6.Name = "DigitalPanelMeter6"
        Me.DigitalPanelMeter6.NumberOfDigits = 6
        Me.DigitalPanelMeter6.PLCAddressKeypad = ""
        Me.DigitalPanelMeter6.PLCAddressValue = "30003"
        Me.DigitalPanelMeter6.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter6.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter6.TabIndex = 58
        Me.DigitalPanelMeter6.Text = "Actual Speed"
        Me.DigitalPanelMeter6.Value = 0R
        Me.DigitalPanelMeter6.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter6.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DigitalPanelMeter5
        '
        Me.DigitalPanelMeter5.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter5.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter5.DecimalPosition = 0
        Me.DigitalPanelMeter5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter5.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter5.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter5.KeypadMaxValue = 0R
        Me.DigitalPanelMeter5.KeypadMinValue = 0R
        Me.DigitalPanelMeter5.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter5.KeypadText = Nothing
        Me.DigitalPanelMeter5.KeypadWidth = 300
        Me.DigitalPanelMeter5.Location = New System.Drawing.Point(12, 374)
        Me.DigitalPanelMeter5.Name = "DigitalPanelMeter5"
        Me.DigitalPanelMeter5.NumberOfDigits = 6
        Me.DigitalPanelMeter5.PLCAddressKeypad = ""
        Me.DigitalPanelMeter5.PLCAddressValue = "30002"
        Me.DigitalPanelMeter5.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter5.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter5.TabIndex = 57
        Me.DigitalPanelMeter5.Text = "Actual Position"
        Me.DigitalPanelMeter5.Value = 0R
        Me.DigitalPanelMeter5.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter5.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton7
        '
        Me.BasicButton7.BackColor = System.Drawing.Color.Gray
        Me.BasicButton7.ComComponent = Me.MP3300iec
        Me.BasicButton7.Highlight = False
        Me.BasicButton7.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton7.Location = New System.Drawing.Point(12, 518)
        Me.BasicButton7.MaximumHoldTime = 3000
        Me.BasicButton7.MinimumHoldTime = 500
        Me.BasicButton7.Name = "BasicButton7"
        Me.BasicButton7.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton7.PLCAddressClick = "00009"
        Me.BasicButton7.PLCAddressHighlight = "00009"
        Me.BasicButton7.SelectTextAlternate = False
        Me.BasicButton7.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton7.TabIndex = 55
        Me.BasicButton7.Text = "Set Zero"
        Me.BasicButton7.TextAlternate = "Set Zero"
        Me.BasicButton7.UseVisualStyleBackColor = False
        Me.BasicButton7.ValueToWrite = 1
        '
        'BasicButton6
        '
        Me.BasicButton6.BackColor = System.Drawing.Color.Gray
        Me.BasicButton6.ComComponent = Me.MP3300iec
        Me.BasicButton6.Highlight = False
        Me.BasicButton6.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton6.Location = New System.Drawing.Point(12, 343)
        Me.BasicButton6.MaximumHoldTime = 3000
        Me.BasicButton6.MinimumHoldTime = 500
        Me.BasicButton6.Name = "BasicButton6"
        Me.BasicButton6.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton6.PLCAddressClick = "00006"
        Me.BasicButton6.PLCAddressHighlight = "00006"
        Me.BasicButton6.SelectTextAlternate = False
        Me.BasicButton6.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton6.TabIndex = 54
        Me.BasicButton6.Text = "Move Abs"
        Me.BasicButton6.TextAlternate = "Move Abs"
        Me.BasicButton6.UseVisualStyleBackColor = False
        Me.BasicButton6.ValueToWrite = 1
        '
        'BasicButton5
        '
        Me.BasicButton5.BackColor = System.Drawing.Color.Gray
        Me.BasicButton5.ComComponent = Me.MP3300iec
        Me.BasicButton5.Highlight = False
        Me.BasicButton5.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton5.Location = New System.Drawing.Point(12, 271)
        Me.BasicButton5.MaximumHoldTime = 3000
        Me.BasicButton5.MinimumHoldTime = 500
        Me.BasicButton5.Name = "BasicButton5"
        Me.BasicButton5.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton5.PLCAddressClick = "00005"
        Me.BasicButton5.PLCAddressHighlight = "00005"
        Me.BasicButton5.SelectTextAlternate = False
        Me.BasicButton5.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton5.TabIndex = 53
        Me.BasicButton5.Text = "Move Rel"
        Me.BasicButton5.TextAlternate = "Move Rel"
        Me.BasicButton5.UseVisualStyleBackColor = False
        Me.BasicButton5.ValueToWrite = 1
        '
        'DigitalPanelMeter4
        '
        Me.DigitalPanelMeter4.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter4.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter4.DecimalPosition = 0
        Me.DigitalPanelMeter4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter4.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter4.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter4.KeypadMaxValue = 0R
        Me.DigitalPanelMeter4.KeypadMinValue = 0R
        Me.DigitalPanelMeter4.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter4.KeypadText = Nothing
        Me.DigitalPanelMeter4.KeypadWidth = 300
        Me.DigitalPanelMeter4.Location = New System.Drawing.Point(12, 302)
        Me.DigitalPanelMeter4.Name = "DigitalPanelMeter4"
        Me.DigitalPanelMeter4.NumberOfDigits = 6
        Me.DigitalPanelMeter4.PLCAddressKeypad = "40003"
        Me.DigitalPanelMeter4.PLCAddressValue = "40003"
        Me.DigitalPanelMeter4.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter4.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter4.TabIndex = 52
        Me.DigitalPanelMeter4.Text = "Set Position"
        Me.DigitalPanelMeter4.Value = 0R
        Me.DigitalPanelMeter4.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter4.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'DigitalPanelMeter3
        '
        Me.DigitalPanelMeter3.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter3.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter3.DecimalPosition = 0
        Me.DigitalPanelMeter3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter3.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter3.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter3.KeypadMaxValue = 0R
        Me.DigitalPanelMeter3.KeypadMinValue = 0R
        Me.DigitalPanelMeter3.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter3.KeypadText = Nothing
        Me.DigitalPanelMeter3.KeypadWidth = 300
        Me.DigitalPanelMeter3.Location = New System.Drawing.Point(12, 230)
        Me.DigitalPanelMeter3.Name = "DigitalPanelMeter3"
        Me.DigitalPanelMeter3.NumberOfDigits = 6
        Me.DigitalPanelMeter3.PLCAddressKeypad = "40002"
        Me.DigitalPanelMeter3.PLCAddressValue = "40002"
        Me.DigitalPanelMeter3.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter3.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter3.TabIndex = 51
        Me.DigitalPanelMeter3.Text = "Set Distance"
        Me.DigitalPanelMeter3.Value = 0R
        Me.DigitalPanelMeter3.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter3.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton1
        '
        Me.BasicButton1.BackColor = System.Drawing.Color.Gray
        Me.BasicButton1.ComComponent = Me.MP3300iec
        Me.BasicButton1.Highlight = False
        Me.BasicButton1.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton1.Location = New System.Drawing.Point(12, 199)
        Me.BasicButton1.MaximumHoldTime = 32768
        Me.BasicButton1.MinimumHoldTime = 50
        Me.BasicButton1.Name = "BasicButton1"
        Me.BasicButton1.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton1.PLCAddressClick = "00004"
        Me.BasicButton1.PLCAddressHighlight = "00004"
        Me.BasicButton1.SelectTextAlternate = False
        Me.BasicButton1.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton1.TabIndex = 50
        Me.BasicButton1.Text = "Jog-"
        Me.BasicButton1.TextAlternate = "Jog -"
        Me.BasicButton1.UseVisualStyleBackColor = False
        Me.BasicButton1.ValueToWrite = 1
        '
        'BasicButton4
        '
        Me.BasicButton4.BackColor = System.Drawing.Color.Gray
        Me.BasicButton4.ComComponent = Me.MP3300iec
        Me.BasicButton4.Highlight = False
        Me.BasicButton4.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton4.Location = New System.Drawing.Point(12, 168)
        Me.BasicButton4.MaximumHoldTime = 32768
        Me.BasicButton4.MinimumHoldTime = 50
        Me.BasicButton4.Name = "BasicButton4"
        Me.BasicButton4.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.MomentarySet
        Me.BasicButton4.PLCAddressClick = "00003"
        Me.BasicButton4.PLCAddressHighlight = "00003"
        Me.BasicButton4.SelectTextAlternate = False
        Me.BasicButton4.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton4.TabIndex = 49
        Me.BasicButton4.Text = "Jog+"
        Me.BasicButton4.TextAlternate = "Jog +"
        Me.BasicButton4.UseVisualStyleBackColor = False
        Me.BasicButton4.ValueToWrite = 1
        '
        'DigitalPanelMeter2
        '
        Me.DigitalPanelMeter2.BackColor = System.Drawing.Color.Transparent
        Me.DigitalPanelMeter2.ComComponent = Me.MP3300iec
        Me.DigitalPanelMeter2.DecimalPosition = 0
        Me.DigitalPanelMeter2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.DigitalPanelMeter2.ForeColor = System.Drawing.Color.LightGray
        Me.DigitalPanelMeter2.KeypadFontColor = System.Drawing.Color.WhiteSmoke
        Me.DigitalPanelMeter2.KeypadMaxValue = 0R
        Me.DigitalPanelMeter2.KeypadMinValue = 0R
        Me.DigitalPanelMeter2.KeypadScaleFactor = 1R
        Me.DigitalPanelMeter2.KeypadText = Nothing
        Me.DigitalPanelMeter2.KeypadWidth = 300
        Me.DigitalPanelMeter2.Location = New System.Drawing.Point(12, 127)
        Me.DigitalPanelMeter2.Name = "DigitalPanelMeter2"
        Me.DigitalPanelMeter2.NumberOfDigits = 6
        Me.DigitalPanelMeter2.PLCAddressKeypad = "40001"
        Me.DigitalPanelMeter2.PLCAddressValue = "40001"
        Me.DigitalPanelMeter2.Resolution = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter2.Size = New System.Drawing.Size(93, 35)
        Me.DigitalPanelMeter2.TabIndex = 48
        Me.DigitalPanelMeter2.Text = "Set Speed"
        Me.DigitalPanelMeter2.Value = 0R
        Me.DigitalPanelMeter2.ValueScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DigitalPanelMeter2.ValueScaleOffset = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BasicButton3
        '
        Me.BasicButton3.BackColor = System.Drawing.Color.Gray
        Me.BasicButton3.ComComponent = Me.MP3300iec
        Me.BasicButton3.Highlight = False
        Me.BasicButton3.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton3.Location = New System.Drawing.Point(12, 50)
        Me.BasicButton3.MaximumHoldTime = 3000
        Me.BasicButton3.MinimumHoldTime = 500
        Me.BasicButton3.Name = "BasicButton3"
        Me.BasicButton3.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.Toggle
        Me.BasicButton3.PLCAddressClick = "00001"
        Me.BasicButton3.PLCAddressHighlight = "10001"
        Me.BasicButton3.SelectTextAlternate = False
        Me.BasicButton3.Size = New System.Drawing.Size(92, 25)
        Me.BasicButton3.TabIndex = 43
        Me.BasicButton3.Text = "Servo ON"
        Me.BasicButton3.TextAlternate = "Servo ON"
        Me.BasicButton3.UseVisualStyleBackColor = False
        Me.BasicButton3.ValueToWrite = 1
        '
        'BasicButton2
        '
        Me.BasicButton2.BackColor = System.Drawing.Color.Red
        Me.BasicButton2.ComComponent = Me.VIPA_IM0531MT00
        Me.BasicButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.BasicButton2.Highlight = False
        Me.BasicButton2.HighlightColor = System.Drawing.Color.Green
        Me.BasicButton2.Location = New System.Drawing.Point(12, 598)
        Me.BasicButton2.MaximumHoldTime = 3000
        Me.BasicButton2.MinimumHoldTime = 500
        Me.BasicButton2.Name = "BasicButton2"
        Me.BasicButton2.OutputType = MfgControl.AdvancedHMI.Controls.OutputType.Toggle
        Me.BasicButton2.PLCAddressClick = "00009"
        Me.BasicButton2.PLCAddressHighlight = "00009"
        Me.BasicButton2.PLCAddressSelectTextAlternate = "00009"
        Me.BasicButton2.SelectTextAlternate = False
        Me.BasicButton2.Size = New System.Drawing.Size(92, 56)
        Me.BasicButton2.TabIndex = 42
        Me.BasicButton2.Text = "Abs. Encoder Battery Disconnected"
        Me.BasicButton2.TextAlternate = "Abs. Encoder Battery Connected"
        Me.BasicButton2.UseVisualStyleBackColor = False
        Me.BasicButton2.ValueToWrite = 1
        '
        'DataSubscriber_X
        '
        Me.DataSubscriber_X.ComComponent = Me.MP3300iec
        Me.DataSubscriber_X.PLCAddressValue = CType(resources.GetObject("DataSubscriber_X.PLCAddressValue"), Global.MfgControl.AdvancedHMI.Drivers.PLCAddressItem)
        Me.DataSubscriber_X.Value = Nothing
        '
        'DataSubscriber_Y
        '
        Me.DataSubscriber_Y.ComComponent = Me.MP3300iec
        Me.DataSubscriber_Y.PLCAddressValue = CType(resources.GetObject("DataSubscriber_Y.PLCAddressValue"), Global.MfgControl.AdvancedHMI.Drivers.PLCAddressItem)
        Me.DataSubscriber_Y.Value = Nothing
        '
        'DataSubscriber_Z
        '
        Me.DataSubscriber_Z.ComComponent = Me.MP3300iec
        Me.DataSubscriber_Z.PLCAddressValue = CType(resources.GetObject("DataSubscriber_Z.PLCAddressValue"), Global.MfgControl.AdvancedHMI.Drivers.PLCAddressItem)
        Me.DataSubscriber_Z.Value = Nothing
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Ixbeza_LOGO_2015_Fixed
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(102, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 103
        Me.PictureBox1.TabStop = False
        '
        'FormChangeButton1
        '
        Me.FormChangeButton1.BackColor = System.Drawing.Color.Gray
        Me.FormChangeButton1.BackgroundImage = My.Resources.Resources.black_gear
        Me.FormChangeButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FormChangeButton1.ComComponent = Nothing
        Me.FormChangeButton1.ForeColor = System.Drawing.Color.White
        Me.FormChangeButton1.FormToOpen = GetType(MfgControl.AdvancedHMI.Page2)
        Me.FormChangeButton1.KeypadWidth = 300
        Me.FormChangeButton1.Location = New System.Drawing.Point(270, 8)
        Me.FormChangeButton1.Name = "FormChangeButton1"
        Me.FormChangeButton1.Passcode = ""
        Me.FormChangeButton1.PasswordChar = False
        Me.FormChangeButton1.PLCAddressVisible = ""
        Me.FormChangeButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FormChangeButton1.Size = New System.Drawing.Size(30, 30)
        Me.FormChangeButton1.TabIndex = 102
        Me.FormChangeButton1.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(313, 660)
        Me.Controls.Add(Me.BasicButton12)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.FormChangeButton1)
        Me.Controls.Add(Me.Alarm_Z)
        Me.Controls.Add(Me.Alarm_Y)
        Me.Controls.Add(Me.Alarm_X)
        Me.Controls.Add(Me.BasicButton24)
        Me.Controls.Add(Me.BasicButton25)
        Me.Controls.Add(Me.BasicButton26)
        Me.Controls.Add(Me.DigitalPanelMeter13)
        Me.Controls.Add(Me.DigitalPanelMeter14)
        Me.Controls.Add(Me.BasicButton27)
        Me.Controls.Add(Me.BasicButton28)
        Me.Controls.Add(Me.BasicButton29)
        Me.Controls.Add(Me.DigitalPanelMeter15)
        Me.Controls.Add(Me.DigitalPanelMeter16)
        Me.Controls.Add(Me.BasicButton30)
        Me.Controls.Add(Me.BasicButton31)
        Me.Controls.Add(Me.DigitalPanelMeter17)
        Me.Controls.Add(Me.BasicButton32)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BasicButton15)
        Me.Controls.Add(Me.BasicButton16)
        Me.Controls.Add(Me.BasicButton17)
        Me.Controls.Add(Me.DigitalPanelMeter7)
        Me.Controls.Add(Me.DigitalPanelMeter8)
        Me.Controls.Add(Me.BasicButton18)
        Me.Controls.Add(Me.BasicButton19)
        Me.Controls.Add(Me.BasicButton20)
        Me.Controls.Add(Me.DigitalPanelMeter9)
        Me.Controls.Add(Me.DigitalPanelMeter10)
        Me.Controls.Add(Me.BasicButton21)
        Me.Controls.Add(Me.BasicButton22)
        Me.Controls.Add(Me.DigitalPanelMeter11)
        Me.Controls.Add(Me.BasicButton23)
        Me.Controls.Add(Me.BasicButton14)
        Me.Controls.Add(Me.BasicButton13)
        Me.Controls.Add(Me.BasicButton11)
        Me.Controls.Add(Me.BasicButton10)
        Me.Controls.Add(Me.BasicButton9)
        Me.Controls.Add(Me.BasicButton8)
        Me.Controls.Add(Me.DigitalPanelMeter6)
        Me.Controls.Add(Me.DigitalPanelMeter5)
        Me.Controls.Add(Me.BasicButton7)
        Me.Controls.Add(Me.BasicButton6)
        Me.Controls.Add(Me.BasicButton5)
        Me.Controls.Add(Me.DigitalPanelMeter4)
        Me.Controls.Add(Me.DigitalPanelMeter3)
        Me.Controls.Add(Me.BasicButton1)
        Me.Controls.Add(Me.BasicButton4)
        Me.Controls.Add(Me.DigitalPanelMeter2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BasicButton3)
        Me.Controls.Add(Me.BasicButton2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.KeyPreview = True
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ixbeza Remote IO"
        CType(Me.VIPA_IM0531MT00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MP3300iec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSubscriber_X, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSubscriber_Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSubscriber_Z, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VIPA_IM0531MT00 As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MP3300iec As AdvancedHMIDrivers.ModbusTCPCom
    Friend WithEvents BasicButton3 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton2 As AdvancedHMIControls.BasicButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BasicButton4 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter2 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton7 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton6 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton5 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter4 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter3 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton1 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton8 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter6 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter5 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton11 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton10 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton9 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton13 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton14 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton15 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton16 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton17 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter7 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter8 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton18 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton19 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton20 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter9 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter10 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton21 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton22 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter11 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton23 As AdvancedHMIControls.BasicButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BasicButton24 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton25 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton26 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter13 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter14 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton27 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton28 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton29 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter15 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents DigitalPanelMeter16 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton30 As AdvancedHMIControls.BasicButton
    Friend WithEvents BasicButton31 As AdvancedHMIControls.BasicButton
    Friend WithEvents DigitalPanelMeter17 As AdvancedHMIControls.DigitalPanelMeter
    Friend WithEvents BasicButton32 As AdvancedHMIControls.BasicButton
    Friend WithEvents Alarm_Z As Label
    Friend WithEvents Alarm_Y As Label
    Friend WithEvents Alarm_X As Label
    Friend WithEvents DataSubscriber_X As AdvancedHMIControls.DataSubscriber
    Friend WithEvents DataSubscriber_Y As AdvancedHMIControls.DataSubscriber
    Friend WithEvents DataSubscriber_Z As AdvancedHMIControls.DataSubscriber
    Friend WithEvents FormChangeButton1 As FormChangeButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents BasicButton12 As AdvancedHMIControls.BasicButton
End Class
