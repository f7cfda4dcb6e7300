<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditMacroFunc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbMacroKey = New System.Windows.Forms.RadioButton
        Me.rbFunctionKey = New System.Windows.Forms.RadioButton
        Me.pnlMacro = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboMacroType = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboKey4 = New System.Windows.Forms.ComboBox
        Me.cboKey3 = New System.Windows.Forms.ComboBox
        Me.cboKey2 = New System.Windows.Forms.ComboBox
        Me.cboKey1 = New System.Windows.Forms.ComboBox
        Me.cboKey0 = New System.Windows.Forms.ComboBox
        Me.pnlFunction = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboFunc2 = New System.Windows.Forms.ComboBox
        Me.cboFunc0 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkBreak2 = New System.Windows.Forms.CheckBox
        Me.chkBreak1 = New System.Windows.Forms.CheckBox
        Me.chkBreak0 = New System.Windows.Forms.CheckBox
        Me.chkMake2 = New System.Windows.Forms.CheckBox
        Me.chkMake0 = New System.Windows.Forms.CheckBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.gbEdit = New System.Windows.Forms.GroupBox
        Me.pnlNumlockShift = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboNumlockShiftOnKey = New System.Windows.Forms.ComboBox
        Me.cboNumlockShiftOffKey = New System.Windows.Forms.ComboBox
        Me.pnlNormal = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkI2cReportDis = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.rbI2cPageC = New System.Windows.Forms.RadioButton
        Me.rbI2cPage1 = New System.Windows.Forms.RadioButton
        Me.rbI2cPage7 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkPS2Set12NotTypematic = New System.Windows.Forms.CheckBox
        Me.chkPS2Set12E0 = New System.Windows.Forms.CheckBox
        Me.chkPS2Set12ShiftNumlock = New System.Windows.Forms.CheckBox
        Me.gpUSB = New System.Windows.Forms.GroupBox
        Me.chkUsbReportDis = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.rbPageC = New System.Windows.Forms.RadioButton
        Me.rbPage1 = New System.Windows.Forms.RadioButton
        Me.rbPage7 = New System.Windows.Forms.RadioButton
        Me.rbNormalKey = New System.Windows.Forms.RadioButton
        Me.rbNumlockShift = New System.Windows.Forms.RadioButton
        Me.cboFunc0Param = New System.Windows.Forms.ComboBox
        Me.cboFunc2Param = New System.Windows.Forms.ComboBox
        Me.hexPS2Set1 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.hexPS2Set3 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.hexPS2Set2 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.hexUSBCodeLow = New FlexKeyMatrixEditor.UCHexTextBox
        Me.hexUSBCodeHigh = New FlexKeyMatrixEditor.UCHexTextBox
        Me.pnlMacro.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        Me.gbEdit.SuspendLayout()
        Me.pnlNumlockShift.SuspendLayout()
        Me.pnlNormal.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gpUSB.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbMacroKey
        '
        Me.rbMacroKey.AutoSize = True
        Me.rbMacroKey.Location = New System.Drawing.Point(32, 31)
        Me.rbMacroKey.Name = "rbMacroKey"
        Me.rbMacroKey.Size = New System.Drawing.Size(76, 17)
        Me.rbMacroKey.TabIndex = 254
        Me.rbMacroKey.TabStop = True
        Me.rbMacroKey.Text = "Macro Key"
        Me.rbMacroKey.UseVisualStyleBackColor = True
        '
        'rbFunctionKey
        '
        Me.rbFunctionKey.AutoSize = True
        Me.rbFunctionKey.Location = New System.Drawing.Point(32, 54)
        Me.rbFunctionKey.Name = "rbFunctionKey"
        Me.rbFunctionKey.Size = New System.Drawing.Size(87, 17)
        Me.rbFunctionKey.TabIndex = 255
        Me.rbFunctionKey.TabStop = True
        Me.rbFunctionKey.Text = "Function Key"
        Me.rbFunctionKey.UseVisualStyleBackColor = True
        '
        'pnlMacro
        '
        Me.pnlMacro.Controls.Add(Me.Label15)
        Me.pnlMacro.Controls.Add(Me.cboMacroType)
        Me.pnlMacro.Controls.Add(Me.Label8)
        Me.pnlMacro.Controls.Add(Me.Label7)
        Me.pnlMacro.Controls.Add(Me.Label6)
        Me.pnlMacro.Controls.Add(Me.Label5)
        Me.pnlMacro.Controls.Add(Me.Label4)
        Me.pnlMacro.Controls.Add(Me.cboKey4)
        Me.pnlMacro.Controls.Add(Me.cboKey3)
        Me.pnlMacro.Controls.Add(Me.cboKey2)
        Me.pnlMacro.Controls.Add(Me.cboKey1)
        Me.pnlMacro.Controls.Add(Me.cboKey0)
        Me.pnlMacro.Location = New System.Drawing.Point(8, 13)
        Me.pnlMacro.Name = "pnlMacro"
        Me.pnlMacro.Size = New System.Drawing.Size(682, 96)
        Me.pnlMacro.TabIndex = 256
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 265
        Me.Label15.Text = "Type"
        '
        'cboMacroType
        '
        Me.cboMacroType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMacroType.FormattingEnabled = True
        Me.cboMacroType.Items.AddRange(New Object() {"Make All Break All", "Sequential at Press", "Sequential at Release"})
        Me.cboMacroType.Location = New System.Drawing.Point(5, 35)
        Me.cboMacroType.Name = "cboMacroType"
        Me.cboMacroType.Size = New System.Drawing.Size(121, 21)
        Me.cboMacroType.TabIndex = 264
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(565, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "Key 4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(455, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 262
        Me.Label7.Text = "Key 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(348, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 261
        Me.Label6.Text = "Key 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(238, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 260
        Me.Label5.Text = "Key 1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(129, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 259
        Me.Label4.Text = "Key 0"
        '
        'cboKey4
        '
        Me.cboKey4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey4.Location = New System.Drawing.Point(568, 35)
        Me.cboKey4.Name = "cboKey4"
        Me.cboKey4.Size = New System.Drawing.Size(105, 21)
        Me.cboKey4.TabIndex = 237
        '
        'cboKey3
        '
        Me.cboKey3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey3.Location = New System.Drawing.Point(459, 35)
        Me.cboKey3.Name = "cboKey3"
        Me.cboKey3.Size = New System.Drawing.Size(105, 21)
        Me.cboKey3.TabIndex = 236
        '
        'cboKey2
        '
        Me.cboKey2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey2.Location = New System.Drawing.Point(350, 35)
        Me.cboKey2.Name = "cboKey2"
        Me.cboKey2.Size = New System.Drawing.Size(105, 21)
        Me.cboKey2.TabIndex = 235
        '
        'cboKey1
        '
        Me.cboKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey1.Location = New System.Drawing.Point(241, 35)
        Me.cboKey1.Name = "cboKey1"
        Me.cboKey1.Size = New System.Drawing.Size(105, 21)
        Me.cboKey1.TabIndex = 234
        '
        'cboKey0
        '
        Me.cboKey0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey0.Location = New System.Drawing.Point(132, 35)
        Me.cboKey0.Name = "cboKey0"
        Me.cboKey0.Size = New System.Drawing.Size(105, 21)
        Me.cboKey0.TabIndex = 233
        '
        'pnlFunction
        '
        Me.pnlFunction.Controls.Add(Me.cboFunc2Param)
        Me.pnlFunction.Controls.Add(Me.cboFunc0Param)
        Me.pnlFunction.Controls.Add(Me.Label3)
        Me.pnlFunction.Controls.Add(Me.cboFunc2)
        Me.pnlFunction.Controls.Add(Me.cboFunc0)
        Me.pnlFunction.Controls.Add(Me.Label2)
        Me.pnlFunction.Controls.Add(Me.Label1)
        Me.pnlFunction.Controls.Add(Me.chkBreak2)
        Me.pnlFunction.Controls.Add(Me.chkBreak1)
        Me.pnlFunction.Controls.Add(Me.chkBreak0)
        Me.pnlFunction.Controls.Add(Me.chkMake2)
        Me.pnlFunction.Controls.Add(Me.chkMake0)
        Me.pnlFunction.Location = New System.Drawing.Point(6, 11)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.Size = New System.Drawing.Size(697, 102)
        Me.pnlFunction.TabIndex = 257
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 258
        Me.Label3.Text = "Functions"
        '
        'cboFunc2
        '
        Me.cboFunc2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc2.Location = New System.Drawing.Point(391, 55)
        Me.cboFunc2.Name = "cboFunc2"
        Me.cboFunc2.Size = New System.Drawing.Size(145, 21)
        Me.cboFunc2.TabIndex = 269
        '
        'cboFunc0
        '
        Me.cboFunc0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc0.Location = New System.Drawing.Point(98, 55)
        Me.cboFunc0.Name = "cboFunc0"
        Me.cboFunc0.Size = New System.Drawing.Size(145, 21)
        Me.cboFunc0.TabIndex = 267
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 266
        Me.Label2.Text = "Break Effective"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 258
        Me.Label1.Text = "Make Effective"
        '
        'chkBreak2
        '
        Me.chkBreak2.AutoSize = True
        Me.chkBreak2.Location = New System.Drawing.Point(452, 35)
        Me.chkBreak2.Name = "chkBreak2"
        Me.chkBreak2.Size = New System.Drawing.Size(15, 14)
        Me.chkBreak2.TabIndex = 264
        Me.chkBreak2.UseVisualStyleBackColor = True
        '
        'chkBreak1
        '
        Me.chkBreak1.AutoSize = True
        Me.chkBreak1.Location = New System.Drawing.Point(559, 57)
        Me.chkBreak1.Name = "chkBreak1"
        Me.chkBreak1.Size = New System.Drawing.Size(15, 14)
        Me.chkBreak1.TabIndex = 263
        Me.chkBreak1.UseVisualStyleBackColor = True
        Me.chkBreak1.Visible = False
        '
        'chkBreak0
        '
        Me.chkBreak0.AutoSize = True
        Me.chkBreak0.Location = New System.Drawing.Point(167, 35)
        Me.chkBreak0.Name = "chkBreak0"
        Me.chkBreak0.Size = New System.Drawing.Size(15, 14)
        Me.chkBreak0.TabIndex = 262
        Me.chkBreak0.UseVisualStyleBackColor = True
        '
        'chkMake2
        '
        Me.chkMake2.AutoSize = True
        Me.chkMake2.Location = New System.Drawing.Point(452, 12)
        Me.chkMake2.Name = "chkMake2"
        Me.chkMake2.Size = New System.Drawing.Size(15, 14)
        Me.chkMake2.TabIndex = 260
        Me.chkMake2.UseVisualStyleBackColor = True
        '
        'chkMake0
        '
        Me.chkMake0.AutoSize = True
        Me.chkMake0.Location = New System.Drawing.Point(167, 12)
        Me.chkMake0.Name = "chkMake0"
        Me.chkMake0.Size = New System.Drawing.Size(15, 14)
        Me.chkMake0.TabIndex = 258
        Me.chkMake0.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(863, 41)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 258
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(863, 76)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 259
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'gbEdit
        '
        Me.gbEdit.Controls.Add(Me.pnlFunction)
        Me.gbEdit.Controls.Add(Me.pnlMacro)
        Me.gbEdit.Controls.Add(Me.pnlNumlockShift)
        Me.gbEdit.Controls.Add(Me.pnlNormal)
        Me.gbEdit.Location = New System.Drawing.Point(147, 12)
        Me.gbEdit.Name = "gbEdit"
        Me.gbEdit.Size = New System.Drawing.Size(710, 141)
        Me.gbEdit.TabIndex = 260
        Me.gbEdit.TabStop = False
        '
        'pnlNumlockShift
        '
        Me.pnlNumlockShift.Controls.Add(Me.Label16)
        Me.pnlNumlockShift.Controls.Add(Me.Label9)
        Me.pnlNumlockShift.Controls.Add(Me.cboNumlockShiftOnKey)
        Me.pnlNumlockShift.Controls.Add(Me.cboNumlockShiftOffKey)
        Me.pnlNumlockShift.Location = New System.Drawing.Point(11, 19)
        Me.pnlNumlockShift.Name = "pnlNumlockShift"
        Me.pnlNumlockShift.Size = New System.Drawing.Size(425, 103)
        Me.pnlNumlockShift.TabIndex = 259
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(259, 31)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 13)
        Me.Label16.TabIndex = 269
        Me.Label16.Text = "When Numlock On"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(57, 33)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 13)
        Me.Label9.TabIndex = 258
        Me.Label9.Text = "When Numlock Off"
        '
        'cboNumlockShiftOnKey
        '
        Me.cboNumlockShiftOnKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumlockShiftOnKey.Location = New System.Drawing.Point(246, 51)
        Me.cboNumlockShiftOnKey.Name = "cboNumlockShiftOnKey"
        Me.cboNumlockShiftOnKey.Size = New System.Drawing.Size(145, 21)
        Me.cboNumlockShiftOnKey.TabIndex = 268
        '
        'cboNumlockShiftOffKey
        '
        Me.cboNumlockShiftOffKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNumlockShiftOffKey.Location = New System.Drawing.Point(56, 51)
        Me.cboNumlockShiftOffKey.Name = "cboNumlockShiftOffKey"
        Me.cboNumlockShiftOffKey.Size = New System.Drawing.Size(145, 21)
        Me.cboNumlockShiftOffKey.TabIndex = 267
        '
        'pnlNormal
        '
        Me.pnlNormal.Controls.Add(Me.GroupBox3)
        Me.pnlNormal.Controls.Add(Me.GroupBox2)
        Me.pnlNormal.Controls.Add(Me.gpUSB)
        Me.pnlNormal.Location = New System.Drawing.Point(47, 19)
        Me.pnlNormal.Name = "pnlNormal"
        Me.pnlNormal.Size = New System.Drawing.Size(634, 116)
        Me.pnlNormal.TabIndex = 258
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkI2cReportDis)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.hexPS2Set1)
        Me.GroupBox3.Controls.Add(Me.rbI2cPageC)
        Me.GroupBox3.Controls.Add(Me.rbI2cPage1)
        Me.GroupBox3.Controls.Add(Me.rbI2cPage7)
        Me.GroupBox3.Controls.Add(Me.hexPS2Set3)
        Me.GroupBox3.Location = New System.Drawing.Point(188, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(195, 103)
        Me.GroupBox3.TabIndex = 269
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "I2C Scan Code"
        '
        'chkI2cReportDis
        '
        Me.chkI2cReportDis.AutoSize = True
        Me.chkI2cReportDis.Location = New System.Drawing.Point(7, 20)
        Me.chkI2cReportDis.Name = "chkI2cReportDis"
        Me.chkI2cReportDis.Size = New System.Drawing.Size(96, 17)
        Me.chkI2cReportDis.TabIndex = 274
        Me.chkI2cReportDis.Text = "Report Disable"
        Me.chkI2cReportDis.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(94, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 13)
        Me.Label13.TabIndex = 273
        Me.Label13.Text = "Low"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(92, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 13)
        Me.Label14.TabIndex = 272
        Me.Label14.Text = "High"
        '
        'rbI2cPageC
        '
        Me.rbI2cPageC.AutoSize = True
        Me.rbI2cPageC.Location = New System.Drawing.Point(7, 82)
        Me.rbI2cPageC.Name = "rbI2cPageC"
        Me.rbI2cPageC.Size = New System.Drawing.Size(60, 17)
        Me.rbI2cPageC.TabIndex = 271
        Me.rbI2cPageC.TabStop = True
        Me.rbI2cPageC.Text = "Page C"
        Me.rbI2cPageC.UseVisualStyleBackColor = True
        '
        'rbI2cPage1
        '
        Me.rbI2cPage1.AutoSize = True
        Me.rbI2cPage1.Location = New System.Drawing.Point(7, 62)
        Me.rbI2cPage1.Name = "rbI2cPage1"
        Me.rbI2cPage1.Size = New System.Drawing.Size(59, 17)
        Me.rbI2cPage1.TabIndex = 270
        Me.rbI2cPage1.TabStop = True
        Me.rbI2cPage1.Text = "Page 1"
        Me.rbI2cPage1.UseVisualStyleBackColor = True
        '
        'rbI2cPage7
        '
        Me.rbI2cPage7.AutoSize = True
        Me.rbI2cPage7.Location = New System.Drawing.Point(7, 41)
        Me.rbI2cPage7.Name = "rbI2cPage7"
        Me.rbI2cPage7.Size = New System.Drawing.Size(59, 17)
        Me.rbI2cPage7.TabIndex = 269
        Me.rbI2cPage7.TabStop = True
        Me.rbI2cPage7.Text = "Page 7"
        Me.rbI2cPage7.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12NotTypematic)
        Me.GroupBox2.Controls.Add(Me.hexPS2Set2)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12E0)
        Me.GroupBox2.Controls.Add(Me.chkPS2Set12ShiftNumlock)
        Me.GroupBox2.Location = New System.Drawing.Point(389, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(192, 84)
        Me.GroupBox2.TabIndex = 268
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PS/2 Set2 Code"
        Me.GroupBox2.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(107, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 267
        Me.Label10.Text = "Code"
        '
        'chkPS2Set12NotTypematic
        '
        Me.chkPS2Set12NotTypematic.AutoSize = True
        Me.chkPS2Set12NotTypematic.Location = New System.Drawing.Point(6, 39)
        Me.chkPS2Set12NotTypematic.Name = "chkPS2Set12NotTypematic"
        Me.chkPS2Set12NotTypematic.Size = New System.Drawing.Size(95, 17)
        Me.chkPS2Set12NotTypematic.TabIndex = 260
        Me.chkPS2Set12NotTypematic.Text = "Not Typematic"
        Me.chkPS2Set12NotTypematic.UseVisualStyleBackColor = True
        Me.chkPS2Set12NotTypematic.Visible = False
        '
        'chkPS2Set12E0
        '
        Me.chkPS2Set12E0.AutoSize = True
        Me.chkPS2Set12E0.Location = New System.Drawing.Point(6, 19)
        Me.chkPS2Set12E0.Name = "chkPS2Set12E0"
        Me.chkPS2Set12E0.Size = New System.Drawing.Size(39, 17)
        Me.chkPS2Set12E0.TabIndex = 259
        Me.chkPS2Set12E0.Text = "E0"
        Me.chkPS2Set12E0.UseVisualStyleBackColor = True
        '
        'chkPS2Set12ShiftNumlock
        '
        Me.chkPS2Set12ShiftNumlock.AutoSize = True
        Me.chkPS2Set12ShiftNumlock.Location = New System.Drawing.Point(6, 58)
        Me.chkPS2Set12ShiftNumlock.Name = "chkPS2Set12ShiftNumlock"
        Me.chkPS2Set12ShiftNumlock.Size = New System.Drawing.Size(89, 17)
        Me.chkPS2Set12ShiftNumlock.TabIndex = 261
        Me.chkPS2Set12ShiftNumlock.Text = "ShiftNumlock"
        Me.chkPS2Set12ShiftNumlock.UseVisualStyleBackColor = True
        Me.chkPS2Set12ShiftNumlock.Visible = False
        '
        'gpUSB
        '
        Me.gpUSB.Controls.Add(Me.chkUsbReportDis)
        Me.gpUSB.Controls.Add(Me.Label12)
        Me.gpUSB.Controls.Add(Me.Label11)
        Me.gpUSB.Controls.Add(Me.rbPageC)
        Me.gpUSB.Controls.Add(Me.rbPage1)
        Me.gpUSB.Controls.Add(Me.rbPage7)
        Me.gpUSB.Controls.Add(Me.hexUSBCodeLow)
        Me.gpUSB.Controls.Add(Me.hexUSBCodeHigh)
        Me.gpUSB.Location = New System.Drawing.Point(14, 10)
        Me.gpUSB.Name = "gpUSB"
        Me.gpUSB.Size = New System.Drawing.Size(158, 103)
        Me.gpUSB.TabIndex = 267
        Me.gpUSB.TabStop = False
        Me.gpUSB.Text = "USB Code"
        '
        'chkUsbReportDis
        '
        Me.chkUsbReportDis.AutoSize = True
        Me.chkUsbReportDis.Location = New System.Drawing.Point(6, 18)
        Me.chkUsbReportDis.Name = "chkUsbReportDis"
        Me.chkUsbReportDis.Size = New System.Drawing.Size(96, 17)
        Me.chkUsbReportDis.TabIndex = 269
        Me.chkUsbReportDis.Text = "Report Disable"
        Me.chkUsbReportDis.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(90, 81)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 268
        Me.Label12.Text = "Low"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(90, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 267
        Me.Label11.Text = "High"
        '
        'rbPageC
        '
        Me.rbPageC.AutoSize = True
        Me.rbPageC.Location = New System.Drawing.Point(6, 80)
        Me.rbPageC.Name = "rbPageC"
        Me.rbPageC.Size = New System.Drawing.Size(60, 17)
        Me.rbPageC.TabIndex = 266
        Me.rbPageC.TabStop = True
        Me.rbPageC.Text = "Page C"
        Me.rbPageC.UseVisualStyleBackColor = True
        '
        'rbPage1
        '
        Me.rbPage1.AutoSize = True
        Me.rbPage1.Location = New System.Drawing.Point(6, 60)
        Me.rbPage1.Name = "rbPage1"
        Me.rbPage1.Size = New System.Drawing.Size(59, 17)
        Me.rbPage1.TabIndex = 265
        Me.rbPage1.TabStop = True
        Me.rbPage1.Text = "Page 1"
        Me.rbPage1.UseVisualStyleBackColor = True
        '
        'rbPage7
        '
        Me.rbPage7.AutoSize = True
        Me.rbPage7.Location = New System.Drawing.Point(6, 40)
        Me.rbPage7.Name = "rbPage7"
        Me.rbPage7.Size = New System.Drawing.Size(59, 17)
        Me.rbPage7.TabIndex = 264
        Me.rbPage7.TabStop = True
        Me.rbPage7.Text = "Page 7"
        Me.rbPage7.UseVisualStyleBackColor = True
        '
        'rbNormalKey
        '
        Me.rbNormalKey.AutoSize = True
        Me.rbNormalKey.Location = New System.Drawing.Point(32, 101)
        Me.rbNormalKey.Name = "rbNormalKey"
        Me.rbNormalKey.Size = New System.Drawing.Size(79, 17)
        Me.rbNormalKey.TabIndex = 261
        Me.rbNormalKey.TabStop = True
        Me.rbNormalKey.Text = "Normal Key"
        Me.rbNormalKey.UseVisualStyleBackColor = True
        '
        'rbNumlockShift
        '
        Me.rbNumlockShift.AutoSize = True
        Me.rbNumlockShift.Location = New System.Drawing.Point(32, 77)
        Me.rbNumlockShift.Name = "rbNumlockShift"
        Me.rbNumlockShift.Size = New System.Drawing.Size(109, 17)
        Me.rbNumlockShift.TabIndex = 262
        Me.rbNumlockShift.TabStop = True
        Me.rbNumlockShift.Text = "NumlockShift Key"
        Me.rbNumlockShift.UseVisualStyleBackColor = True
        '
        'cboFunc0Param
        '
        Me.cboFunc0Param.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc0Param.Location = New System.Drawing.Point(244, 55)
        Me.cboFunc0Param.Name = "cboFunc0Param"
        Me.cboFunc0Param.Size = New System.Drawing.Size(145, 21)
        Me.cboFunc0Param.TabIndex = 271
        '
        'cboFunc2Param
        '
        Me.cboFunc2Param.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunc2Param.Location = New System.Drawing.Point(539, 55)
        Me.cboFunc2Param.Name = "cboFunc2Param"
        Me.cboFunc2Param.Size = New System.Drawing.Size(145, 21)
        Me.cboFunc2Param.TabIndex = 272
        '
        'hexPS2Set1
        '
        Me.hexPS2Set1.Location = New System.Drawing.Point(143, 41)
        Me.hexPS2Set1.Name = "hexPS2Set1"
        Me.hexPS2Set1.Size = New System.Drawing.Size(24, 24)
        Me.hexPS2Set1.TabIndex = 264
        Me.hexPS2Set1.Value = 0L
        '
        'hexPS2Set3
        '
        Me.hexPS2Set3.Location = New System.Drawing.Point(143, 78)
        Me.hexPS2Set3.Name = "hexPS2Set3"
        Me.hexPS2Set3.Size = New System.Drawing.Size(24, 24)
        Me.hexPS2Set3.TabIndex = 266
        Me.hexPS2Set3.Value = 0L
        '
        'hexPS2Set2
        '
        Me.hexPS2Set2.Location = New System.Drawing.Point(140, 16)
        Me.hexPS2Set2.Name = "hexPS2Set2"
        Me.hexPS2Set2.Size = New System.Drawing.Size(24, 24)
        Me.hexPS2Set2.TabIndex = 265
        Me.hexPS2Set2.Value = 0L
        '
        'hexUSBCodeLow
        '
        Me.hexUSBCodeLow.Location = New System.Drawing.Point(127, 76)
        Me.hexUSBCodeLow.Name = "hexUSBCodeLow"
        Me.hexUSBCodeLow.Size = New System.Drawing.Size(24, 24)
        Me.hexUSBCodeLow.TabIndex = 263
        Me.hexUSBCodeLow.Value = 0L
        '
        'hexUSBCodeHigh
        '
        Me.hexUSBCodeHigh.Location = New System.Drawing.Point(127, 40)
        Me.hexUSBCodeHigh.Name = "hexUSBCodeHigh"
        Me.hexUSBCodeHigh.Size = New System.Drawing.Size(24, 24)
        Me.hexUSBCodeHigh.TabIndex = 262
        Me.hexUSBCodeHigh.Value = 0L
        '
        'FrmEditMacroFunc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 168)
        Me.Controls.Add(Me.rbNumlockShift)
        Me.Controls.Add(Me.gbEdit)
        Me.Controls.Add(Me.rbNormalKey)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.rbFunctionKey)
        Me.Controls.Add(Me.rbMacroKey)
        Me.Name = "FrmEditMacroFunc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit a Macro or Function Key"
        Me.pnlMacro.ResumeLayout(False)
        Me.pnlMacro.PerformLayout()
        Me.pnlFunction.ResumeLayout(False)
        Me.pnlFunction.PerformLayout()
        Me.gbEdit.ResumeLayout(False)
        Me.pnlNumlockShift.ResumeLayout(False)
        Me.pnlNumlockShift.PerformLayout()
        Me.pnlNormal.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gpUSB.ResumeLayout(False)
        Me.gpUSB.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rbMacroKey As System.Windows.Forms.RadioButton
    Friend WithEvents rbFunctionKey As System.Windows.Forms.RadioButton
    Friend WithEvents pnlMacro As System.Windows.Forms.Panel
    Friend WithEvents pnlFunction As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkBreak2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBreak1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBreak0 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMake0 As System.Windows.Forms.CheckBox
    Friend WithEvents cboKey4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc0 As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents gbEdit As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbNormalKey As System.Windows.Forms.RadioButton
    Friend WithEvents pnlNormal As System.Windows.Forms.Panel
    Friend WithEvents chkPS2Set12ShiftNumlock As System.Windows.Forms.CheckBox
    Friend WithEvents chkPS2Set12NotTypematic As System.Windows.Forms.CheckBox
    Friend WithEvents chkPS2Set12E0 As System.Windows.Forms.CheckBox
    Friend WithEvents gpUSB As System.Windows.Forms.GroupBox
    Friend WithEvents rbPageC As System.Windows.Forms.RadioButton
    Friend WithEvents rbPage1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbPage7 As System.Windows.Forms.RadioButton
    Friend WithEvents hexUSBCodeLow As UCHexTextBox
    Friend WithEvents hexUSBCodeHigh As UCHexTextBox
    Friend WithEvents hexPS2Set3 As UCHexTextBox
    Friend WithEvents hexPS2Set2 As UCHexTextBox
    Friend WithEvents hexPS2Set1 As UCHexTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboMacroType As System.Windows.Forms.ComboBox
    Friend WithEvents rbNumlockShift As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents rbI2cPageC As System.Windows.Forms.RadioButton
    Friend WithEvents rbI2cPage1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbI2cPage7 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlNumlockShift As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboNumlockShiftOnKey As System.Windows.Forms.ComboBox
    Friend WithEvents cboNumlockShiftOffKey As System.Windows.Forms.ComboBox
    Friend WithEvents chkI2cReportDis As System.Windows.Forms.CheckBox
    Friend WithEvents chkUsbReportDis As System.Windows.Forms.CheckBox
    Friend WithEvents cboFunc2Param As System.Windows.Forms.ComboBox
    Friend WithEvents cboFunc0Param As System.Windows.Forms.ComboBox
End Class
