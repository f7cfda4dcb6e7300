' Edits one scan-code entry in a dialog. Load fills the key, function and parameter lists, then
' reads the entry's Flag byte to choose one of four modes: macro, function, numlock-shift or
' normal. It sets the matching radio button and controls from the entry's five code bytes.
' FormClosed does the reverse and packs the controls back into the same fields, but only when
' DialogResult is OK. The four CheckedChanged handlers keep exactly one of the four stacked panels
' visible.
Option Strict On
Public Class FrmEditMacroFunc
    ''' <summary>
    ''' The entry being edited. It must be set before the form loads; when it is Nothing, Load
    ''' closes the form with Cancel and FormClosed returns at once.
    ''' </summary>
    Public ScanCodeEntry As CFormatAB.CScanCodeEntry

    Private Sub FrmEditMacroFunc_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim CodeType As Integer
        If ScanCodeEntry Is Nothing = True Then
            Exit Sub
        End If

        ' Any result other than OK leaves the entry untouched. Each mode block below tests its own
        ' radio button and rewrites Flag and the code fields for that mode.
        If DialogResult = Windows.Forms.DialogResult.OK Then
            'set scancode entry
            If rbMacroKey.Checked = True Then
                ' A combo's SelectedIndex is the stored code byte because Load adds exactly one
                ' item per table index, starting at 0. cboKey0 maps to USBCode1 and cboKey1 to
                ' USBCode0, and Load reads them back the same crossed way.
                ScanCodeEntry.USBCode1 = CByte(cboKey0.SelectedIndex)
                ScanCodeEntry.USBCode0 = CByte(cboKey1.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = CByte(cboKey2.SelectedIndex)
                ScanCodeEntry.PS2Set2Code = CByte(cboKey3.SelectedIndex)
                ScanCodeEntry.PS2Set3Code = CByte(cboKey4.SelectedIndex)
                ' CodeType is the number of key slots up to the last non-zero one, counting down
                ' from slot 5. Example: slots 1 and 2 set and slots 3 to 5 zero gives 5, then 4, 3
                ' and 2, stopping at USBCode0, so CodeType is 2. A zero slot before a used one
                ' does not lower the count.
                CodeType = 5
                If ScanCodeEntry.PS2Set3Code = 0 Then
                    CodeType = 4
                    If ScanCodeEntry.PS2Set2Code = 0 Then
                        CodeType = 3
                        If ScanCodeEntry.PS2Set1Code = 0 Then
                            CodeType = 2
                            If ScanCodeEntry.USBCode0 = 0 Then
                                CodeType = 1
                                If ScanCodeEntry.USBCode1 = 0 Then
                                    CodeType = 0
                                End If
                            End If
                        End If
                    End If
                End If
                ' Bit 7 marks a macro, bit 4 (144 = 128 + 16) marks sequential-at-press and bit 5
                ' (160 = 128 + 32) sequential-at-release, as Load reads them. The low bits hold
                ' CodeType, so Make All Break All with two keys gives &H82.
                Select Case cboMacroType.SelectedIndex
                    Case 0
                        ScanCodeEntry.Flag = CByte(128 + CodeType)
                    Case 1
                        ScanCodeEntry.Flag = CByte(144 + CodeType)
                    Case 2
                        ScanCodeEntry.Flag = CByte(160 + CodeType)
                End Select
            End If
            If rbFunctionKey.Checked = True Then
                ' Function mode is Flag &H40, with USBCode1 rebuilt from zero as a bit mask: Make0
                ' is bit 0, Make2 bit 2, Break0 bit 4 and Break2 bit 6. For example, Make0 plus
                ' Break2 gives &H41. Load decodes the same bits.
                ScanCodeEntry.Flag = &H40
                ScanCodeEntry.USBCode1 = 0
                If chkMake0.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or 1)
                End If
                If chkMake2.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or 4)
                End If
                If chkBreak0.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or &H10)
                End If
                If chkBreak2.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or &H40)
                End If
                ' The function lists hold one item per name-table index, and the parameter lists
                ' hold the values 0 to 255. Both indices are therefore stored directly as bytes,
                ' even when a parameter list is hidden.
                ScanCodeEntry.USBCode0 = CByte(cboFunc0.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = CByte(cboFunc0Param.SelectedIndex)
                ScanCodeEntry.PS2Set2Code = CByte(cboFunc2.SelectedIndex)
                ScanCodeEntry.PS2Set3Code = CByte(cboFunc2Param.SelectedIndex)
            End If
            If rbNumlockShift.Checked = True Then
                ' Both top bits set marks numlock-shift. The key used with numlock off goes in
                ' USBCode1 and the one used with numlock on goes in USBCode0, and the three unused
                ' codes are cleared.
                ScanCodeEntry.Flag = &HC0
                ScanCodeEntry.USBCode1 = CByte(cboNumlockShiftOffKey.SelectedIndex)
                ScanCodeEntry.USBCode0 = CByte(cboNumlockShiftOnKey.SelectedIndex)
                ScanCodeEntry.PS2Set1Code = 0
                ScanCodeEntry.PS2Set2Code = 0
                ScanCodeEntry.PS2Set3Code = 0
            End If
            If rbNormalKey.Checked = True Then
                ' With the top two Flag bits clear, Load falls through to its normal-key branch.
                ' Bits 3, 2 and 0 come from the three PS/2 check boxes.
                ScanCodeEntry.Flag = &H0
                ScanCodeEntry.USBCode1 = 0
                If chkPS2Set12E0.Checked = True Then
                    ScanCodeEntry.Flag = CByte(ScanCodeEntry.Flag Or &H8)
                End If
                If chkPS2Set12NotTypematic.Checked = True Then
                    ScanCodeEntry.Flag = CByte(ScanCodeEntry.Flag Or &H4)
                End If
                If chkPS2Set12ShiftNumlock.Checked = True Then
                    ScanCodeEntry.Flag = CByte(ScanCodeEntry.Flag Or &H1)
                End If
                ' Only the low nibble of the high USB byte comes from the hex box, and the page
                ' radios supply bits 7 to 6. Example: nibble 3 with Page C and report-disable
                ' checked gives &H80 Or 3 Or &H10 = &H93. If no page radio is checked, the value
                ' stays 0 from the line above, apart from the report-disable bit.
                hexUSBCodeHigh.Value = hexUSBCodeHigh.Value And &HF
                If rbPage1.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(&H40 Or hexUSBCodeHigh.Value)
                End If
                If rbPage7.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(hexUSBCodeHigh.Value)
                End If
                If rbPageC.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(&H80 Or hexUSBCodeHigh.Value)
                End If
                If chkUsbReportDis.Checked = True Then
                    ScanCodeEntry.USBCode1 = CByte(ScanCodeEntry.USBCode1 Or &H10)
                End If
                ' The low USB byte is stored whole.
                ScanCodeEntry.USBCode0 = CByte(hexUSBCodeLow.Value)
                ' The high code is cut to its low nibble, as the USB one is, so the page bits (7 to
                ' 6) and the report-disable bit (4) come only from the I2C radios and box.
                hexPS2Set1.Value = hexPS2Set1.Value And &HF
                ' Example: nibble 2 with I2C page 1 gives &H42, and adding report-disable makes it
                ' &H52.
                If rbI2cPage1.Checked = True Then
                    ScanCodeEntry.PS2Set1Code = CByte(&H40 Or hexPS2Set1.Value)
                End If
                If rbI2cPage7.Checked = True Then
                    ScanCodeEntry.PS2Set1Code = CByte(hexPS2Set1.Value)
                End If
                If rbI2cPageC.Checked = True Then
                    ScanCodeEntry.PS2Set1Code = CByte(&H80 Or hexPS2Set1.Value)
                End If
                If chkI2cReportDis.Checked = True Then
                    ScanCodeEntry.PS2Set1Code = CByte(ScanCodeEntry.PS2Set1Code Or &H10)
                End If
                ' Set 3 and Set 2 codes are stored as full bytes, with no page or flag bits.
                ScanCodeEntry.PS2Set3Code = CByte(hexPS2Set3.Value)
                ScanCodeEntry.PS2Set2Code = CByte(hexPS2Set2.Value)
            End If
        End If
    End Sub

    Private Sub FrmEditMacroFunc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        ' All four panels are moved onto pnlMacro's position, so whichever panel is visible
        ' occupies the same place.
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        pnlNumlockShift.Left = pnlMacro.Left
        pnlNumlockShift.Top = pnlMacro.Top
        ' BeginUpdate and EndUpdate suspend redrawing while several hundred items are added.
        cboKey0.BeginUpdate()
        cboKey1.BeginUpdate()
        cboKey2.BeginUpdate()
        cboKey3.BeginUpdate()
        cboKey4.BeginUpdate()
        cboNumlockShiftOffKey.BeginUpdate()
        cboNumlockShiftOnKey.BeginUpdate()
        ' Every table index gets an item, and a missing name gets a placeholder such as "SKKey1A"
        ' for index 26. This keeps item index equal to code value for reads and writes in both
        ' directions.
        For i = 0 To FormatABG.SKKeyName.Length - 1
            If FormatABG.SKKeyName(i) IsNot Nothing = True Then
                cboKey0.Items.Add(FormatABG.SKKeyName(i))
                cboKey1.Items.Add(FormatABG.SKKeyName(i))
                cboKey2.Items.Add(FormatABG.SKKeyName(i))
                cboKey3.Items.Add(FormatABG.SKKeyName(i))
                cboKey4.Items.Add(FormatABG.SKKeyName(i))
                cboNumlockShiftOffKey.Items.Add(FormatABG.SKKeyName(i))
                cboNumlockShiftOnKey.Items.Add(FormatABG.SKKeyName(i))
            Else
                cboKey0.Items.Add("SKKey" + Hex(i))
                cboKey1.Items.Add("SKKey" + Hex(i))
                cboKey2.Items.Add("SKKey" + Hex(i))
                cboKey3.Items.Add("SKKey" + Hex(i))
                cboKey4.Items.Add("SKKey" + Hex(i))
                cboNumlockShiftOffKey.Items.Add("SKKey" + Hex(i))
                cboNumlockShiftOnKey.Items.Add("SKKey" + Hex(i))
            End If
        Next
        ' Defaults are set before the entry is read, so controls of modes the entry does not use
        ' show their first items.
        cboMacroType.SelectedIndex = 0
        cboKey0.SelectedIndex = 0
        cboKey1.SelectedIndex = 0
        cboKey2.SelectedIndex = 0
        cboKey3.SelectedIndex = 0
        cboKey4.SelectedIndex = 0
        cboNumlockShiftOffKey.SelectedIndex = 0
        cboNumlockShiftOnKey.SelectedIndex = 0

        cboKey0.EndUpdate()
        cboKey1.EndUpdate()
        cboKey2.EndUpdate()
        cboKey3.EndUpdate()
        cboKey4.EndUpdate()
        cboNumlockShiftOffKey.EndUpdate()
        cboNumlockShiftOnKey.EndUpdate()

        cboFunc0.BeginUpdate()
        cboFunc2.BeginUpdate()
        cboFunc0Param.BeginUpdate()
        cboFunc2Param.BeginUpdate()
        ' Function names follow the same rule, with "null" plus hex as the placeholder, so index
        ' equals function number.
        For i = 0 To FormatABG.SKFuncName.Length - 1
            If FormatABG.SKFuncName(i) IsNot Nothing Then
                cboFunc0.Items.Add(FormatABG.SKFuncName(i))
                cboFunc2.Items.Add(FormatABG.SKFuncName(i))
            Else
                cboFunc0.Items.Add("null" + Hex(i))
                cboFunc2.Items.Add("null" + Hex(i))
            End If
        Next
        cboFunc0.SelectedIndex = 0
        cboFunc2.SelectedIndex = 0
        i = 0
        ' Adds 256 items, 0 to 255, so any byte parameter can be selected and its index equals its
        ' value.
        Do
            cboFunc0Param.Items.Add(i.ToString)
            cboFunc2Param.Items.Add(i.ToString)
            i = i + 1
        Loop While i <= 255
        cboFunc0Param.SelectedIndex = 0
        cboFunc2Param.SelectedIndex = 0
        cboFunc0.EndUpdate()
        cboFunc2.EndUpdate()
        cboFunc0Param.EndUpdate()
        cboFunc2Param.EndUpdate()
        ' These resets matter because the decoding below only ever checks the report-disable
        ' boxes. It never clears them, so these defaults are what leave them clear.
        rbPage7.Checked = True
        rbI2cPage7.Checked = True
        hexUSBCodeHigh.Value = 0
        hexUSBCodeLow.Value = 0
        hexPS2Set1.Value = 0
        hexPS2Set2.Value = 0
        hexPS2Set3.Value = 0
        chkPS2Set12E0.Checked = False
        chkPS2Set12NotTypematic.Checked = False
        chkPS2Set12ShiftNumlock.Checked = False
        chkUsbReportDis.Checked = False
        chkI2cReportDis.Checked = False

        ' Closing with Cancel makes FormClosed skip all writing, and FormClosed also returns on
        ' Nothing.
        If ScanCodeEntry Is Nothing = True Then
            DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            ' The top two Flag bits pick the mode: 01 is function, 10 macro, 11 numlock-shift and
            ' 00 normal. Example: Flag &H92 And &HC0 is &H80, so macro, and &H92 And &H30 is &H10,
            ' which selects macro type 1.
            If (ScanCodeEntry.Flag And &HC0) = &H40 Then
                rbFunctionKey.Checked = True
                chkMake0.Checked = (ScanCodeEntry.USBCode1 And 1) = 1
                chkMake2.Checked = (ScanCodeEntry.USBCode1 And 4) = 4
                chkBreak0.Checked = (ScanCodeEntry.USBCode1 And &H10) = &H10
                chkBreak2.Checked = (ScanCodeEntry.USBCode1 And &H40) = &H40
                ' Each stored byte must be below its list's item count, or the ComboBox raises
                ' ArgumentOutOfRangeException. The parameter lists accept any byte, but the
                ' function lists are only as long as the name table.
                cboFunc0Param.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboFunc2Param.SelectedIndex = ScanCodeEntry.PS2Set3Code
                cboFunc0.SelectedIndex = ScanCodeEntry.USBCode0
                cboFunc2.SelectedIndex = ScanCodeEntry.PS2Set2Code
            ElseIf (ScanCodeEntry.Flag And &HC0) = &H80 Then
                ' The value &H30 matches no case and keeps macro type 0 from the defaults.
                Select Case (ScanCodeEntry.Flag And &H30)
                    Case 0
                        cboMacroType.SelectedIndex = 0
                    Case &H10
                        cboMacroType.SelectedIndex = 1
                    Case &H20
                        cboMacroType.SelectedIndex = 2
                End Select
                rbMacroKey.Checked = True
                cboKey0.SelectedIndex = ScanCodeEntry.USBCode1
                cboKey1.SelectedIndex = ScanCodeEntry.USBCode0
                cboKey2.SelectedIndex = ScanCodeEntry.PS2Set1Code
                cboKey3.SelectedIndex = ScanCodeEntry.PS2Set2Code
                cboKey4.SelectedIndex = ScanCodeEntry.PS2Set3Code
            ElseIf (ScanCodeEntry.Flag And &HC0) = &HC0 Then
                rbNumlockShift.Checked = True
                ' Only USBCode1 and USBCode0 are read, matching what FormClosed writes for this
                ' mode.
                cboNumlockShiftOffKey.SelectedIndex = ScanCodeEntry.USBCode1
                cboNumlockShiftOnKey.SelectedIndex = ScanCodeEntry.USBCode0
            Else
                rbNormalKey.Checked = True
                ' Each flag bit is decoded into its check box, mirroring the bits FormClosed sets.
                If (ScanCodeEntry.Flag And &H8) <> 0 Then
                    chkPS2Set12E0.Checked = True
                Else
                    chkPS2Set12E0.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H4) <> 0 Then
                    chkPS2Set12NotTypematic.Checked = True
                Else
                    chkPS2Set12NotTypematic.Checked = False
                End If
                If (ScanCodeEntry.Flag And &H1) <> 0 Then
                    chkPS2Set12ShiftNumlock.Checked = True
                Else
                    chkPS2Set12ShiftNumlock.Checked = False
                End If

                ' A page value of &HC0 matches no case and keeps Page 7 from the defaults.
                Select Case (ScanCodeEntry.USBCode1 And &HC0)
                    Case &H40
                        rbPage1.Checked = True
                    Case &H80
                        rbPageC.Checked = True
                    Case &H0
                        rbPage7.Checked = True
                End Select
                If (ScanCodeEntry.USBCode1 And &H10) = &H10 Then
                    chkUsbReportDis.Checked = True
                End If
                ' Only the low nibble goes to the hex box, because FormClosed rebuilds the upper
                ' bits from the radios and the check box.
                hexUSBCodeHigh.Value = (ScanCodeEntry.USBCode1 And &HF)
                hexUSBCodeLow.Value = ScanCodeEntry.USBCode0

                Select Case (ScanCodeEntry.PS2Set1Code And &HC0)
                    Case &H40
                        rbI2cPage1.Checked = True
                    Case &H80
                        rbI2cPageC.Checked = True
                    Case &H0
                        rbI2cPage7.Checked = True
                End Select
                If (ScanCodeEntry.PS2Set1Code And &H10) = &H10 Then
                    chkI2cReportDis.Checked = True
                End If
                ' The I2C byte in PS2Set1Code is split the same way as the USB high byte: page
                ' bits to the radios, bit 4 to the check box and the nibble to the hex box.
                hexPS2Set1.Value = ScanCodeEntry.PS2Set1Code And &HF
                hexPS2Set3.Value = ScanCodeEntry.PS2Set3Code
                hexPS2Set2.Value = ScanCodeEntry.PS2Set2Code
            End If
        End If
        ' Checking an already-checked radio raises no CheckedChanged, so this call makes sure the
        ' macro panel is shown when macro mode is selected. In the other modes the handler's check
        ' fails and it does nothing.
        rbMacroKey_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Each of the four mode handlers acts only when its own radio becomes checked. It shows one
    ''' panel and hides the other three. The event raised by the previous radio being unchecked
    ''' changes nothing.
    ''' </summary>
    Private Sub rbMacroKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMacroKey.CheckedChanged
        If rbMacroKey.Checked = True Then
            pnlMacro.Visible = True
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbFunctionKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFunctionKey.CheckedChanged
        If rbFunctionKey.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = True
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbNormalKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNormalKey.CheckedChanged
        If rbNormalKey.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = False
            pnlNormal.Visible = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    End Sub

    Private Sub rbNumlockShift_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNumlockShift.CheckedChanged
        If rbNumlockShift.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNumlockShift.Visible = True
            pnlNormal.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The parameter list appears only when the selected function name contains "#" after its first
    ''' character. IndexOf returns 0 for a leading "#", which also hides it.
    ''' </summary>
    Private Sub cboFunc0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFunc0.SelectedIndexChanged
        If cboFunc0.SelectedItem.ToString.IndexOf("#") > 0 Then
            cboFunc0Param.Visible = True
        Else
            cboFunc0Param.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the second function and its parameter list.
    ''' </summary>
    Private Sub cboFunc2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFunc2.SelectedIndexChanged
        If cboFunc2.SelectedItem.ToString.IndexOf("#") > 0 Then
            cboFunc2Param.Visible = True
        Else
            cboFunc2Param.Visible = False
        End If
    End Sub
End Class
