' Tests of the main window as the program joins it: its tabs, its File menu's table files, the
' matrix buttons and the macro/function key rows.
Public Class FrmFormatABTests
    Implements IDisposable

    ''' <summary>
    ''' A new random folder under the temp path for each instance of the class; Dispose deletes it
    ''' with every table file written in it.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Every window a test opens is kept here so that Dispose can dispose it.
    ''' </summary>
    Private ReadOnly Windows As New System.Collections.Generic.List(Of FrmFormatAB)

    Public Sub New()
        Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Window In Windows
            Window.Dispose()
        Next
        Directory.Delete(Folder, True)
    End Sub

    ' A main window, shown so that its buttons can be clicked.
    Private Function NewWindow() As FrmFormatAB
        Dim Window As New FrmFormatAB()
        Windows.Add(Window)
        ' Show is needed so that the window's buttons can be clicked at all.
        Window.Show()
        Return Window
    End Function

    ' Writes a table file with the given bytes set, the rest zero.
    Private Function TableFile(ByVal Name As String, ByVal ParamArray OffsetsAndValues() As Integer) As String
        ' Exactly FileLength bytes, so OpenTable and ImportMatrices accept the file.
        Dim Data(CFormatAB.FileLength - 1) As Byte
        ' Pairs of offset and value: (&H40, &H46, &H41, &H87) sets two bytes.
        For i = 0 To OffsetsAndValues.Length - 1 Step 2
            Data(OffsetsAndValues(i)) = CByte(OffsetsAndValues(i + 1))
        Next
        File.WriteAllBytes(Path.Combine(Folder, Name), Data)
        Return Path.Combine(Folder, Name)
    End Function

    Private Function Save(ByVal Window As FrmFormatAB) As String
        Dim Name As String = Path.Combine(Folder, Path.GetRandomFileName())
        Window.SaveTable(Name)
        Return Name
    End Function

    ' Clicks a button of the window as a user does: on its own tab.
    Private Shared Sub Click(ByVal Window As FrmFormatAB, ByVal Button As Button)
        ' Walks up the parents to the enclosing TabPage; a button outside any tab page would run
        ' past the form and throw.
        Dim Page As Control = Button
        While TypeOf Page IsNot TabPage
            Page = Page.Parent
        End While
        ' PerformClick raises Click only when the button can be selected, which needs its tab
        ' showing.
        Window.tabFAB.SelectedTab = CType(Page, TabPage)
        Button.PerformClick()
    End Sub

    Private Shared Function Cell(ByVal Window As FrmFormatAB, ByVal N As Integer, ByVal Index As Integer) As UCFABMatrix0Key
        Dim Page = {Window.tpgMatrix0, Window.tpgMatrix1, Window.tpgMatrix2, Window.tpgMatrix3}(N)
        ' The Tag is the cell index in hex, e.g. "9F" for &H9F; Single throws unless exactly one
        ' cell matches.
        Return Page.Controls.OfType(Of UCFABMatrix0Key)().Single(Function(c) c.Tag.ToString = Hex(Index))
    End Function

    Private Shared Function Row(ByVal Window As FrmFormatAB, ByVal Code As Integer) As UCFABMacroKey
        ' The row Tag holds the SK code in decimal, e.g. 200; the rows are searched across every
        ' tab.
        Return Window.tabFAB.TabPages.Cast(Of TabPage)().SelectMany(Function(p) p.Controls.OfType(Of UCFABMacroKey)()).First(Function(r) CInt(r.Tag) = Code)
    End Function

    <Fact>
    Public Sub NewWindowShowsTwelveTabsAndANewTable()
        Dim Window = NewWindow()
        Assert.Equal({"Header Registers", "SFunc", "Matrix 0", "Matrix 1", "Matrix 2", "Matrix 3", "MacroFuncKey 0", "MacroFuncKey 1", "MacroFuncKey 2", "MacroFuncKey 3", "MacroFuncKey 4", "MacroFuncKey 5"},
                     Window.tabFAB.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        ' A new table has Format ID &HAB in header byte 0 and zero elsewhere.
        Assert.Equal("AB", Window.hexFormatID.Text)
        Assert.Equal("0", Window.hexMfrData0.Text)
    End Sub

    <Fact>
    Public Sub TheCopyKeyInAFieldIsLeftToTheField()
        Dim Window = NewWindow()
        ' A key that the window's menu takes as a shortcut never reaches the focused field.
        Dim ProcessCmdKey = GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' False means the window did not use Ctrl+C as a shortcut, so the key reaches the text
        ' box.
        Assert.False(CBool(ProcessCmdKey.Invoke(Window.hexMfrData0, New Object() {New Message(), Keys.Control Or Keys.C})))
    End Sub

    <Fact>
    Public Sub HeaderAndSFuncValuesAreSavedAtTheirOffsetsAndComeBackOnOpen()
        Dim Window = NewWindow()
        Window.hexMfrData5.Value = &H5A
        Window.cboLFnMode.SelectedIndex = 2
        Window.chkLfnPowerOn.Checked = True
        Window.hexPWMFlags.Value = &H31
        Window.chkPWMAutoKeyOn.Checked = False
        Window.chkPWMAutoOffEn.Checked = True
        Dim Name = Save(Window)
        Dim Data = File.ReadAllBytes(Name)
        Assert.Equal(CFormatAB.FileLength, Data.Length)
        ' MfrData5 lands at &HD. LFn mode 2 with power-on gives &H82 at &H40. The typed &H31 is
        ' saved at &H57 as &H38, because the check boxes override their bits of the typed byte.
        Assert.Equal(&H5A, Data(&HD))
        Assert.Equal(&H82, Data(&H40))
        Assert.Equal(&H38, Data(&H57))

        ' New resets the table to zero, so the value read back afterwards must come from the saved
        ' file.
        Window.mnuNew.PerformClick()
        Assert.Equal(0L, Window.hexMfrData5.Value)
        Dim Reopened = NewWindow()
        Reopened.OpenTable(Name)
        Assert.Equal(&H5AL, Reopened.hexMfrData5.Value)
        Assert.Equal(2, Reopened.cboLFnMode.SelectedIndex)
        Assert.True(Reopened.chkLfnPowerOn.Checked)
        Assert.Equal("38", Reopened.hexPWMFlags.Text)
        Assert.Equal({False, False, False, True}, {Reopened.chkPWMAutoKeyOn.Checked, Reopened.chkPWMAutoPorOn.Checked, Reopened.chkPWM_PWMInverted.Checked, Reopened.chkPWMAutoOffEn.Checked})
    End Sub

    <Fact>
    Public Sub AModeThatTheListLacksShowsNoSelectionAndSaveKeepsItsBits()
        Dim Window = NewWindow()
        ' The bits beside the mode and the power-on bit stay as read.
        Window.OpenTable(TableFile("modes", &H40, &H46, &H41, &H87))
        ' &H87 has power-on set and mode 3, which the list lacks, so nothing is selected.
        Assert.Equal(-1, Window.cboRFnMode.SelectedIndex)
        Assert.True(Window.chkRfnPowerOn.Checked)
        Window.cboLFnMode.SelectedIndex = 1
        Dim Data = File.ReadAllBytes(Save(Window))
        ' &H46 keeps &H44 and takes mode 1, giving &H45; &H87 is saved unchanged.
        Assert.Equal({&H45, &H87}, {CInt(Data(&H40)), CInt(Data(&H41))})
    End Sub

    <Fact>
    Public Sub AFileOfAnotherLengthIsRefusedAndTheTableStays()
        Dim Window = NewWindow()
        Window.hexMfrData0.Value = 7
        Cell(Window, 0, 3).SelectedIndex = 5
        Dim Short10 = Path.Combine(Folder, "short")
        File.WriteAllBytes(Short10, New Byte(9) {})
        ' Both calls must throw before they change anything, as the two asserts that follow check.
        Assert.Throws(Of InvalidDataException)(Sub() Window.OpenTable(Short10))
        Assert.Throws(Of InvalidDataException)(Sub() Window.ImportMatrices(Short10))
        Assert.Equal(7L, Window.hexMfrData0.Value)
        Assert.Equal(5, Cell(Window, 0, 3).SelectedIndex)
    End Sub

    <Fact>
    Public Sub ImportTakesTheFourMatricesOnly()
        Dim Window = NewWindow()
        Window.hexMfrData0.Value = &H22
        Window.OpenTable(TableFile("own", &H2F4, &H82))
        ' OpenTable replaced the header, so the value is set again to show that Import leaves it
        ' alone.
        Window.hexMfrData0.Value = &H22
        ' The other file sets header byte 8, cell 5 of matrices 0-2, cell &H9F of matrix 3 and the
        ' first scan code entry; only the matrix bytes may arrive.
        Window.ImportMatrices(TableFile("other", &H8, &H11, &H74 + 5, 4, &H74 + 160 + 5, 5, &H74 + 320 + 5, 6, &H74 + 480 + &H9F, 7, &H2F4, &H40))
        Assert.Equal({4, 5, 6, 0}, Enumerable.Range(0, 4).Select(Function(N) Cell(Window, N, 5).SelectedIndex).ToArray())
        Assert.Equal(7, Cell(Window, 3, &H9F).SelectedIndex)
        Dim Data = File.ReadAllBytes(Save(Window))
        Assert.Equal(&H22, Data(&H8))
        Assert.Equal(&H82, Data(&H2F4))
        Assert.Equal(7, Data(&H74 + 480 + &H9F))
    End Sub

    <Fact>
    Public Sub ACellChoiceIsSavedAtItsOffsetAndComesBackOnOpen()
        Dim Window = NewWindow()
        Cell(Window, 1, &H9E).SelectedIndex = &H29
        Dim Name = Save(Window)
        ' Matrix 1 starts at &H74 + 160, so cell &H9E is at byte 434.
        Assert.Equal(&H29, File.ReadAllBytes(Name)(&H74 + 160 + &H9E))
        Dim Reopened = NewWindow()
        Reopened.OpenTable(Name)
        Assert.Equal(&H29, Cell(Reopened, 1, &H9E).SelectedIndex)
        ' Index &H29 is Esc in the SK key names.
        Assert.Equal("Esc", Cell(Reopened, 1, &H9E).Text)
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(3)>
    Public Sub ClearSetsItsMatrixToZero(ByVal N As Integer)
        Dim Window = NewWindow()
        Cell(Window, N, 0).SelectedIndex = 4
        Cell(Window, N, &H9F).SelectedIndex = 4
        ' A cell of another matrix, to show that Clear touches its own matrix only.
        Cell(Window, 3 - N, 0).SelectedIndex = 4
        Click(Window, CType(Window.tabFAB.Controls.Find("btnClearMatrix" & N, True).Single(), Button))
        Assert.Equal({0, 0, 4}, {Cell(Window, N, 0).SelectedIndex, Cell(Window, N, &H9F).SelectedIndex, Cell(Window, 3 - N, 0).SelectedIndex})
    End Sub

    <Theory>
    <InlineData("btnCopyToMatrix1", 0, 1)>
    <InlineData("btnCopyToMatrix2", 0, 2)>
    <InlineData("btnCopyToMatrix3", 0, 3)>
    <InlineData("btnCopyMatrix2To3", 2, 3)>
    Public Sub CopyCopiesOneMatrixToAnother(ByVal Button As String, ByVal FromMatrix As Integer, ByVal ToMatrix As Integer)
        Dim Window = NewWindow()
        For N = 0 To 3
            Cell(Window, N, 0).SelectedIndex = 10 + N
            Cell(Window, N, &H9F).SelectedIndex = 20 + N
        Next
        Click(Window, CType(Window.tabFAB.Controls.Find(Button, True).Single(), Button))
        For N = 0 To 3
            ' Only the target matrix takes the source's values; the others keep their own.
            Dim Source = If(N = ToMatrix, FromMatrix, N)
            Assert.Equal({10 + Source, 20 + Source}, {Cell(Window, N, 0).SelectedIndex, Cell(Window, N, &H9F).SelectedIndex})
        Next
    End Sub

    <Fact>
    Public Sub AnEntryEditedFromItsRowIsSavedAtItsOffsetAndComesBackOnOpen()
        Dim Window = NewWindow()
        ' ShowDialog blocks the click until the dialog closes, so a timer, which still ticks
        ' during the modal loop, finds the visible dialog and works it.
        Dim Timer As New Timer() With {.Interval = 50}
        AddHandler Timer.Tick, Sub()
                                   Dim Dialog = Application.OpenForms.OfType(Of FrmEditMacroFunc)().FirstOrDefault(Function(f) f.Visible)
                                   If Dialog Is Nothing Then Exit Sub
                                   Timer.Stop()
                                   Dialog.rbMacroKey.Checked = True
                                   Dialog.cboKey0.SelectedIndex = &H74
                                   Dialog.cboKey1.SelectedIndex = &H4
                                   Dialog.btnOK.PerformClick()
                               End Sub
        Timer.Start()
        Click(Window, Row(Window, 200).btnEdit)
        Timer.Dispose()
        Assert.Equal({"LCtrl", "A", "None"}, Row(Window, 200).lblKeys.Take(3).Select(Function(l) l.Text).ToArray())
        Dim Name = Save(Window)
        ' SK code 200 is entry 76, at byte &H2F4 + 456 = 1212.
        Dim Offset = &H2F4 + (200 - &H7C) * 6
        ' Two keys set in a macro give the flag &H82.
        Assert.Equal(New Byte() {&H82, &H74, &H4, 0, 0, 0}, File.ReadAllBytes(Name).Skip(Offset).Take(6).ToArray())
        Dim Reopened = NewWindow()
        Reopened.OpenTable(Name)
        Assert.Equal(&H74, Row(Reopened, 200).ScanCodeEntry.USBCode1)
        Assert.Equal("LCtrl", Row(Reopened, 200).lblKeys(0).Text)
    End Sub

    <Fact>
    Public Sub AMacroRowShowsKeyNamesAndOtherTypesTheirBytesInHex()
        Dim Window = NewWindow()
        Dim Offset = &H2F4 + (&H80 - &H7C) * 6
        ' Entry &H80 is at byte 780 and entry &H81 follows six bytes later.
        Window.OpenTable(TableFile("rows", Offset, &H82, Offset + 1, &H28, Offset + 2, &H7C, Offset + 6, &HC0, Offset + 7, &H40, Offset + 8, &H2A))
        Assert.Equal("80", Row(Window, &H80).lblCode.Text)
        ' &H7C has no name, so it shows as "SKKey7C".
        Assert.Equal({"Enter", "SKKey7C", "None", "None", "None"}, Row(Window, &H80).lblKeys.Select(Function(l) l.Text).ToArray())
        ' Flag &HC0 is not a macro, so the bytes show in hex, with zero as "0".
        Assert.Equal({"40", "2A", "0", "0", "0"}, Row(Window, &H81).lblKeys.Select(Function(l) l.Text).ToArray())
    End Sub
End Class
