' Tests of the macro/function key dialog as its callers use it: set ScanCodeEntry, show it modally,
' choose values in its controls, close it, read the entry.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmEditMacroFuncTests
    ' Shows the dialog on the entry, lets Choose set its controls, closes it with OK (or Cancel) and
    ' returns the entry.
    Friend Shared Function EditEntry(ByVal Entry As CFormatAB.CScanCodeEntry, ByVal Choose As Action(Of FrmEditMacroFunc), Optional ByVal Accept As Boolean = True) As CFormatAB.CScanCodeEntry
        ' Using disposes the dialog once ShowDialog returns, but the entry object outlives it, and
        ' the tests read the dialog's changes from that same object.
        Using Dialog As New FrmEditMacroFunc()
            Dialog.ScanCodeEntry = Entry
            ' ShowDialog blocks until the dialog closes, so the choices and the closing click must
            ' run from the Shown handler; without the click the test would never return.
            AddHandler Dialog.Shown, Sub()
                                         Choose(Dialog)
                                         If Accept Then Dialog.btnOK.PerformClick() Else Dialog.btnCancel.PerformClick()
                                     End Sub
            Dialog.ShowDialog()
        End Using
        Return Entry
    End Function

    ''' <summary>
    ''' Takes the six bytes in file order, so each InlineData row reads as the entry stands in the
    ''' table file.
    ''' </summary>
    Friend Shared Function NewEntry(ByVal Flag As Byte, ByVal USBCode1 As Byte, ByVal USBCode0 As Byte, ByVal PS2Set1Code As Byte, ByVal PS2Set2Code As Byte, ByVal PS2Set3Code As Byte) As CFormatAB.CScanCodeEntry
        Return New CFormatAB.CScanCodeEntry() With {.Flag = Flag, .USBCode1 = USBCode1, .USBCode0 = USBCode0, .PS2Set1Code = PS2Set1Code, .PS2Set2Code = PS2Set2Code, .PS2Set3Code = PS2Set3Code}
    End Function

    ''' <summary>
    ''' Compares all six bytes at once, in file order, so a failure shows the whole entry.
    ''' </summary>
    Private Shared Sub AssertEntry(ByVal Expected As Byte(), ByVal Entry As CFormatAB.CScanCodeEntry)
        Assert.Equal(Expected, New Byte() {Entry.Flag, Entry.USBCode1, Entry.USBCode0, Entry.PS2Set1Code, Entry.PS2Set2Code, Entry.PS2Set3Code})
    End Sub

    ''' <summary>
    ''' In the expected flags, bits 7-6 are 10 (a macro, as UCFABMacroKey tests them), the macro
    ''' type sits in bits 5-4 and the low bits count the keys up to the last one set: type 1 with
    ''' key 4 set gives &amp;H95, type 0 with only key 1 set gives &amp;H82.
    ''' </summary>
    <Theory>
    <InlineData(0, 0, &H82)>
    <InlineData(1, 4, &H95)>
    <InlineData(2, 4, &HA5)>
    Public Sub MacroStoresKeysAndCodeTypeInFlag(ByVal MacroType As Integer, ByVal Key4 As Integer, ByVal Flag As Integer)
        ' Key 0 is left zero: the code type still counts up to the last key that is set.
        Dim Entry = EditEntry(NewEntry(0, 9, 9, 9, 9, 9), Sub(Dialog)
                                                              Dialog.rbMacroKey.Checked = True
                                                              Dialog.cboMacroType.SelectedIndex = MacroType
                                                              Dialog.cboKey1.SelectedIndex = &H4
                                                              Dialog.cboKey4.SelectedIndex = Key4
                                                          End Sub)
        ' Keys 0, 2 and 3 come back zero although the starting entry held 9, so every key byte is
        ' rewritten from the lists.
        AssertEntry(New Byte() {CByte(Flag), 0, 4, 0, 0, CByte(Key4)}, Entry)
    End Sub

    <Fact>
    Public Sub FunctionKeyStoresMakeBreakBitsFunctionsAndParameters()
        ' Expected: Flag &H40 (bits 7-6 = 01), the make 0 and break 2 boxes together in USBCode1
        ' as &H41, then function 0 (6), its parameter (3) and function 2 (4) in the next three
        ' bytes; the unset last byte stays 0.
        Dim Entry = EditEntry(NewEntry(0, 0, 0, 0, 0, 0), Sub(Dialog)
                                                              Dialog.rbFunctionKey.Checked = True
                                                              Dialog.chkMake0.Checked = True
                                                              Dialog.chkBreak2.Checked = True
                                                              Dialog.cboFunc0.SelectedIndex = 6
                                                              Dialog.cboFunc0Param.SelectedIndex = 3
                                                              Dialog.cboFunc2.SelectedIndex = 4
                                                          End Sub)
        AssertEntry(New Byte() {&H40, &H41, 6, 3, 4, 0}, Entry)
    End Sub

    <Fact>
    Public Sub NumlockShiftStoresOffAndOnKeysAndZeroesTheRest()
        ' The starting 7s in the three PS2 bytes must come back as 0, so this type clears what it
        ' does not use.
        Dim Entry = EditEntry(NewEntry(0, 0, 0, 7, 7, 7), Sub(Dialog)
                                                              Dialog.rbNumlockShift.Checked = True
                                                              Dialog.cboNumlockShiftOffKey.SelectedIndex = &H5F
                                                              Dialog.cboNumlockShiftOnKey.SelectedIndex = &H4A
                                                          End Sub)
        AssertEntry(New Byte() {&HC0, &H5F, &H4A, 0, 0, 0}, Entry)
    End Sub

    <Fact>
    Public Sub NormalKeyStoresFlagBitsPagesAndReportDisable()
        ' The entry starts as a macro (&H80); the expected Flag &H09 has bits 7-6 = 00, so
        ' switching type replaces the old type bits.
        Dim Entry = EditEntry(NewEntry(&H80, 0, 0, 0, 0, 0), Sub(Dialog)
                                                                 Dialog.rbNormalKey.Checked = True
                                                                 Dialog.chkPS2Set12E0.Checked = True
                                                                 Dialog.chkPS2Set12ShiftNumlock.Checked = True
                                                                 Dialog.rbPage1.Checked = True
                                                                 ' &H23 typed with page 1 and report disable is
                                                                 ' stored as &H53; &HC5 with I2C page C and report
                                                                 ' disable is stored as &H95.
                                                                 Dialog.hexUSBCodeHigh.Value = &H23
                                                                 Dialog.chkUsbReportDis.Checked = True
                                                                 Dialog.hexUSBCodeLow.Value = &H2A
                                                                 Dialog.rbI2cPageC.Checked = True
                                                                 Dialog.hexPS2Set1.Value = &HC5
                                                                 Dialog.chkI2cReportDis.Checked = True
                                                                 Dialog.hexPS2Set2.Value = &H12
                                                                 Dialog.hexPS2Set3.Value = &H34
                                                             End Sub)
        ' Both high codes keep their low nibble.
        AssertEntry(New Byte() {&H9, &H53, &H2A, &H95, &H12, &H34}, Entry)
    End Sub

    <Fact>
    Public Sub NormalKeyI2cHighCodeDoesNotTurnOnReportDisable()
        ' &H1A typed with report disable left off is stored as &HA: the typed high nibble is
        ' dropped.
        Dim Entry = EditEntry(NewEntry(0, 0, 0, 0, 0, 0), Sub(Dialog)
                                                              Dialog.rbNormalKey.Checked = True
                                                              Dialog.hexPS2Set1.Value = &H1A
                                                          End Sub)
        AssertEntry(New Byte() {0, 0, 0, &HA, 0, 0}, Entry)
        ' The second pass closes with Cancel and only reads what the controls show for the stored
        ' entry.
        Dim ReportDisable As Boolean = True, High As Long
        EditEntry(Entry, Sub(Dialog)
                             ReportDisable = Dialog.chkI2cReportDis.Checked
                             High = Dialog.hexPS2Set1.Value
                         End Sub, False)
        ' The stored &HA comes back as &HA with report disable off, so the dropped nibble turns
        ' into neither a stored bit nor a checked box.
        Assert.False(ReportDisable)
        Assert.Equal(&HAL, High)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheEntryUntouched()
        ' The type and a key both change before Cancel, yet all six bytes must stay as they were.
        Dim Entry = EditEntry(NewEntry(&H82, 4, 5, 0, 0, 0), Sub(Dialog)
                                                                 Dialog.rbNumlockShift.Checked = True
                                                                 Dialog.cboNumlockShiftOffKey.SelectedIndex = 9
                                                             End Sub, False)
        AssertEntry(New Byte() {&H82, 4, 5, 0, 0, 0}, Entry)
    End Sub

    ''' <summary>
    ''' One row per entry type: &amp;H93 and &amp;HA2 are macros (bits 7-6 = 10), &amp;H40 a
    ''' function key, &amp;HC0 a numlock shift and &amp;HD a normal key with flag bits set.
    ''' </summary>
    <Theory>
    <InlineData(&H93, 4, 5, 6, 0, 0)>
    <InlineData(&HA2, 4, 5, 0, 0, 0)>
    <InlineData(&H40, &H55, 7, 2, 6, 9)>
    <InlineData(&HC0, &H5F, &H4A, 0, 0, 0)>
    <InlineData(&HD, &H9A, &H2A, &H55, &H12, &H34)>
    Public Sub AnEntryLoadsIntoTheControlsAndComesBackUnchangedOnOK(ByVal Flag As Integer, ByVal USBCode1 As Integer, ByVal USBCode0 As Integer, ByVal PS2Set1Code As Integer, ByVal PS2Set2Code As Integer, ByVal PS2Set3Code As Integer)
        Dim Expected As Byte() = {CByte(Flag), CByte(USBCode1), CByte(USBCode0), CByte(PS2Set1Code), CByte(PS2Set2Code), CByte(PS2Set3Code)}
        ' With nothing chosen, OK must write back exactly the bytes the controls were loaded from.
        Dim Entry = EditEntry(NewEntry(Expected(0), Expected(1), Expected(2), Expected(3), Expected(4), Expected(5)), Sub(Dialog)
                                                                                                                     End Sub)
        AssertEntry(Expected, Entry)
    End Sub
End Class
