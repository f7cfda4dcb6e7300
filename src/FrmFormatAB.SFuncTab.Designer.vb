Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.hexSFuncReserved1_17.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_17.TabIndex = 72
        Me.hexSFuncReserved1_17.Value = CType(0, Long)
        '
        'hexSFuncReserved1_7
        '
        Me.hexSFuncReserved1_7.Location = New System.Drawing.Point(321, 218)
        Me.hexSFuncReserved1_7.Name = "hexSFuncReserved1_7"
        Me.hexSFuncReserved1_7.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_7.TabIndex = 73
        Me.hexSFuncReserved1_7.Value = CType(0, Long)
        '
        'hexSFuncReserved1_16
        '
        Me.hexSFuncReserved1_16.Location = New System.Drawing.Point(120, 271)
        Me.hexSFuncReserved1_16.Name = "hexSFuncReserved1_16"
        Me.hexSFuncReserved1_16.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_16.TabIndex = 71
        Me.hexSFuncReserved1_16.Value = CType(0, Long)
        '
        'hexSFuncReserved1_6
        '
        Me.hexSFuncReserved1_6.Location = New System.Drawing.Point(292, 218)
        Me.hexSFuncReserved1_6.Name = "hexSFuncReserved1_6"
        Me.hexSFuncReserved1_6.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_6.TabIndex = 72
        Me.hexSFuncReserved1_6.Value = CType(0, Long)
        '
        'hexSFuncReserved1_5
        '
        Me.hexSFuncReserved1_5.Location = New System.Drawing.Point(263, 218)
        Me.hexSFuncReserved1_5.Name = "hexSFuncReserved1_5"
        Me.hexSFuncReserved1_5.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_5.TabIndex = 71
        Me.hexSFuncReserved1_5.Value = CType(0, Long)
        '
        'hexSFuncReserved1_4
        '
        Me.hexSFuncReserved1_4.Location = New System.Drawing.Point(237, 218)
        Me.hexSFuncReserved1_4.Name = "hexSFuncReserved1_4"
        Me.hexSFuncReserved1_4.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_4.TabIndex = 70
        Me.hexSFuncReserved1_4.Value = CType(0, Long)
        '
        'hexSFuncReserved1_3
        '
        Me.hexSFuncReserved1_3.Location = New System.Drawing.Point(209, 218)
        Me.hexSFuncReserved1_3.Name = "hexSFuncReserved1_3"
        Me.hexSFuncReserved1_3.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_3.TabIndex = 69
        Me.hexSFuncReserved1_3.Value = CType(0, Long)
        '
        'hexSFuncReserved1_2
        '
        Me.hexSFuncReserved1_2.Location = New System.Drawing.Point(179, 218)
        Me.hexSFuncReserved1_2.Name = "hexSFuncReserved1_2"
        Me.hexSFuncReserved1_2.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_2.TabIndex = 68
        Me.hexSFuncReserved1_2.Value = CType(0, Long)
        '
        'hexSFuncReserved1_1
        '
        Me.hexSFuncReserved1_1.Location = New System.Drawing.Point(150, 218)
        Me.hexSFuncReserved1_1.Name = "hexSFuncReserved1_1"
        Me.hexSFuncReserved1_1.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_1.TabIndex = 67
        Me.hexSFuncReserved1_1.Value = CType(0, Long)
        '
        'hexSFuncReserved1_0
        '
        Me.hexSFuncReserved1_0.Location = New System.Drawing.Point(120, 218)
        Me.hexSFuncReserved1_0.Name = "hexSFuncReserved1_0"
        Me.hexSFuncReserved1_0.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_0.TabIndex = 66
        Me.hexSFuncReserved1_0.Value = CType(0, Long)
        '
        'hexPWMAutoOffTimeH
        '
        Me.hexPWMAutoOffTimeH.Location = New System.Drawing.Point(119, 176)
        Me.hexPWMAutoOffTimeH.Name = "hexPWMAutoOffTimeH"
        Me.hexPWMAutoOffTimeH.Size = New System.Drawing.Size(24, 23)
        Me.hexPWMAutoOffTimeH.TabIndex = 65
        Me.hexPWMAutoOffTimeH.Value = CType(0, Long)
        '
        'hexPWMAutoOffTimeL
        '
        Me.hexPWMAutoOffTimeL.Location = New System.Drawing.Point(147, 176)
        Me.hexPWMAutoOffTimeL.Name = "hexPWMAutoOffTimeL"
        Me.hexPWMAutoOffTimeL.Size = New System.Drawing.Size(24, 23)
        Me.hexPWMAutoOffTimeL.TabIndex = 64
        Me.hexPWMAutoOffTimeL.Value = CType(0, Long)
        '
        'hexPWMFlags
        '
        Me.hexPWMFlags.Location = New System.Drawing.Point(119, 144)
        Me.hexPWMFlags.Name = "hexPWMFlags"
        Me.hexPWMFlags.Size = New System.Drawing.Size(24, 23)
        Me.hexPWMFlags.TabIndex = 63
        Me.hexPWMFlags.Value = CType(0, Long)
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(12, 109)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(100, 31)
        Me.Label237.TabIndex = 35
        Me.Label237.Text = "Step"
        '
        'hexPWMPeriod
        '
        Me.hexPWMPeriod.Location = New System.Drawing.Point(117, 79)
        Me.hexPWMPeriod.Name = "hexPWMPeriod"
        Me.hexPWMPeriod.Size = New System.Drawing.Size(26, 24)
        Me.hexPWMPeriod.TabIndex = 34
        Me.hexPWMPeriod.Value = CType(0, Long)
        '
        'Label238
        '
        Me.Label238.Location = New System.Drawing.Point(146, 75)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(56, 23)
        Me.Label238.TabIndex = 33
        Me.Label238.Text = " (1 Hex)"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(12, 82)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(107, 21)
        Me.Label239.TabIndex = 32
        Me.Label239.Text = "Period"
        '
        'hexPWMOnDuty
        '
        Me.hexPWMOnDuty.Location = New System.Drawing.Point(117, 49)
        Me.hexPWMOnDuty.Name = "hexPWMOnDuty"
        Me.hexPWMOnDuty.Size = New System.Drawing.Size(26, 24)
        Me.hexPWMOnDuty.TabIndex = 31
        Me.hexPWMOnDuty.Value = CType(0, Long)
        '
        'Label240
        '
        Me.Label240.Location = New System.Drawing.Point(146, 45)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(56, 23)
        Me.Label240.TabIndex = 30
        Me.Label240.Text = " (1 Hex)"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.Location = New System.Drawing.Point(12, 51)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(107, 22)
        Me.Label241.TabIndex = 29
        Me.Label241.Text = "OnDuty"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(14, 230)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 32)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "Reserved"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label231)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_17)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_16)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_15)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_14)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_13)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_12)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_11)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_10)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_9)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_8)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_7)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_6)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_5)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_4)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_3)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_2)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_1)
        Me.GroupBox3.Controls.Add(Me.hexSFuncReserved0_0)
        Me.GroupBox3.Controls.Add(Me.Label226)
        Me.GroupBox3.Controls.Add(Me.hexI2cConfigH)
        Me.GroupBox3.Controls.Add(Me.Label222)
        Me.GroupBox3.Controls.Add(Me.Label223)
        Me.GroupBox3.Controls.Add(Me.hexI2cConfigL)
        Me.GroupBox3.Controls.Add(Me.Label220)
        Me.GroupBox3.Controls.Add(Me.Label221)
        Me.GroupBox3.Controls.Add(Me.hexLedSpecialEnH)
        Me.GroupBox3.Controls.Add(Me.Label214)
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.hexLedSpecialEnL)
        Me.GroupBox3.Controls.Add(Me.Label218)
        Me.GroupBox3.Controls.Add(Me.Label219)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 269)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(368, 291)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GPO && SCO"
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(10, 190)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(61, 23)
        Me.Label231.TabIndex = 82
        Me.Label231.Text = " (18 Hex)"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexSFuncReserved0_17
        '
        Me.hexSFuncReserved0_17.Location = New System.Drawing.Point(145, 223)
        Me.hexSFuncReserved0_17.Name = "hexSFuncReserved0_17"
        Me.hexSFuncReserved0_17.Size = New System.Drawing.Size(20, 24)
        Me.hexSFuncReserved0_17.TabIndex = 81
        Me.hexSFuncReserved0_17.Value = CType(0, Long)
        '
        'hexSFuncReserved0_16
        '
        Me.hexSFuncReserved0_16.Location = New System.Drawing.Point(116, 223)
        Me.hexSFuncReserved0_16.Name = "hexSFuncReserved0_16"
        Me.hexSFuncReserved0_16.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_16.TabIndex = 78
        Me.hexSFuncReserved0_16.Value = CType(0, Long)
        '
        'hexSFuncReserved0_15
        '
        Me.hexSFuncReserved0_15.Location = New System.Drawing.Point(319, 194)
        Me.hexSFuncReserved0_15.Name = "hexSFuncReserved0_15"
        Me.hexSFuncReserved0_15.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_15.TabIndex = 77
        Me.hexSFuncReserved0_15.Value = CType(0, Long)
        '
        'hexSFuncReserved0_14
        '
        Me.hexSFuncReserved0_14.Location = New System.Drawing.Point(291, 194)
        Me.hexSFuncReserved0_14.Name = "hexSFuncReserved0_14"
        Me.hexSFuncReserved0_14.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_14.TabIndex = 76
        Me.hexSFuncReserved0_14.Value = CType(0, Long)
        '
        'hexSFuncReserved0_13
        '
        Me.hexSFuncReserved0_13.Location = New System.Drawing.Point(261, 194)
        Me.hexSFuncReserved0_13.Name = "hexSFuncReserved0_13"
        Me.hexSFuncReserved0_13.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_13.TabIndex = 75
        Me.hexSFuncReserved0_13.Value = CType(0, Long)
        '
        'hexSFuncReserved0_12
        '
        Me.hexSFuncReserved0_12.Location = New System.Drawing.Point(232, 194)
        Me.hexSFuncReserved0_12.Name = "hexSFuncReserved0_12"
        Me.hexSFuncReserved0_12.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_12.TabIndex = 74
        Me.hexSFuncReserved0_12.Value = CType(0, Long)
        '
        'hexSFuncReserved0_11
        '
        Me.hexSFuncReserved0_11.Location = New System.Drawing.Point(202, 194)
        Me.hexSFuncReserved0_11.Name = "hexSFuncReserved0_11"
        Me.hexSFuncReserved0_11.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_11.TabIndex = 73
        Me.hexSFuncReserved0_11.Value = CType(0, Long)
        '
        'hexSFuncReserved0_10
        '
        Me.hexSFuncReserved0_10.Location = New System.Drawing.Point(175, 194)
        Me.hexSFuncReserved0_10.Name = "hexSFuncReserved0_10"
        Me.hexSFuncReserved0_10.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_10.TabIndex = 72
        Me.hexSFuncReserved0_10.Value = CType(0, Long)
        '
        'hexSFuncReserved0_9
        '
        Me.hexSFuncReserved0_9.Location = New System.Drawing.Point(145, 194)
        Me.hexSFuncReserved0_9.Name = "hexSFuncReserved0_9"
        Me.hexSFuncReserved0_9.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_9.TabIndex = 71
        Me.hexSFuncReserved0_9.Value = CType(0, Long)
        '
        'hexSFuncReserved0_8
        '
        Me.hexSFuncReserved0_8.Location = New System.Drawing.Point(116, 194)
        Me.hexSFuncReserved0_8.Name = "hexSFuncReserved0_8"
        Me.hexSFuncReserved0_8.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_8.TabIndex = 70
        Me.hexSFuncReserved0_8.Value = CType(0, Long)
        '
        'hexSFuncReserved0_7
        '
        Me.hexSFuncReserved0_7.Location = New System.Drawing.Point(319, 168)
        Me.hexSFuncReserved0_7.Name = "hexSFuncReserved0_7"
        Me.hexSFuncReserved0_7.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_7.TabIndex = 69
        Me.hexSFuncReserved0_7.Value = CType(0, Long)
        '
        'hexSFuncReserved0_6
        '
        Me.hexSFuncReserved0_6.Location = New System.Drawing.Point(291, 168)
        Me.hexSFuncReserved0_6.Name = "hexSFuncReserved0_6"
        Me.hexSFuncReserved0_6.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_6.TabIndex = 68
        Me.hexSFuncReserved0_6.Value = CType(0, Long)
        '
        'hexSFuncReserved0_5
        '
        Me.hexSFuncReserved0_5.Location = New System.Drawing.Point(261, 168)
        Me.hexSFuncReserved0_5.Name = "hexSFuncReserved0_5"
        Me.hexSFuncReserved0_5.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_5.TabIndex = 67
        Me.hexSFuncReserved0_5.Value = CType(0, Long)
        '
        'hexSFuncReserved0_4
        '
        Me.hexSFuncReserved0_4.Location = New System.Drawing.Point(232, 168)
        Me.hexSFuncReserved0_4.Name = "hexSFuncReserved0_4"
        Me.hexSFuncReserved0_4.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_4.TabIndex = 66
        Me.hexSFuncReserved0_4.Value = CType(0, Long)
        '
        'hexSFuncReserved0_3
        '
        Me.hexSFuncReserved0_3.Location = New System.Drawing.Point(203, 168)
        Me.hexSFuncReserved0_3.Name = "hexSFuncReserved0_3"
        Me.hexSFuncReserved0_3.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_3.TabIndex = 65
        Me.hexSFuncReserved0_3.Value = CType(0, Long)
        '
        'hexSFuncReserved0_2
        '
        Me.hexSFuncReserved0_2.Location = New System.Drawing.Point(175, 168)
        Me.hexSFuncReserved0_2.Name = "hexSFuncReserved0_2"
        Me.hexSFuncReserved0_2.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_2.TabIndex = 64
        Me.hexSFuncReserved0_2.Value = CType(0, Long)
        '
        'hexSFuncReserved0_1
        '
        Me.hexSFuncReserved0_1.Location = New System.Drawing.Point(145, 168)
        Me.hexSFuncReserved0_1.Name = "hexSFuncReserved0_1"
        Me.hexSFuncReserved0_1.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved0_1.TabIndex = 63
        Me.hexSFuncReserved0_1.Value = CType(0, Long)
        '
        'hexSFuncReserved0_0
        '
        Me.hexSFuncReserved0_0.Location = New System.Drawing.Point(116, 168)
        Me.hexSFuncReserved0_0.Name = "hexSFuncReserved0_0"
        Me.hexSFuncReserved0_0.Size = New System.Drawing.Size(20, 24)
        Me.hexSFuncReserved0_0.TabIndex = 34
        Me.hexSFuncReserved0_0.Value = CType(0, Long)
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(10, 168)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(100, 32)
        Me.Label226.TabIndex = 32
        Me.Label226.Text = "Reserved"
        '
        'hexI2cConfigH
        '
        Me.hexI2cConfigH.Location = New System.Drawing.Point(116, 125)
        Me.hexI2cConfigH.Name = "hexI2cConfigH"
        Me.hexI2cConfigH.Size = New System.Drawing.Size(72, 24)
        Me.hexI2cConfigH.TabIndex = 31
        Me.hexI2cConfigH.Value = CType(0, Long)
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(204, 124)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(100, 23)
        Me.Label222.TabIndex = 30
        Me.Label222.Text = " (1 Hex)"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(10, 129)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(100, 32)
        Me.Label223.TabIndex = 29
        Me.Label223.Text = "CommConfig1"
        '
        'hexI2cConfigL
        '
        Me.hexI2cConfigL.Location = New System.Drawing.Point(116, 95)
        Me.hexI2cConfigL.Name = "hexI2cConfigL"
        Me.hexI2cConfigL.Size = New System.Drawing.Size(72, 24)
        Me.hexI2cConfigL.TabIndex = 27
        Me.hexI2cConfigL.Value = CType(0, Long)
        '
        'Label220
        '
        Me.Label220.Location = New System.Drawing.Point(204, 95)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(100, 23)
        Me.Label220.TabIndex = 26
        Me.Label220.Text = " (1 Hex)"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(8, 95)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(100, 32)
        Me.Label221.TabIndex = 25
        Me.Label221.Text = "CommConfig0"
        '
        'hexLedSpecialEnH
        '
        Me.hexLedSpecialEnH.Location = New System.Drawing.Point(116, 65)
        Me.hexLedSpecialEnH.Name = "hexLedSpecialEnH"
        Me.hexLedSpecialEnH.Size = New System.Drawing.Size(72, 24)
        Me.hexLedSpecialEnH.TabIndex = 24
        Me.hexLedSpecialEnH.Value = CType(0, Long)
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(204, 65)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(100, 23)
        Me.Label214.TabIndex = 23
        Me.Label214.Text = " (1 Hex)"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(8, 65)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(100, 32)
        Me.Label216.TabIndex = 22
        Me.Label216.Text = "LedSpecialEn1"
        '
        'hexLedSpecialEnL
        '
        Me.hexLedSpecialEnL.Location = New System.Drawing.Point(116, 32)
        Me.hexLedSpecialEnL.Name = "hexLedSpecialEnL"
        Me.hexLedSpecialEnL.Size = New System.Drawing.Size(72, 24)
        Me.hexLedSpecialEnL.TabIndex = 17
        Me.hexLedSpecialEnL.Value = CType(0, Long)
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(204, 33)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(100, 23)
        Me.Label218.TabIndex = 14
        Me.Label218.Text = " (1 Hex)"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(10, 33)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(111, 32)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "LedSpecialEn0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkRfnPowerOn)
        Me.GroupBox2.Controls.Add(Me.chkLfnPowerOn)
        Me.GroupBox2.Controls.Add(Me.cboRFnMode)
        Me.GroupBox2.Controls.Add(Me.cboLFnMode)
        Me.GroupBox2.Controls.Add(Me.Label213)
        Me.GroupBox2.Controls.Add(Me.Label217)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(368, 247)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LFn and RFn"
        '
        'chkRfnPowerOn
        '
        Me.chkRfnPowerOn.AutoSize = True
        Me.chkRfnPowerOn.Location = New System.Drawing.Point(175, 32)
        Me.chkRfnPowerOn.Name = "chkRfnPowerOn"
        Me.chkRfnPowerOn.Size = New System.Drawing.Size(145, 17)
        Me.chkRfnPowerOn.TabIndex = 89
        Me.chkRfnPowerOn.Text = "RFn On When Power On"
        Me.chkRfnPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkRfnPowerOn.UseVisualStyleBackColor = True
        '
        'chkLfnPowerOn
        '
        Me.chkLfnPowerOn.AutoSize = True
        Me.chkLfnPowerOn.Location = New System.Drawing.Point(13, 32)
        Me.chkLfnPowerOn.Name = "chkLfnPowerOn"
        Me.chkLfnPowerOn.Size = New System.Drawing.Size(143, 17)
        Me.chkLfnPowerOn.TabIndex = 88
        Me.chkLfnPowerOn.Text = "LFn On When Power On"
        Me.chkLfnPowerOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkLfnPowerOn.UseVisualStyleBackColor = True
        '
        'cboRFnMode
        '
        Me.cboRFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRFnMode.FormattingEnabled = True
        Me.cboRFnMode.Items.AddRange(New Object() {"Level", "Toggle"})
        Me.cboRFnMode.Location = New System.Drawing.Point(88, 114)
        Me.cboRFnMode.Name = "cboRFnMode"
        Me.cboRFnMode.Size = New System.Drawing.Size(121, 21)
        Me.cboRFnMode.TabIndex = 25
        '
        'cboLFnMode
        '
        Me.cboLFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLFnMode.FormattingEnabled = True
        Me.cboLFnMode.Items.AddRange(New Object() {"Level", "Toggle", "Sticky"})
        Me.cboLFnMode.Location = New System.Drawing.Point(88, 78)
        Me.cboLFnMode.Name = "cboLFnMode"
        Me.cboLFnMode.Size = New System.Drawing.Size(121, 21)
        Me.cboLFnMode.TabIndex = 8
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(10, 117)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(100, 32)
        Me.Label213.TabIndex = 22
        Me.Label213.Text = "RFn Mode"
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(10, 82)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(100, 32)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "LFn Mode"
        '
        'tpgMatrix0
        '
        Me.tpgMatrix0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix3)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix2)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix1)
        Me.tpgMatrix0.Controls.Add(Me.btnClearMatrix0)
        Me.tpgMatrix0.Controls.Add(Me.Label117)
        Me.tpgMatrix0.Controls.Add(Me.Label116)
        Me.tpgMatrix0.Controls.Add(Me.Label115)
        Me.tpgMatrix0.Controls.Add(Me.Label114)
        Me.tpgMatrix0.Controls.Add(Me.Label113)
        Me.tpgMatrix0.Controls.Add(Me.Label112)
        Me.tpgMatrix0.Controls.Add(Me.Label111)
        Me.tpgMatrix0.Controls.Add(Me.Label110)
        Me.tpgMatrix0.Controls.Add(Me.Label109)
        Me.tpgMatrix0.Controls.Add(Me.Label108)
        Me.tpgMatrix0.Controls.Add(Me.Label107)
        Me.tpgMatrix0.Controls.Add(Me.Label106)
        Me.tpgMatrix0.Controls.Add(Me.Label105)
        Me.tpgMatrix0.Controls.Add(Me.Label104)
        Me.tpgMatrix0.Controls.Add(Me.Label103)
        Me.tpgMatrix0.Controls.Add(Me.Label102)
        Me.tpgMatrix0.Controls.Add(Me.Label101)
        Me.tpgMatrix0.Controls.Add(Me.Label100)
        Me.tpgMatrix0.Controls.Add(Me.Label86)
        Me.tpgMatrix0.Controls.Add(Me.Label87)
        Me.tpgMatrix0.Controls.Add(Me.Label94)
        Me.tpgMatrix0.Controls.Add(Me.Label95)
        Me.tpgMatrix0.Controls.Add(Me.Label96)
        Me.tpgMatrix0.Controls.Add(Me.Label97)
        Me.tpgMatrix0.Controls.Add(Me.Label98)
        Me.tpgMatrix0.Controls.Add(Me.Label99)
        Me.tpgMatrix0.Controls.Add(Me.Label245)
        Me.tpgMatrix0.Controls.Add(Me.Label244)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key145)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key146)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key147)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key148)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key149)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key150)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key151)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key152)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key153)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key154)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key155)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key156)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key157)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key158)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key159)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key160)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key33)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key34)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key35)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key36)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key37)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key38)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key39)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key40)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key137)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key138)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key139)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key140)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key141)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key142)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key143)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key144)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key129)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key130)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key131)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key132)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key133)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key134)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key135)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key136)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key121)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key122)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key123)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key124)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key125)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key126)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key127)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key128)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key113)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key114)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key115)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key116)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key117)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key118)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key119)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key120)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key105)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key106)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key107)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key108)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key109)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key110)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key111)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key112)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key97)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key98)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key99)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key100)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key101)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key102)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key103)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key104)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key89)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key90)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key91)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key92)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key93)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key94)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key95)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key96)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key81)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key82)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key83)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key84)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key85)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key86)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key87)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key88)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key73)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key74)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key75)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key76)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key77)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key78)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key79)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key80)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key65)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key66)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key67)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key68)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key69)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key70)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key71)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key72)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key57)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key58)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key59)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key60)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key61)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key62)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key63)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key64)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key49)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key50)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key51)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key52)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key53)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key54)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key55)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key56)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key41)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key42)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key43)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key44)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key45)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key46)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key47)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key48)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key25)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key26)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key27)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key28)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key29)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key30)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key31)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key32)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key17)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key18)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key19)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key20)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key21)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key22)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key23)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key24)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key9)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key10)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key11)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key12)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key13)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key14)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key15)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key16)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key8)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key7)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key6)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key5)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key4)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key3)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key2)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key1)
        Me.tpgMatrix0.Location = New System.Drawing.Point(4, 22)
        Me.tpgMatrix0.Name = "tpgMatrix0"
        Me.tpgMatrix0.Size = New System.Drawing.Size(192, 74)
        Me.tpgMatrix0.TabIndex = 1
        Me.tpgMatrix0.Text = "Matrix 0"
        Me.tpgMatrix0.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix3
        '
        Me.btnCopyToMatrix3.Location = New System.Drawing.Point(520, 537)
        Me.btnCopyToMatrix3.Name = "btnCopyToMatrix3"
        Me.btnCopyToMatrix3.Size = New System.Drawing.Size(109, 23)
        Me.btnCopyToMatrix3.TabIndex = 241
        Me.btnCopyToMatrix3.Text = "Copy to Matrix3"
        Me.btnCopyToMatrix3.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix2
        '
        Me.btnCopyToMatrix2.Location = New System.Drawing.Point(405, 537)
        Me.btnCopyToMatrix2.Name = "btnCopyToMatrix2"
        Me.btnCopyToMatrix2.Size = New System.Drawing.Size(109, 23)
        Me.btnCopyToMatrix2.TabIndex = 240
        Me.btnCopyToMatrix2.Text = "Copy to Matrix2"
        Me.btnCopyToMatrix2.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix1
        '
        Me.btnCopyToMatrix1.Location = New System.Drawing.Point(290, 537)
        Me.btnCopyToMatrix1.Name = "btnCopyToMatrix1"
        Me.btnCopyToMatrix1.Size = New System.Drawing.Size(109, 23)
        Me.btnCopyToMatrix1.TabIndex = 239
        Me.btnCopyToMatrix1.Text = "Copy to Matrix1"
        Me.btnCopyToMatrix1.UseVisualStyleBackColor = True
        '
        'btnClearMatrix0
        '
        Me.btnClearMatrix0.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.btnClearMatrix0.Location = New System.Drawing.Point(72, 537)
        Me.btnClearMatrix0.Name = "btnClearMatrix0"
        Me.btnClearMatrix0.Size = New System.Drawing.Size(109, 23)
        Me.btnClearMatrix0.TabIndex = 238
        Me.btnClearMatrix0.Text = "Clear Matrix0"
        Me.btnClearMatrix0.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(8, 440)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(48, 23)
        Me.Label117.TabIndex = 211
        Me.Label117.Text = "C17"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(8, 416)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(48, 23)
        Me.Label116.TabIndex = 202
        Me.Label116.Text = "C16"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(8, 392)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 23)
        Me.Label115.TabIndex = 193
        Me.Label115.Text = "C15"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(8, 368)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(48, 23)
        Me.Label114.TabIndex = 184
        Me.Label114.Text = "C14"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(8, 344)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(48, 23)
        Me.Label113.TabIndex = 175
        Me.Label113.Text = "C13"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(8, 320)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(48, 23)
        Me.Label112.TabIndex = 166
        Me.Label112.Text = "C12"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(8, 296)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(48, 23)
        Me.Label111.TabIndex = 157
        Me.Label111.Text = "C11"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(8, 272)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(48, 23)
        Me.Label110.TabIndex = 148
        Me.Label110.Text = "C10"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(8, 248)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(48, 23)
        Me.Label109.TabIndex = 139
        Me.Label109.Text = "C9"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(8, 224)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(48, 23)
        Me.Label108.TabIndex = 130
        Me.Label108.Text = "C8"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(8, 200)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(48, 23)
        Me.Label107.TabIndex = 121
        Me.Label107.Text = "C7"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(8, 176)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(48, 23)
        Me.Label106.TabIndex = 112
        Me.Label106.Text = "C6"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(8, 152)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(48, 23)
        Me.Label105.TabIndex = 103
        Me.Label105.Text = "C5"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(8, 128)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(48, 23)
        Me.Label104.TabIndex = 94
        Me.Label104.Text = "C4"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(8, 104)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(48, 23)
        Me.Label103.TabIndex = 85
        Me.Label103.Text = "C3"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(8, 80)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(48, 23)
        Me.Label102.TabIndex = 76
        Me.Label102.Text = "C2"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(8, 56)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(48, 23)
        Me.Label101.TabIndex = 67
        Me.Label101.Text = "C1"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(8, 32)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(48, 23)
        Me.Label100.TabIndex = 58
        Me.Label100.Text = "C0"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(856, 8)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(56, 23)
        Me.Label86.TabIndex = 49
        Me.Label86.Text = "R7"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(744, 8)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(56, 23)
        Me.Label87.TabIndex = 48
        Me.Label87.Text = "R6"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(632, 8)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(56, 23)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "R5"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(520, 8)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(56, 23)
        Me.Label95.TabIndex = 46
        Me.Label95.Text = "R4"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(408, 8)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(56, 23)
        Me.Label96.TabIndex = 45
        Me.Label96.Text = "R3"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(296, 8)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(56, 23)
        Me.Label97.TabIndex = 44
        Me.Label97.Text = "R2"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(184, 8)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(56, 23)
        Me.Label98.TabIndex = 43
        Me.Label98.Text = "R1"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(72, 8)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(56, 23)
        Me.Label99.TabIndex = 42
        Me.Label99.Text = "R0"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(8, 464)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(39, 23)
        Me.Label245.TabIndex = 220
        Me.Label245.Text = "C18"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(8, 486)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(55, 24)
        Me.Label244.TabIndex = 229
        Me.Label244.Text = "C19"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix0Key145
        '
        Me.UcfabMatrix0Key145.Location = New System.Drawing.Point(856, 488)
        Me.UcfabMatrix0Key145.Name = "UcfabMatrix0Key145"
        Me.UcfabMatrix0Key145.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key145.TabIndex = 237
        Me.UcfabMatrix0Key145.Tag = "9F"
        '
        'UcfabMatrix0Key146
        '
        Me.UcfabMatrix0Key146.Location = New System.Drawing.Point(744, 488)
        Me.UcfabMatrix0Key146.Name = "UcfabMatrix0Key146"
        Me.UcfabMatrix0Key146.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key146.TabIndex = 236
        Me.UcfabMatrix0Key146.Tag = "9E"
        '
        'UcfabMatrix0Key147
        '
        Me.UcfabMatrix0Key147.Location = New System.Drawing.Point(632, 488)
        Me.UcfabMatrix0Key147.Name = "UcfabMatrix0Key147"
        Me.UcfabMatrix0Key147.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key147.TabIndex = 235
        Me.UcfabMatrix0Key147.Tag = "9D"
        '
        'UcfabMatrix0Key148
        '
        Me.UcfabMatrix0Key148.Location = New System.Drawing.Point(520, 488)
        Me.UcfabMatrix0Key148.Name = "UcfabMatrix0Key148"
        Me.UcfabMatrix0Key148.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key148.TabIndex = 234
        Me.UcfabMatrix0Key148.Tag = "9C"
        '
        'UcfabMatrix0Key149
        '
        Me.UcfabMatrix0Key149.Location = New System.Drawing.Point(408, 488)
        Me.UcfabMatrix0Key149.Name = "UcfabMatrix0Key149"
        Me.UcfabMatrix0Key149.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key149.TabIndex = 233
        Me.UcfabMatrix0Key149.Tag = "9B"
        '
        'UcfabMatrix0Key150
        '
        Me.UcfabMatrix0Key150.Location = New System.Drawing.Point(296, 488)
        Me.UcfabMatrix0Key150.Name = "UcfabMatrix0Key150"
        Me.UcfabMatrix0Key150.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key150.TabIndex = 232
        Me.UcfabMatrix0Key150.Tag = "9A"
        '
        'UcfabMatrix0Key151
        '
        Me.UcfabMatrix0Key151.Location = New System.Drawing.Point(184, 488)
        Me.UcfabMatrix0Key151.Name = "UcfabMatrix0Key151"
        Me.UcfabMatrix0Key151.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key151.TabIndex = 231
        Me.UcfabMatrix0Key151.Tag = "99"
        '
        'UcfabMatrix0Key152
        '
        Me.UcfabMatrix0Key152.Location = New System.Drawing.Point(72, 488)
        Me.UcfabMatrix0Key152.Name = "UcfabMatrix0Key152"
        Me.UcfabMatrix0Key152.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key152.TabIndex = 230
        Me.UcfabMatrix0Key152.Tag = "98"
        '
        'UcfabMatrix0Key153
        '
        Me.UcfabMatrix0Key153.Location = New System.Drawing.Point(856, 464)
        Me.UcfabMatrix0Key153.Name = "UcfabMatrix0Key153"
        Me.UcfabMatrix0Key153.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key153.TabIndex = 228
        Me.UcfabMatrix0Key153.Tag = "97"
        '
        'UcfabMatrix0Key154
        '
        Me.UcfabMatrix0Key154.Location = New System.Drawing.Point(744, 464)
        Me.UcfabMatrix0Key154.Name = "UcfabMatrix0Key154"
        Me.UcfabMatrix0Key154.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key154.TabIndex = 227
        Me.UcfabMatrix0Key154.Tag = "96"
        '
        'UcfabMatrix0Key155
        '
        Me.UcfabMatrix0Key155.Location = New System.Drawing.Point(632, 464)
        Me.UcfabMatrix0Key155.Name = "UcfabMatrix0Key155"
        Me.UcfabMatrix0Key155.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key155.TabIndex = 226
        Me.UcfabMatrix0Key155.Tag = "95"
        '
        'UcfabMatrix0Key156
        '
        Me.UcfabMatrix0Key156.Location = New System.Drawing.Point(520, 464)
        Me.UcfabMatrix0Key156.Name = "UcfabMatrix0Key156"
        Me.UcfabMatrix0Key156.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key156.TabIndex = 225
        Me.UcfabMatrix0Key156.Tag = "94"
        '
        'UcfabMatrix0Key157
        '
        Me.UcfabMatrix0Key157.Location = New System.Drawing.Point(408, 464)
        Me.UcfabMatrix0Key157.Name = "UcfabMatrix0Key157"
        Me.UcfabMatrix0Key157.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key157.TabIndex = 224
        Me.UcfabMatrix0Key157.Tag = "93"
        '
        'UcfabMatrix0Key158
        '
        Me.UcfabMatrix0Key158.Location = New System.Drawing.Point(296, 464)
        Me.UcfabMatrix0Key158.Name = "UcfabMatrix0Key158"
        Me.UcfabMatrix0Key158.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key158.TabIndex = 223
        Me.UcfabMatrix0Key158.Tag = "92"
        '
        'UcfabMatrix0Key159
        '
        Me.UcfabMatrix0Key159.Location = New System.Drawing.Point(184, 464)
        Me.UcfabMatrix0Key159.Name = "UcfabMatrix0Key159"
        Me.UcfabMatrix0Key159.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key159.TabIndex = 222
        Me.UcfabMatrix0Key159.Tag = "91"
        '
        'UcfabMatrix0Key160
        '
        Me.UcfabMatrix0Key160.Location = New System.Drawing.Point(72, 464)
        Me.UcfabMatrix0Key160.Name = "UcfabMatrix0Key160"
        Me.UcfabMatrix0Key160.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key160.TabIndex = 221
        Me.UcfabMatrix0Key160.Tag = "90"
        '
        'UcfabMatrix0Key33
        '
        Me.UcfabMatrix0Key33.Location = New System.Drawing.Point(856, 440)
        Me.UcfabMatrix0Key33.Name = "UcfabMatrix0Key33"
        Me.UcfabMatrix0Key33.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key33.TabIndex = 219
        Me.UcfabMatrix0Key33.Tag = "8F"
        '
        'UcfabMatrix0Key34
        '
        Me.UcfabMatrix0Key34.Location = New System.Drawing.Point(744, 440)
        Me.UcfabMatrix0Key34.Name = "UcfabMatrix0Key34"
        Me.UcfabMatrix0Key34.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key34.TabIndex = 218
        Me.UcfabMatrix0Key34.Tag = "8E"
        '
        'UcfabMatrix0Key35
        '
        Me.UcfabMatrix0Key35.Location = New System.Drawing.Point(632, 440)
        Me.UcfabMatrix0Key35.Name = "UcfabMatrix0Key35"
        Me.UcfabMatrix0Key35.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key35.TabIndex = 217
        Me.UcfabMatrix0Key35.Tag = "8D"
        '
        'UcfabMatrix0Key36
        '
        Me.UcfabMatrix0Key36.Location = New System.Drawing.Point(520, 440)
        Me.UcfabMatrix0Key36.Name = "UcfabMatrix0Key36"
        Me.UcfabMatrix0Key36.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key36.TabIndex = 216
        Me.UcfabMatrix0Key36.Tag = "8C"
        '
        'UcfabMatrix0Key37
        '
        Me.UcfabMatrix0Key37.Location = New System.Drawing.Point(408, 440)
        Me.UcfabMatrix0Key37.Name = "UcfabMatrix0Key37"
        Me.UcfabMatrix0Key37.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key37.TabIndex = 215
        Me.UcfabMatrix0Key37.Tag = "8B"
        '
        'UcfabMatrix0Key38
        '
        Me.UcfabMatrix0Key38.Location = New System.Drawing.Point(296, 440)
        Me.UcfabMatrix0Key38.Name = "UcfabMatrix0Key38"
        Me.UcfabMatrix0Key38.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key38.TabIndex = 214
        Me.UcfabMatrix0Key38.Tag = "8A"
        '
        'UcfabMatrix0Key39
        '
        Me.UcfabMatrix0Key39.Location = New System.Drawing.Point(184, 440)
        Me.UcfabMatrix0Key39.Name = "UcfabMatrix0Key39"
        Me.UcfabMatrix0Key39.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key39.TabIndex = 213
        Me.UcfabMatrix0Key39.Tag = "89"
        '
        'UcfabMatrix0Key40
        '
        Me.UcfabMatrix0Key40.Location = New System.Drawing.Point(72, 440)
        Me.UcfabMatrix0Key40.Name = "UcfabMatrix0Key40"
        Me.UcfabMatrix0Key40.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key40.TabIndex = 212
        Me.UcfabMatrix0Key40.Tag = "88"
        '
        'UcfabMatrix0Key137
        '
        Me.UcfabMatrix0Key137.Location = New System.Drawing.Point(856, 416)
        Me.UcfabMatrix0Key137.Name = "UcfabMatrix0Key137"
        Me.UcfabMatrix0Key137.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key137.TabIndex = 210
        Me.UcfabMatrix0Key137.Tag = "87"
        '
        'UcfabMatrix0Key138
        '
        Me.UcfabMatrix0Key138.Location = New System.Drawing.Point(744, 416)
        Me.UcfabMatrix0Key138.Name = "UcfabMatrix0Key138"
        Me.UcfabMatrix0Key138.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key138.TabIndex = 209
        Me.UcfabMatrix0Key138.Tag = "86"
        '
        'UcfabMatrix0Key139
        '
        Me.UcfabMatrix0Key139.Location = New System.Drawing.Point(632, 416)
        Me.UcfabMatrix0Key139.Name = "UcfabMatrix0Key139"
        Me.UcfabMatrix0Key139.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key139.TabIndex = 208
        Me.UcfabMatrix0Key139.Tag = "85"
        '
        'UcfabMatrix0Key140
        '
        Me.UcfabMatrix0Key140.Location = New System.Drawing.Point(520, 416)
        Me.UcfabMatrix0Key140.Name = "UcfabMatrix0Key140"
        Me.UcfabMatrix0Key140.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key140.TabIndex = 207
        Me.UcfabMatrix0Key140.Tag = "84"
        '
        'UcfabMatrix0Key141
        '
        Me.UcfabMatrix0Key141.Location = New System.Drawing.Point(408, 416)
        Me.UcfabMatrix0Key141.Name = "UcfabMatrix0Key141"
        Me.UcfabMatrix0Key141.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key141.TabIndex = 206
        Me.UcfabMatrix0Key141.Tag = "83"
        '
        'UcfabMatrix0Key142
        '
        Me.UcfabMatrix0Key142.Location = New System.Drawing.Point(296, 416)
        Me.UcfabMatrix0Key142.Name = "UcfabMatrix0Key142"
        Me.UcfabMatrix0Key142.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key142.TabIndex = 205
        Me.UcfabMatrix0Key142.Tag = "82"
        '
        'UcfabMatrix0Key143
        '
        Me.UcfabMatrix0Key143.Location = New System.Drawing.Point(184, 416)
        Me.UcfabMatrix0Key143.Name = "UcfabMatrix0Key143"
        Me.UcfabMatrix0Key143.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key143.TabIndex = 204
        Me.UcfabMatrix0Key143.Tag = "81"
        '
        'UcfabMatrix0Key144
        '
        Me.UcfabMatrix0Key144.Location = New System.Drawing.Point(72, 416)
        Me.UcfabMatrix0Key144.Name = "UcfabMatrix0Key144"
        Me.UcfabMatrix0Key144.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key144.TabIndex = 203
        Me.UcfabMatrix0Key144.Tag = "80"
        '
        'UcfabMatrix0Key129
        '
        Me.UcfabMatrix0Key129.Location = New System.Drawing.Point(856, 392)
        Me.UcfabMatrix0Key129.Name = "UcfabMatrix0Key129"
        Me.UcfabMatrix0Key129.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key129.TabIndex = 201
        Me.UcfabMatrix0Key129.Tag = "7F"
        '
        'UcfabMatrix0Key130
        '
        Me.UcfabMatrix0Key130.Location = New System.Drawing.Point(744, 392)
        Me.UcfabMatrix0Key130.Name = "UcfabMatrix0Key130"
        Me.UcfabMatrix0Key130.Size = New System.Drawing.Size(112, 24)
        Me.UcfabMatrix0Key130.TabIndex = 200
        Me.UcfabMatrix0Key130.Tag = "7E"
    End Sub

End Class
