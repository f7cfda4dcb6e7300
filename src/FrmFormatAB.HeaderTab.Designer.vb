Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.UcfabMacroKey82 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey83 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey84 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey85 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey86 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey87 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey88 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey89 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey90 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.tpgMacroKeys4 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey91 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey92 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey93 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey94 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey95 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey96 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey97 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey98 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey99 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey100 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey101 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey102 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey103 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey104 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey105 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey106 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey107 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey108 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey109 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey110 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey111 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey112 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey113 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey114 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.tpgMacroKeys5 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey118 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey119 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey120 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey121 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey122 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey123 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey124 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey125 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey126 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey127 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey128 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey129 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey130 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey131 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey132 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey133 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey134 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey135 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey136 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey137 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey138 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuNew = New System.Windows.Forms.MenuItem()
        Me.mnuOpen = New System.Windows.Forms.MenuItem()
        Me.mnuSave = New System.Windows.Forms.MenuItem()
        Me.mnuSaveAs = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuImport = New System.Windows.Forms.MenuItem()
        Me.mnuExitSeparator = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.ImportFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.UcHexTextBox31 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.UcHexTextBox32 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.UcHexTextBox33 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.UcHexTextBox34 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.tabFAB.SuspendLayout()
        Me.tpgHeader.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpgSFunc.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tpgMatrix0.SuspendLayout()
        Me.tpgMatrix1.SuspendLayout()
        Me.tpgMatrix2.SuspendLayout()
        Me.tpgMatrix3.SuspendLayout()
        Me.tpgMacroKeys0.SuspendLayout()
        Me.tpgMacroKeys1.SuspendLayout()
        Me.tpgMacroKeys2.SuspendLayout()
        Me.tpgMacroKeys3.SuspendLayout()
        Me.tpgMacroKeys4.SuspendLayout()
        Me.tpgMacroKeys5.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabFAB
        '
        Me.tabFAB.Controls.Add(Me.tpgHeader)
        Me.tabFAB.Controls.Add(Me.tpgSFunc)
        Me.tabFAB.Controls.Add(Me.tpgMatrix0)
        Me.tabFAB.Controls.Add(Me.tpgMatrix1)
        Me.tabFAB.Controls.Add(Me.tpgMatrix2)
        Me.tabFAB.Controls.Add(Me.tpgMatrix3)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys0)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys1)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys2)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys3)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys4)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys5)
        Me.tabFAB.Location = New System.Drawing.Point(1, 1)
        Me.tabFAB.Multiline = True
        Me.tabFAB.Name = "tabFAB"
        Me.tabFAB.SelectedIndex = 0
        Me.tabFAB.Size = New System.Drawing.Size(1066, 665)
        Me.tabFAB.TabIndex = 0
        '
        'tpgHeader
        '
        Me.tpgHeader.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgHeader.Controls.Add(Me.GroupBox8)
        Me.tpgHeader.Controls.Add(Me.PictureBox1)
        Me.tpgHeader.Controls.Add(Me.GroupBox4)
        Me.tpgHeader.Controls.Add(Me.GroupBox1)
        Me.tpgHeader.Location = New System.Drawing.Point(4, 22)
        Me.tpgHeader.Name = "tpgHeader"
        Me.tpgHeader.Size = New System.Drawing.Size(1058, 639)
        Me.tpgHeader.TabIndex = 0
        Me.tpgHeader.Text = "Header Registers"
        Me.tpgHeader.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.hexCol19GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol18GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol17GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol16GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.hexCol15GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol14GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol13GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol12GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol11GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol10GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol09GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol08GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol07GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol06GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol05GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol04GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol03GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol02GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol01GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.hexCol00GhostDisabled)
        Me.GroupBox8.Controls.Add(Me.Label64)
        Me.GroupBox8.Controls.Add(Me.Label65)
        Me.GroupBox8.Controls.Add(Me.Label66)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.Controls.Add(Me.Label60)
        Me.GroupBox8.Controls.Add(Me.Label61)
        Me.GroupBox8.Controls.Add(Me.Label62)
        Me.GroupBox8.Controls.Add(Me.Label63)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Controls.Add(Me.Label59)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label53)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Location = New System.Drawing.Point(416, 243)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(365, 209)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Ghost Key Disable Flags"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 176)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(187, 13)
        Me.Label47.TabIndex = 86
        Me.Label47.Text = "Notes: Each byte represents R0 to R7"
        '
        'hexCol19GhostDisabled
        '
        Me.hexCol19GhostDisabled.Location = New System.Drawing.Point(306, 149)
        Me.hexCol19GhostDisabled.Name = "hexCol19GhostDisabled"
        Me.hexCol19GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol19GhostDisabled.TabIndex = 61
        Me.hexCol19GhostDisabled.Value = CType(0, Long)
        Me.hexCol19GhostDisabled.Visible = False
        '
        'hexCol18GhostDisabled
        '
        Me.hexCol18GhostDisabled.Location = New System.Drawing.Point(306, 123)
        Me.hexCol18GhostDisabled.Name = "hexCol18GhostDisabled"
        Me.hexCol18GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol18GhostDisabled.TabIndex = 60
        Me.hexCol18GhostDisabled.Value = CType(0, Long)
        Me.hexCol18GhostDisabled.Visible = False
        '
        'hexCol17GhostDisabled
        '
        Me.hexCol17GhostDisabled.Location = New System.Drawing.Point(306, 99)
        Me.hexCol17GhostDisabled.Name = "hexCol17GhostDisabled"
        Me.hexCol17GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol17GhostDisabled.TabIndex = 59
        Me.hexCol17GhostDisabled.Value = CType(0, Long)
        '
        'hexCol16GhostDisabled
        '
        Me.hexCol16GhostDisabled.Location = New System.Drawing.Point(306, 74)
        Me.hexCol16GhostDisabled.Name = "hexCol16GhostDisabled"
        Me.hexCol16GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol16GhostDisabled.TabIndex = 58
        Me.hexCol16GhostDisabled.Value = CType(0, Long)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(5, 48)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(252, 22)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "Individual Ghost Key Disabled Flags"
        '
        'hexCol15GhostDisabled
        '
        Me.hexCol15GhostDisabled.Location = New System.Drawing.Point(237, 149)
        Me.hexCol15GhostDisabled.Name = "hexCol15GhostDisabled"
        Me.hexCol15GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol15GhostDisabled.TabIndex = 54
        Me.hexCol15GhostDisabled.Value = CType(0, Long)
        '
        'hexCol14GhostDisabled
        '
        Me.hexCol14GhostDisabled.Location = New System.Drawing.Point(237, 123)
        Me.hexCol14GhostDisabled.Name = "hexCol14GhostDisabled"
        Me.hexCol14GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol14GhostDisabled.TabIndex = 53
        Me.hexCol14GhostDisabled.Value = CType(0, Long)
        '
        'hexCol13GhostDisabled
        '
        Me.hexCol13GhostDisabled.Location = New System.Drawing.Point(237, 99)
        Me.hexCol13GhostDisabled.Name = "hexCol13GhostDisabled"
        Me.hexCol13GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol13GhostDisabled.TabIndex = 52
        Me.hexCol13GhostDisabled.Value = CType(0, Long)
        '
        'hexCol12GhostDisabled
        '
        Me.hexCol12GhostDisabled.Location = New System.Drawing.Point(237, 74)
        Me.hexCol12GhostDisabled.Name = "hexCol12GhostDisabled"
        Me.hexCol12GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol12GhostDisabled.TabIndex = 51
        Me.hexCol12GhostDisabled.Value = CType(0, Long)
        '
        'hexCol11GhostDisabled
        '
        Me.hexCol11GhostDisabled.Location = New System.Drawing.Point(167, 149)
        Me.hexCol11GhostDisabled.Name = "hexCol11GhostDisabled"
        Me.hexCol11GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol11GhostDisabled.TabIndex = 50
        Me.hexCol11GhostDisabled.Value = CType(0, Long)
        '
        'hexCol10GhostDisabled
        '
        Me.hexCol10GhostDisabled.Location = New System.Drawing.Point(167, 123)
        Me.hexCol10GhostDisabled.Name = "hexCol10GhostDisabled"
        Me.hexCol10GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol10GhostDisabled.TabIndex = 49
        Me.hexCol10GhostDisabled.Value = CType(0, Long)
        '
        'hexCol09GhostDisabled
        '
        Me.hexCol09GhostDisabled.Location = New System.Drawing.Point(167, 99)
        Me.hexCol09GhostDisabled.Name = "hexCol09GhostDisabled"
        Me.hexCol09GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol09GhostDisabled.TabIndex = 48
        Me.hexCol09GhostDisabled.Value = CType(0, Long)
        '
        'hexCol08GhostDisabled
        '
        Me.hexCol08GhostDisabled.Location = New System.Drawing.Point(167, 74)
        Me.hexCol08GhostDisabled.Name = "hexCol08GhostDisabled"
        Me.hexCol08GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol08GhostDisabled.TabIndex = 47
        Me.hexCol08GhostDisabled.Value = CType(0, Long)
        '
        'hexCol07GhostDisabled
        '
        Me.hexCol07GhostDisabled.Location = New System.Drawing.Point(98, 149)
        Me.hexCol07GhostDisabled.Name = "hexCol07GhostDisabled"
        Me.hexCol07GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol07GhostDisabled.TabIndex = 44
        Me.hexCol07GhostDisabled.Value = CType(0, Long)
        '
        'hexCol06GhostDisabled
        '
        Me.hexCol06GhostDisabled.Location = New System.Drawing.Point(98, 123)
        Me.hexCol06GhostDisabled.Name = "hexCol06GhostDisabled"
        Me.hexCol06GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol06GhostDisabled.TabIndex = 43
        Me.hexCol06GhostDisabled.Value = CType(0, Long)
        '
        'hexCol05GhostDisabled
        '
        Me.hexCol05GhostDisabled.Location = New System.Drawing.Point(98, 99)
        Me.hexCol05GhostDisabled.Name = "hexCol05GhostDisabled"
        Me.hexCol05GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol05GhostDisabled.TabIndex = 42
        Me.hexCol05GhostDisabled.Value = CType(0, Long)
        '
        'hexCol04GhostDisabled
        '
        Me.hexCol04GhostDisabled.Location = New System.Drawing.Point(98, 74)
        Me.hexCol04GhostDisabled.Name = "hexCol04GhostDisabled"
        Me.hexCol04GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol04GhostDisabled.TabIndex = 41
        Me.hexCol04GhostDisabled.Value = CType(0, Long)
        '
        'hexCol03GhostDisabled
        '
        Me.hexCol03GhostDisabled.Location = New System.Drawing.Point(30, 149)
        Me.hexCol03GhostDisabled.Name = "hexCol03GhostDisabled"
        Me.hexCol03GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol03GhostDisabled.TabIndex = 40
        Me.hexCol03GhostDisabled.Value = CType(0, Long)
        '
        'hexCol02GhostDisabled
        '
        Me.hexCol02GhostDisabled.Location = New System.Drawing.Point(30, 123)
        Me.hexCol02GhostDisabled.Name = "hexCol02GhostDisabled"
        Me.hexCol02GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol02GhostDisabled.TabIndex = 39
        Me.hexCol02GhostDisabled.Value = CType(0, Long)
        '
        'hexCol01GhostDisabled
        '
        Me.hexCol01GhostDisabled.Location = New System.Drawing.Point(30, 99)
        Me.hexCol01GhostDisabled.Name = "hexCol01GhostDisabled"
        Me.hexCol01GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol01GhostDisabled.TabIndex = 38
        Me.hexCol01GhostDisabled.Value = CType(0, Long)
        '
        'hexCol00GhostDisabled
        '
        Me.hexCol00GhostDisabled.Location = New System.Drawing.Point(30, 74)
        Me.hexCol00GhostDisabled.Name = "hexCol00GhostDisabled"
        Me.hexCol00GhostDisabled.Size = New System.Drawing.Size(24, 24)
        Me.hexCol00GhostDisabled.TabIndex = 37
        Me.hexCol00GhostDisabled.Value = CType(0, Long)
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(277, 149)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(27, 23)
        Me.Label64.TabIndex = 85
        Me.Label64.Text = "C19"
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(277, 123)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(27, 23)
        Me.Label65.TabIndex = 84
        Me.Label65.Text = "C18"
        Me.Label65.Visible = False
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(277, 99)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(27, 22)
        Me.Label66.TabIndex = 83
        Me.Label66.Text = "C17"
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(277, 74)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(27, 22)
        Me.Label67.TabIndex = 82
        Me.Label67.Text = "C16"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(207, 149)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(28, 23)
        Me.Label60.TabIndex = 81
        Me.Label60.Text = "C15"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(207, 123)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(28, 23)
        Me.Label61.TabIndex = 80
        Me.Label61.Text = "C14"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(207, 99)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(28, 22)
        Me.Label62.TabIndex = 79
        Me.Label62.Text = "C13"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(207, 74)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(28, 22)
        Me.Label63.TabIndex = 78
        Me.Label63.Text = "C12"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(141, 149)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(27, 23)
        Me.Label56.TabIndex = 77
        Me.Label56.Text = "C11"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(141, 123)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(27, 23)
        Me.Label57.TabIndex = 76
        Me.Label57.Text = "C10"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(141, 99)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(27, 22)
        Me.Label58.TabIndex = 75
        Me.Label58.Text = "C9"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(141, 74)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(27, 22)
        Me.Label59.TabIndex = 74
        Me.Label59.Text = "C8"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(74, 149)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 23)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "C7"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(74, 123)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 23)
        Me.Label54.TabIndex = 72
        Me.Label54.Text = "C6"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(74, 99)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 22)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = "C5"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(74, 74)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 22)
        Me.Label52.TabIndex = 70
        Me.Label52.Text = "C4"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(6, 149)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 23)
        Me.Label51.TabIndex = 69
        Me.Label51.Text = "C3"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(6, 123)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 23)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "C2"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(6, 99)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 22)
        Me.Label48.TabIndex = 67
        Me.Label48.Text = "C1"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(6, 74)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 22)
        Me.Label46.TabIndex = 36
        Me.Label46.Text = "C0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(813, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(148, 50)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.hexDebounceUpTime)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.hexReserved15)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.hexReserved21)
        Me.GroupBox4.Controls.Add(Me.hexReserved20)
        Me.GroupBox4.Controls.Add(Me.hexReserved17)
        Me.GroupBox4.Controls.Add(Me.hexReserved16)
        Me.GroupBox4.Controls.Add(Me.hexReserved14)
        Me.GroupBox4.Controls.Add(Me.hexDebounceDownTime)
        Me.GroupBox4.Controls.Add(Me.Label225)
        Me.GroupBox4.Controls.Add(Me.Label228)
        Me.GroupBox4.Controls.Add(Me.Label233)
        Me.GroupBox4.Controls.Add(Me.Label235)
        Me.GroupBox4.Location = New System.Drawing.Point(413, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(368, 211)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Keyboard Control Registers"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(191, 53)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 23)
        Me.Label45.TabIndex = 66
        Me.Label45.Text = "Reserved3:"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(19, 53)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 24)
        Me.Label44.TabIndex = 65
        Me.Label44.Text = "IOConfig"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(191, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 32)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "Drive Time (31.25us/tick)"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(19, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 32)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "Scan Full Time (250us/tick)"
        '
        'hexDebounceUpTime
        '
        Me.hexDebounceUpTime.Location = New System.Drawing.Point(147, 120)
        Me.hexDebounceUpTime.Name = "hexDebounceUpTime"
        Me.hexDebounceUpTime.Size = New System.Drawing.Size(72, 24)
        Me.hexDebounceUpTime.TabIndex = 24
        Me.hexDebounceUpTime.Value = CType(0, Long)
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(235, 120)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(100, 23)
        Me.Label199.TabIndex = 23
        Me.Label199.Text = " (1 Hex)"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexReserved15
        '
        Me.hexReserved15.Location = New System.Drawing.Point(309, 19)
        Me.hexReserved15.Name = "hexReserved15"
        Me.hexReserved15.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved15.TabIndex = 60
        Me.hexReserved15.Value = CType(0, Long)
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(19, 120)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(100, 32)
        Me.Label201.TabIndex = 22
        Me.Label201.Text = "Debounce Up Time (times)"
        '
        'hexReserved21
        '
        Me.hexReserved21.Location = New System.Drawing.Point(177, 155)
        Me.hexReserved21.Name = "hexReserved21"
        Me.hexReserved21.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved21.TabIndex = 20
        Me.hexReserved21.Value = CType(0, Long)
        '
        'hexReserved20
        '
        Me.hexReserved20.Location = New System.Drawing.Point(147, 155)
        Me.hexReserved20.Name = "hexReserved20"
        Me.hexReserved20.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved20.TabIndex = 19
        Me.hexReserved20.Value = CType(0, Long)
        '
        'hexReserved17
        '
        Me.hexReserved17.Location = New System.Drawing.Point(309, 49)
        Me.hexReserved17.Name = "hexReserved17"
        Me.hexReserved17.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved17.TabIndex = 62
        Me.hexReserved17.Value = CType(0, Long)
        '
        'hexReserved16
        '
        Me.hexReserved16.Location = New System.Drawing.Point(147, 49)
        Me.hexReserved16.Name = "hexReserved16"
        Me.hexReserved16.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved16.TabIndex = 61
        Me.hexReserved16.Value = CType(0, Long)
        '
        'hexReserved14
        '
        Me.hexReserved14.Location = New System.Drawing.Point(147, 19)
        Me.hexReserved14.Name = "hexReserved14"
        Me.hexReserved14.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved14.TabIndex = 59
        Me.hexReserved14.Value = CType(0, Long)
        '
        'hexDebounceDownTime
        '
        Me.hexDebounceDownTime.Location = New System.Drawing.Point(147, 87)
        Me.hexDebounceDownTime.Name = "hexDebounceDownTime"
        Me.hexDebounceDownTime.Size = New System.Drawing.Size(72, 24)
        Me.hexDebounceDownTime.TabIndex = 17
        Me.hexDebounceDownTime.Value = CType(0, Long)
        '
        'Label225
        '
        Me.Label225.Location = New System.Drawing.Point(235, 154)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(56, 23)
        Me.Label225.TabIndex = 16
        Me.Label225.Text = " (2 Hex)"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(235, 87)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(100, 23)
        Me.Label228.TabIndex = 14
        Me.Label228.Text = " (1 Hex)"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(19, 157)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(72, 23)
        Me.Label233.TabIndex = 3
        Me.Label233.Text = "Reserved2:"
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(19, 85)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(100, 32)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "Debounce Down Time (times)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label198)
        Me.GroupBox1.Controls.Add(Me.hexMfrData15)
        Me.GroupBox1.Controls.Add(Me.hexMfrData14)
        Me.GroupBox1.Controls.Add(Me.hexMfrData13)
        Me.GroupBox1.Controls.Add(Me.hexMfrData12)
        Me.GroupBox1.Controls.Add(Me.hexReserved10)
        Me.GroupBox1.Controls.Add(Me.hexReserved12)
        Me.GroupBox1.Controls.Add(Me.hexReserved13)
        Me.GroupBox1.Controls.Add(Me.hexReserved11)
        Me.GroupBox1.Controls.Add(Me.hexMfrData19)
        Me.GroupBox1.Controls.Add(Me.hexMfrData11)
        Me.GroupBox1.Controls.Add(Me.hexMfrData10)
        Me.GroupBox1.Controls.Add(Me.hexMfrData18)
        Me.GroupBox1.Controls.Add(Me.hexMfrData9)
        Me.GroupBox1.Controls.Add(Me.hexMfrData17)
        Me.GroupBox1.Controls.Add(Me.hexMfrData8)
        Me.GroupBox1.Controls.Add(Me.hexMfrData7)
        Me.GroupBox1.Controls.Add(Me.hexMfrData16)
        Me.GroupBox1.Controls.Add(Me.hexMfrData6)
        Me.GroupBox1.Controls.Add(Me.hexMfrData5)
        Me.GroupBox1.Controls.Add(Me.hexMfrData4)
        Me.GroupBox1.Controls.Add(Me.hexMfrData3)
        Me.GroupBox1.Controls.Add(Me.hexMfrData2)
        Me.GroupBox1.Controls.Add(Me.hexReserved06)
        Me.GroupBox1.Controls.Add(Me.hexMfrData1)
        Me.GroupBox1.Controls.Add(Me.hexReserved05)
        Me.GroupBox1.Controls.Add(Me.hexReserved04)
        Me.GroupBox1.Controls.Add(Me.hexReserved03)
        Me.GroupBox1.Controls.Add(Me.hexReserved02)
        Me.GroupBox1.Controls.Add(Me.hexReserved01)
        Me.GroupBox1.Controls.Add(Me.hexReserved00)
        Me.GroupBox1.Controls.Add(Me.hexMfrData0)
        Me.GroupBox1.Controls.Add(Me.hexFormatID)
        Me.GroupBox1.Controls.Add(Me.Label209)
        Me.GroupBox1.Controls.Add(Me.Label208)
        Me.GroupBox1.Controls.Add(Me.Label203)
        Me.GroupBox1.Controls.Add(Me.Label202)
        Me.GroupBox1.Controls.Add(Me.Label200)
        Me.GroupBox1.Controls.Add(Me.Label196)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 211)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Header"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(152, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 23)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "(1 Hex)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 61)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 23)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "Revision"
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(8, 177)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(60, 23)
        Me.Label198.TabIndex = 53
        Me.Label198.Text = "Reserved1"
        '
        'hexMfrData15
        '
        Me.hexMfrData15.Location = New System.Drawing.Point(219, 146)
        Me.hexMfrData15.Name = "hexMfrData15"
        Me.hexMfrData15.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData15.TabIndex = 48
        Me.hexMfrData15.Value = CType(0, Long)
        '
        'hexMfrData14
        '
        Me.hexMfrData14.Location = New System.Drawing.Point(190, 146)
        Me.hexMfrData14.Name = "hexMfrData14"
        Me.hexMfrData14.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData14.TabIndex = 47
        Me.hexMfrData14.Value = CType(0, Long)
        '
        'hexMfrData13
        '
        Me.hexMfrData13.Location = New System.Drawing.Point(161, 146)
        Me.hexMfrData13.Name = "hexMfrData13"
        Me.hexMfrData13.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData13.TabIndex = 46
        Me.hexMfrData13.Value = CType(0, Long)
        '
        'hexMfrData12
        '
        Me.hexMfrData12.Location = New System.Drawing.Point(132, 146)
        Me.hexMfrData12.Name = "hexMfrData12"
        Me.hexMfrData12.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData12.TabIndex = 45
        Me.hexMfrData12.Value = CType(0, Long)
        '
        'hexReserved10
        '
        Me.hexReserved10.Location = New System.Drawing.Point(74, 176)
        Me.hexReserved10.Name = "hexReserved10"
        Me.hexReserved10.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved10.TabIndex = 55
        Me.hexReserved10.Value = CType(0, Long)
        '
        'hexReserved12
        '
        Me.hexReserved12.Location = New System.Drawing.Point(132, 176)
        Me.hexReserved12.Name = "hexReserved12"
        Me.hexReserved12.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved12.TabIndex = 57
        Me.hexReserved12.Value = CType(0, Long)
        '
        'hexReserved13
        '
        Me.hexReserved13.Location = New System.Drawing.Point(161, 176)
        Me.hexReserved13.Name = "hexReserved13"
        Me.hexReserved13.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved13.TabIndex = 58
        Me.hexReserved13.Value = CType(0, Long)
        '
        'hexReserved11
        '
        Me.hexReserved11.Location = New System.Drawing.Point(102, 176)
        Me.hexReserved11.Name = "hexReserved11"
        Me.hexReserved11.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved11.TabIndex = 56
        Me.hexReserved11.Value = CType(0, Long)
        '
        'hexMfrData19
        '
        Me.hexMfrData19.Location = New System.Drawing.Point(335, 146)
        Me.hexMfrData19.Name = "hexMfrData19"
        Me.hexMfrData19.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData19.TabIndex = 52
        Me.hexMfrData19.Value = CType(0, Long)
        '
        'hexMfrData11
        '
        Me.hexMfrData11.Location = New System.Drawing.Point(103, 146)
        Me.hexMfrData11.Name = "hexMfrData11"
        Me.hexMfrData11.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData11.TabIndex = 44
        Me.hexMfrData11.Value = CType(0, Long)
        '
        'hexMfrData10
        '
        Me.hexMfrData10.Location = New System.Drawing.Point(74, 146)
        Me.hexMfrData10.Name = "hexMfrData10"
        Me.hexMfrData10.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData10.TabIndex = 43
        Me.hexMfrData10.Value = CType(0, Long)
        '
        'hexMfrData18
        '
        Me.hexMfrData18.Location = New System.Drawing.Point(305, 146)
        Me.hexMfrData18.Name = "hexMfrData18"
        Me.hexMfrData18.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData18.TabIndex = 51
        Me.hexMfrData18.Value = CType(0, Long)
        '
        'hexMfrData9
        '
        Me.hexMfrData9.Location = New System.Drawing.Point(335, 122)
        Me.hexMfrData9.Name = "hexMfrData9"
        Me.hexMfrData9.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData9.TabIndex = 42
        Me.hexMfrData9.Value = CType(0, Long)
        '
        'hexMfrData17
        '
        Me.hexMfrData17.Location = New System.Drawing.Point(277, 146)
        Me.hexMfrData17.Name = "hexMfrData17"
        Me.hexMfrData17.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData17.TabIndex = 50
        Me.hexMfrData17.Value = CType(0, Long)
        '
        'hexMfrData8
        '
        Me.hexMfrData8.Location = New System.Drawing.Point(306, 122)
        Me.hexMfrData8.Name = "hexMfrData8"
        Me.hexMfrData8.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData8.TabIndex = 41
        Me.hexMfrData8.Value = CType(0, Long)
        '
        'hexMfrData7
        '
        Me.hexMfrData7.Location = New System.Drawing.Point(277, 122)
        Me.hexMfrData7.Name = "hexMfrData7"
        Me.hexMfrData7.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData7.TabIndex = 40
        Me.hexMfrData7.Value = CType(0, Long)
        '
        'hexMfrData16
        '
        Me.hexMfrData16.Location = New System.Drawing.Point(249, 146)
        Me.hexMfrData16.Name = "hexMfrData16"
        Me.hexMfrData16.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData16.TabIndex = 49
        Me.hexMfrData16.Value = CType(0, Long)
        '
        'hexMfrData6
        '
        Me.hexMfrData6.Location = New System.Drawing.Point(248, 122)
        Me.hexMfrData6.Name = "hexMfrData6"
        Me.hexMfrData6.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData6.TabIndex = 39
        Me.hexMfrData6.Value = CType(0, Long)
        '
        'hexMfrData5
        '
        Me.hexMfrData5.Location = New System.Drawing.Point(219, 122)
        Me.hexMfrData5.Name = "hexMfrData5"
        Me.hexMfrData5.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData5.TabIndex = 38
        Me.hexMfrData5.Value = CType(0, Long)
        '
        'hexMfrData4
        '
        Me.hexMfrData4.Location = New System.Drawing.Point(190, 122)
        Me.hexMfrData4.Name = "hexMfrData4"
        Me.hexMfrData4.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData4.TabIndex = 37
        Me.hexMfrData4.Value = CType(0, Long)
        '
        'hexMfrData3
        '
        Me.hexMfrData3.Location = New System.Drawing.Point(161, 122)
        Me.hexMfrData3.Name = "hexMfrData3"
        Me.hexMfrData3.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData3.TabIndex = 36
        Me.hexMfrData3.Value = CType(0, Long)
        '
        'hexMfrData2
        '
        Me.hexMfrData2.Location = New System.Drawing.Point(132, 122)
        Me.hexMfrData2.Name = "hexMfrData2"
        Me.hexMfrData2.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData2.TabIndex = 35
        Me.hexMfrData2.Value = CType(0, Long)
        '
        'hexReserved06
        '
        Me.hexReserved06.Location = New System.Drawing.Point(219, 85)
        Me.hexReserved06.Name = "hexReserved06"
        Me.hexReserved06.Size = New System.Drawing.Size(24, 25)
        Me.hexReserved06.TabIndex = 33
        Me.hexReserved06.Value = CType(0, Long)
        '
        'hexMfrData1
        '
        Me.hexMfrData1.Location = New System.Drawing.Point(103, 122)
        Me.hexMfrData1.Name = "hexMfrData1"
        Me.hexMfrData1.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData1.TabIndex = 34
        Me.hexMfrData1.Value = CType(0, Long)
        '
        'hexReserved05
        '
        Me.hexReserved05.Location = New System.Drawing.Point(191, 86)
        Me.hexReserved05.Name = "hexReserved05"
        Me.hexReserved05.Size = New System.Drawing.Size(24, 25)
        Me.hexReserved05.TabIndex = 32
        Me.hexReserved05.Value = CType(0, Long)
        '
        'hexReserved04
        '
        Me.hexReserved04.Location = New System.Drawing.Point(161, 87)
        Me.hexReserved04.Name = "hexReserved04"
        Me.hexReserved04.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved04.TabIndex = 31
        Me.hexReserved04.Value = CType(0, Long)
        '
        'hexReserved03
        '
        Me.hexReserved03.Location = New System.Drawing.Point(132, 87)
        Me.hexReserved03.Name = "hexReserved03"
        Me.hexReserved03.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved03.TabIndex = 30
        Me.hexReserved03.Value = CType(0, Long)
        '
        'hexReserved02
        '
        Me.hexReserved02.Location = New System.Drawing.Point(103, 87)
        Me.hexReserved02.Name = "hexReserved02"
        Me.hexReserved02.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved02.TabIndex = 29
        Me.hexReserved02.Value = CType(0, Long)
        '
        'hexReserved01
        '
        Me.hexReserved01.Location = New System.Drawing.Point(74, 87)
        Me.hexReserved01.Name = "hexReserved01"
        Me.hexReserved01.Size = New System.Drawing.Size(24, 24)
        Me.hexReserved01.TabIndex = 28
        Me.hexReserved01.Value = CType(0, Long)
        '
        'hexReserved00
        '
        Me.hexReserved00.Enabled = False
        Me.hexReserved00.Location = New System.Drawing.Point(74, 58)
        Me.hexReserved00.Name = "hexReserved00"
        Me.hexReserved00.Size = New System.Drawing.Size(72, 24)
        Me.hexReserved00.TabIndex = 27
        Me.hexReserved00.Value = CType(0, Long)
        '
        'hexMfrData0
        '
        Me.hexMfrData0.Location = New System.Drawing.Point(74, 122)
        Me.hexMfrData0.Name = "hexMfrData0"
        Me.hexMfrData0.Size = New System.Drawing.Size(24, 24)
        Me.hexMfrData0.TabIndex = 26
        Me.hexMfrData0.Value = CType(0, Long)
        '
        'hexFormatID
        '
        Me.hexFormatID.Enabled = False
        Me.hexFormatID.Location = New System.Drawing.Point(74, 31)
        Me.hexFormatID.Name = "hexFormatID"
        Me.hexFormatID.Size = New System.Drawing.Size(72, 32)
        Me.hexFormatID.TabIndex = 21
        Me.hexFormatID.Value = CType(0, Long)
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(250, 85)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(51, 23)
        Me.Label209.TabIndex = 20
        Me.Label209.Text = " (6 Hex)"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(7, 136)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(61, 23)
        Me.Label208.TabIndex = 19
        Me.Label208.Text = " (16 Hex)"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(152, 30)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(100, 23)
        Me.Label203.TabIndex = 14
        Me.Label203.Text = "(1 Hex)"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(8, 90)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(72, 23)
        Me.Label202.TabIndex = 7
        Me.Label202.Text = "Reserved0"
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(8, 124)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(72, 23)
        Me.Label200.TabIndex = 5
        Me.Label200.Text = "Mfr Data"
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(8, 32)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(72, 23)
        Me.Label196.TabIndex = 0
        Me.Label196.Text = "Format ID"
        '
        'tpgSFunc
        '
        Me.tpgSFunc.Controls.Add(Me.GroupBox5)
        Me.tpgSFunc.Controls.Add(Me.GroupBox3)
        Me.tpgSFunc.Controls.Add(Me.GroupBox2)
        Me.tpgSFunc.Location = New System.Drawing.Point(4, 22)
        Me.tpgSFunc.Name = "tpgSFunc"
        Me.tpgSFunc.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgSFunc.Size = New System.Drawing.Size(1058, 639)
        Me.tpgSFunc.TabIndex = 10
        Me.tpgSFunc.Text = "SFunc"
        Me.tpgSFunc.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoOffEn)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.chkPWM_PWMInverted)
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoPorOn)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_22)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_13)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_21)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_14)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_20)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_15)
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoKeyOn)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_18)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_25)
        Me.GroupBox5.Controls.Add(Me.Label243)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_24)
        Me.GroupBox5.Controls.Add(Me.Label232)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_23)
        Me.GroupBox5.Controls.Add(Me.hexPWMStep)
        Me.GroupBox5.Controls.Add(Me.Label236)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_12)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_19)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_11)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_10)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_9)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_8)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_17)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_7)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_16)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_6)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_5)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_4)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_3)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_2)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_1)
        Me.GroupBox5.Controls.Add(Me.hexSFuncReserved1_0)
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTimeH)
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTimeL)
        Me.GroupBox5.Controls.Add(Me.hexPWMFlags)
        Me.GroupBox5.Controls.Add(Me.Label237)
        Me.GroupBox5.Controls.Add(Me.hexPWMPeriod)
        Me.GroupBox5.Controls.Add(Me.Label238)
        Me.GroupBox5.Controls.Add(Me.Label239)
        Me.GroupBox5.Controls.Add(Me.hexPWMOnDuty)
        Me.GroupBox5.Controls.Add(Me.Label240)
        Me.GroupBox5.Controls.Add(Me.Label241)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Location = New System.Drawing.Point(413, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(522, 372)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Backlight PWM"
        '
        'chkPWMAutoOffEn
        '
        Me.chkPWMAutoOffEn.AutoSize = True
        Me.chkPWMAutoOffEn.Location = New System.Drawing.Point(209, 123)
        Me.chkPWMAutoOffEn.Name = "chkPWMAutoOffEn"
        Me.chkPWMAutoOffEn.Size = New System.Drawing.Size(312, 17)
        Me.chkPWMAutoOffEn.TabIndex = 98
        Me.chkPWMAutoOffEn.Text = "AutoOff When No KeyPress Event Happens for AutoOffTime"
        Me.chkPWMAutoOffEn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoOffEn.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(176, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 24)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = " (High, Low)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(146, 141)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 24)
        Me.Label9.TabIndex = 96
        Me.Label9.Text = " (1 Hex)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPWM_PWMInverted
        '
        Me.chkPWM_PWMInverted.AutoSize = True
        Me.chkPWM_PWMInverted.Location = New System.Drawing.Point(209, 97)
        Me.chkPWM_PWMInverted.Name = "chkPWM_PWMInverted"
        Me.chkPWM_PWMInverted.Size = New System.Drawing.Size(196, 17)
        Me.chkPWM_PWMInverted.TabIndex = 95
        Me.chkPWM_PWMInverted.Text = "PWM Output Inverted (PWM Mode)"
        Me.chkPWM_PWMInverted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWM_PWMInverted.UseVisualStyleBackColor = True
        '
        'chkPWMAutoPorOn
        '
        Me.chkPWMAutoPorOn.AutoSize = True
        Me.chkPWMAutoPorOn.Location = New System.Drawing.Point(209, 74)
        Me.chkPWMAutoPorOn.Name = "chkPWMAutoPorOn"
        Me.chkPWMAutoPorOn.Size = New System.Drawing.Size(144, 17)
        Me.chkPWMAutoPorOn.TabIndex = 91
        Me.chkPWMAutoPorOn.Text = "AutoOn When Power On"
        Me.chkPWMAutoPorOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoPorOn.UseVisualStyleBackColor = True
        '
        'hexSFuncReserved1_22
        '
        Me.hexSFuncReserved1_22.Location = New System.Drawing.Point(292, 271)
        Me.hexSFuncReserved1_22.Name = "hexSFuncReserved1_22"
        Me.hexSFuncReserved1_22.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_22.TabIndex = 65
        Me.hexSFuncReserved1_22.Value = CType(0, Long)
        '
        'hexSFuncReserved1_13
        '
        Me.hexSFuncReserved1_13.Location = New System.Drawing.Point(263, 241)
        Me.hexSFuncReserved1_13.Name = "hexSFuncReserved1_13"
        Me.hexSFuncReserved1_13.Size = New System.Drawing.Size(25, 24)
        Me.hexSFuncReserved1_13.TabIndex = 90
        Me.hexSFuncReserved1_13.Value = CType(0, Long)
        '
        'hexSFuncReserved1_21
        '
        Me.hexSFuncReserved1_21.Location = New System.Drawing.Point(262, 271)
        Me.hexSFuncReserved1_21.Name = "hexSFuncReserved1_21"
        Me.hexSFuncReserved1_21.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_21.TabIndex = 64
        Me.hexSFuncReserved1_21.Value = CType(0, Long)
        '
        'hexSFuncReserved1_14
        '
        Me.hexSFuncReserved1_14.Location = New System.Drawing.Point(292, 241)
        Me.hexSFuncReserved1_14.Name = "hexSFuncReserved1_14"
        Me.hexSFuncReserved1_14.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_14.TabIndex = 89
        Me.hexSFuncReserved1_14.Value = CType(0, Long)
        '
        'hexSFuncReserved1_20
        '
        Me.hexSFuncReserved1_20.Location = New System.Drawing.Point(237, 271)
        Me.hexSFuncReserved1_20.Name = "hexSFuncReserved1_20"
        Me.hexSFuncReserved1_20.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_20.TabIndex = 63
        Me.hexSFuncReserved1_20.Value = CType(0, Long)
        '
        'hexSFuncReserved1_15
        '
        Me.hexSFuncReserved1_15.Location = New System.Drawing.Point(321, 241)
        Me.hexSFuncReserved1_15.Name = "hexSFuncReserved1_15"
        Me.hexSFuncReserved1_15.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_15.TabIndex = 88
        Me.hexSFuncReserved1_15.Value = CType(0, Long)
        '
        'chkPWMAutoKeyOn
        '
        Me.chkPWMAutoKeyOn.AutoSize = True
        Me.chkPWMAutoKeyOn.Location = New System.Drawing.Point(209, 50)
        Me.chkPWMAutoKeyOn.Name = "chkPWMAutoKeyOn"
        Me.chkPWMAutoKeyOn.Size = New System.Drawing.Size(156, 17)
        Me.chkPWMAutoKeyOn.TabIndex = 87
        Me.chkPWMAutoKeyOn.Text = "AutoOn When Key Pressed"
        Me.chkPWMAutoKeyOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoKeyOn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(146, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 24)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = " (1 Hex)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexSFuncReserved1_18
        '
        Me.hexSFuncReserved1_18.Location = New System.Drawing.Point(179, 271)
        Me.hexSFuncReserved1_18.Name = "hexSFuncReserved1_18"
        Me.hexSFuncReserved1_18.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_18.TabIndex = 91
        Me.hexSFuncReserved1_18.Value = CType(0, Long)
        '
        'hexSFuncReserved1_25
        '
        Me.hexSFuncReserved1_25.Location = New System.Drawing.Point(149, 296)
        Me.hexSFuncReserved1_25.Name = "hexSFuncReserved1_25"
        Me.hexSFuncReserved1_25.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_25.TabIndex = 68
        Me.hexSFuncReserved1_25.Value = CType(0, Long)
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(13, 174)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(100, 30)
        Me.Label243.TabIndex = 83
        Me.Label243.Text = "Backlight AutoOff Time"
        '
        'hexSFuncReserved1_24
        '
        Me.hexSFuncReserved1_24.Location = New System.Drawing.Point(121, 296)
        Me.hexSFuncReserved1_24.Name = "hexSFuncReserved1_24"
        Me.hexSFuncReserved1_24.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_24.TabIndex = 67
        Me.hexSFuncReserved1_24.Value = CType(0, Long)
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(12, 241)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(61, 21)
        Me.Label232.TabIndex = 82
        Me.Label232.Text = " (26 Hex)"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexSFuncReserved1_23
        '
        Me.hexSFuncReserved1_23.Location = New System.Drawing.Point(321, 271)
        Me.hexSFuncReserved1_23.Name = "hexSFuncReserved1_23"
        Me.hexSFuncReserved1_23.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_23.TabIndex = 66
        Me.hexSFuncReserved1_23.Value = CType(0, Long)
        '
        'hexPWMStep
        '
        Me.hexPWMStep.Location = New System.Drawing.Point(118, 114)
        Me.hexPWMStep.Name = "hexPWMStep"
        Me.hexPWMStep.Size = New System.Drawing.Size(25, 24)
        Me.hexPWMStep.TabIndex = 81
        Me.hexPWMStep.Value = CType(0, Long)
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(13, 144)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(100, 29)
        Me.Label236.TabIndex = 79
        Me.Label236.Text = "Flags"
        '
        'hexSFuncReserved1_12
        '
        Me.hexSFuncReserved1_12.Location = New System.Drawing.Point(237, 242)
        Me.hexSFuncReserved1_12.Name = "hexSFuncReserved1_12"
        Me.hexSFuncReserved1_12.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_12.TabIndex = 78
        Me.hexSFuncReserved1_12.Value = CType(0, Long)
        '
        'hexSFuncReserved1_19
        '
        Me.hexSFuncReserved1_19.Location = New System.Drawing.Point(209, 271)
        Me.hexSFuncReserved1_19.Name = "hexSFuncReserved1_19"
        Me.hexSFuncReserved1_19.Size = New System.Drawing.Size(24, 24)
        Me.hexSFuncReserved1_19.TabIndex = 83
        Me.hexSFuncReserved1_19.Value = CType(0, Long)
        '
        'hexSFuncReserved1_11
        '
        Me.hexSFuncReserved1_11.Location = New System.Drawing.Point(209, 242)
        Me.hexSFuncReserved1_11.Name = "hexSFuncReserved1_11"
        Me.hexSFuncReserved1_11.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_11.TabIndex = 77
        Me.hexSFuncReserved1_11.Value = CType(0, Long)
        '
        'hexSFuncReserved1_10
        '
        Me.hexSFuncReserved1_10.Location = New System.Drawing.Point(179, 242)
        Me.hexSFuncReserved1_10.Name = "hexSFuncReserved1_10"
        Me.hexSFuncReserved1_10.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_10.TabIndex = 76
        Me.hexSFuncReserved1_10.Value = CType(0, Long)
        '
        'hexSFuncReserved1_9
        '
        Me.hexSFuncReserved1_9.Location = New System.Drawing.Point(150, 242)
        Me.hexSFuncReserved1_9.Name = "hexSFuncReserved1_9"
        Me.hexSFuncReserved1_9.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_9.TabIndex = 75
        Me.hexSFuncReserved1_9.Value = CType(0, Long)
        '
        'hexSFuncReserved1_8
        '
        Me.hexSFuncReserved1_8.Location = New System.Drawing.Point(120, 242)
        Me.hexSFuncReserved1_8.Name = "hexSFuncReserved1_8"
        Me.hexSFuncReserved1_8.Size = New System.Drawing.Size(24, 23)
        Me.hexSFuncReserved1_8.TabIndex = 74
        Me.hexSFuncReserved1_8.Value = CType(0, Long)
        '
        'hexSFuncReserved1_17
        '
        Me.hexSFuncReserved1_17.Location = New System.Drawing.Point(150, 271)
        Me.hexSFuncReserved1_17.Name = "hexSFuncReserved1_17"
    End Sub

End Class
