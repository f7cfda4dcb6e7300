''' <summary>
''' The main window's code: it shows one Format AB table on its tabs and joins the File and Help
''' menus and the matrix buttons to it.
''' </summary>
Partial Class FrmFormatAB
    ' The table that the tabs show, and the file it was last opened from or saved to.
    Private Table As CFormatAB
    Private TableFileName As String
    ' The hex boxes of the header (offsets &H00-&H3F) and of the SFunc registers from &H42 on.
    Private HeaderBoxes() As UCHexTextBox
    Private SFuncBoxes() As UCHexTextBox
    ' The PWM Flags boxes, bit 0 first.
    Private PWMFlagBoxes() As System.Windows.Forms.CheckBox
    ' MatrixCells(N, i) shows byte i of matrix N.
    Private MatrixCells(3, 159) As UCFABMatrix0Key
    Private MacroKeys As New System.Collections.Generic.List(Of UCFABMacroKey)

    Public Sub New()
        Dim N As Integer
        InitializeComponent()
        HeaderBoxes = New UCHexTextBox() {
            hexFormatID, hexReserved00, hexReserved01, hexReserved02, hexReserved03, hexReserved04,
            hexReserved05, hexReserved06, hexMfrData0, hexMfrData1, hexMfrData2, hexMfrData3,
            hexMfrData4, hexMfrData5, hexMfrData6, hexMfrData7, hexMfrData8, hexMfrData9,
            hexMfrData10, hexMfrData11, hexMfrData12, hexMfrData13, hexMfrData14, hexMfrData15,
            hexMfrData16, hexMfrData17, hexMfrData18, hexMfrData19, hexReserved10, hexReserved11,
            hexReserved12, hexReserved13, hexReserved14, hexReserved15, hexReserved16,
            hexReserved17, hexDebounceDownTime, hexDebounceUpTime, hexReserved20, hexReserved21,
            hexCol00GhostDisabled, hexCol01GhostDisabled, hexCol02GhostDisabled,
            hexCol03GhostDisabled, hexCol04GhostDisabled, hexCol05GhostDisabled,
            hexCol06GhostDisabled, hexCol07GhostDisabled, hexCol08GhostDisabled,
            hexCol09GhostDisabled, hexCol10GhostDisabled, hexCol11GhostDisabled,
            hexCol12GhostDisabled, hexCol13GhostDisabled, hexCol14GhostDisabled,
            hexCol15GhostDisabled, hexCol16GhostDisabled, hexCol17GhostDisabled,
            hexCol18GhostDisabled, hexCol19GhostDisabled, hexLedSpecialEnL, hexLedSpecialEnH,
            hexI2cConfigL, hexI2cConfigH}
        SFuncBoxes = New UCHexTextBox() {
            hexSFuncReserved0_0, hexSFuncReserved0_1, hexSFuncReserved0_2, hexSFuncReserved0_3,
            hexSFuncReserved0_4, hexSFuncReserved0_5, hexSFuncReserved0_6, hexSFuncReserved0_7,
            hexSFuncReserved0_8, hexSFuncReserved0_9, hexSFuncReserved0_10, hexSFuncReserved0_11,
            hexSFuncReserved0_12, hexSFuncReserved0_13, hexSFuncReserved0_14, hexSFuncReserved0_15,
            hexSFuncReserved0_16, hexSFuncReserved0_17, hexPWMOnDuty, hexPWMPeriod, hexPWMStep,
            hexPWMFlags, hexPWMAutoOffTimeH, hexPWMAutoOffTimeL, hexSFuncReserved1_0,
            hexSFuncReserved1_1, hexSFuncReserved1_2, hexSFuncReserved1_3, hexSFuncReserved1_4,
            hexSFuncReserved1_5, hexSFuncReserved1_6, hexSFuncReserved1_7, hexSFuncReserved1_8,
            hexSFuncReserved1_9, hexSFuncReserved1_10, hexSFuncReserved1_11, hexSFuncReserved1_12,
            hexSFuncReserved1_13, hexSFuncReserved1_14, hexSFuncReserved1_15, hexSFuncReserved1_16,
            hexSFuncReserved1_17, hexSFuncReserved1_18, hexSFuncReserved1_19, hexSFuncReserved1_20,
            hexSFuncReserved1_21, hexSFuncReserved1_22, hexSFuncReserved1_23, hexSFuncReserved1_24,
            hexSFuncReserved1_25}
        PWMFlagBoxes = New System.Windows.Forms.CheckBox() {chkPWMAutoKeyOn, chkPWMAutoPorOn, chkPWM_PWMInverted, chkPWMAutoOffEn}
        For N = 0 To 3
            For Each Cell As System.Windows.Forms.Control In New System.Windows.Forms.TabPage() {tpgMatrix0, tpgMatrix1, tpgMatrix2, tpgMatrix3}(N).Controls
                If TypeOf Cell Is UCFABMatrix0Key Then
                    MatrixCells(N, CInt("&H" + Cell.Tag.ToString)) = CType(Cell, UCFABMatrix0Key)
                End If
            Next
        Next
        For Each Page As System.Windows.Forms.TabPage In New System.Windows.Forms.TabPage() {tpgMacroKeys0, tpgMacroKeys1, tpgMacroKeys2, tpgMacroKeys3, tpgMacroKeys4, tpgMacroKeys5}
            For Each Row As System.Windows.Forms.Control In Page.Controls
                If TypeOf Row Is UCFABMacroKey Then
                    MacroKeys.Add(CType(Row, UCFABMacroKey))
                End If
            Next
        Next
        ShowTable(New CFormatAB())
    End Sub

    ''' <summary>Makes a table the current one and shows it on every tab.</summary>
    Private Sub ShowTable(ByVal NewTable As CFormatAB)
        Dim i As Integer
        Table = NewTable
        For i = 0 To HeaderBoxes.Length - 1
            HeaderBoxes(i).Value = Table.Header(i)
        Next
        ShowFnMode(cboLFnMode, chkLfnPowerOn, Table.SFunc(0))
        ShowFnMode(cboRFnMode, chkRfnPowerOn, Table.SFunc(1))
        For i = 0 To SFuncBoxes.Length - 1
            SFuncBoxes(i).Value = Table.SFunc(i + 2)
        Next
        ShowMatrices(Table)
        For Each Row As UCFABMacroKey In MacroKeys
            Row.ScanCodeEntry = Table.ScanCodeEntry(CInt(Row.Tag))
        Next
    End Sub

    ''' <summary>Shows the four matrices of a table in the matrix cells.</summary>
    Private Sub ShowMatrices(ByVal Source As CFormatAB)
        Dim N As Integer
        Dim i As Integer
        For N = 0 To 3
            For i = 0 To 159
                MatrixCells(N, i).SelectedIndex = Source.Matrix(N)(i)
            Next
        Next
    End Sub

    ' An LFn/RFn byte: bits 0-1 the mode's list index, bit 7 On When Power On. A mode that the list
    ' lacks shows no selection.
    Private Sub ShowFnMode(ByVal Mode As System.Windows.Forms.ComboBox, ByVal PowerOn As System.Windows.Forms.CheckBox, ByVal Value As Byte)
        If (Value And 3) < Mode.Items.Count Then
            Mode.SelectedIndex = Value And 3
        Else
            Mode.SelectedIndex = -1
        End If
        PowerOn.Checked = (Value And &H80) <> 0
    End Sub

    ' The LFn/RFn byte that the controls show. Bits 2-6 stay as read, and so do bits 0-1 while the
    ' list shows no mode.
    Private Function FnModeByte(ByVal Mode As System.Windows.Forms.ComboBox, ByVal PowerOn As System.Windows.Forms.CheckBox, ByVal Value As Byte) As Byte
        Dim Result As Integer = Value And &H7F
        If Mode.SelectedIndex >= 0 Then
            Result = (Value And &H7C) Or Mode.SelectedIndex
        End If
        If PowerOn.Checked = True Then
            Result = Result Or &H80
        End If
        Return CByte(Result)
    End Function

    ''' <summary>Writes what every tab shows to the table, then the table to a file.</summary>
    Friend Sub SaveTable(ByVal FileName As String)
        Dim N As Integer
        Dim i As Integer
        For i = 0 To HeaderBoxes.Length - 1
            Table.Header(i) = CByte(HeaderBoxes(i).Value)
        Next
        Table.SFunc(0) = FnModeByte(cboLFnMode, chkLfnPowerOn, Table.SFunc(0))
        Table.SFunc(1) = FnModeByte(cboRFnMode, chkRfnPowerOn, Table.SFunc(1))
        For i = 0 To SFuncBoxes.Length - 1
            Table.SFunc(i + 2) = CByte(SFuncBoxes(i).Value)
        Next
        For N = 0 To 3
            For i = 0 To 159
                Table.Matrix(N)(i) = CByte(MatrixCells(N, i).SelectedIndex)
            Next
        Next
        Table.Save(FileName)
        TableFileName = FileName
    End Sub

    ''' <summary>Reads a table file and shows it. A file that is refused changes nothing.</summary>
    Friend Sub OpenTable(ByVal FileName As String)
        Dim NewTable As New CFormatAB()
        NewTable.Load(FileName)
        ShowTable(NewTable)
        TableFileName = FileName
    End Sub

    ''' <summary>Shows the four matrices of another table file; all else stays.</summary>
    Friend Sub ImportMatrices(ByVal FileName As String)
        Dim Source As New CFormatAB()
        Source.Load(FileName)
        ShowMatrices(Source)
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        ' A new table has no file yet, so Save asks for a name.
        TableFileName = Nothing
        ShowTable(New CFormatAB())
    End Sub

    ' Runs a job on a table file; a job that fails shows its message and changes nothing more.
    Private Sub FileJob(ByVal Title As String, ByVal Job As Action)
        Try
            Job()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileJob("Open", Sub() OpenTable(OpenFileDialog1.FileName))
        End If
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        If TableFileName Is Nothing = True Then
            mnuSaveAs_Click(sender, e)
        Else
            FileJob("Save", Sub() SaveTable(TableFileName))
        End If
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileJob("Save As", Sub() SaveTable(SaveFileDialog1.FileName))
        End If
    End Sub

    Private Sub mnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport.Click
        If ImportFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileJob("Import", Sub() ImportMatrices(ImportFileDialog1.FileName))
        End If
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        MessageBox.Show(Me, Application.ProductName + " " + Application.ProductVersion, "About")
    End Sub

    ' hexPWMFlags shows the whole PWM Flags byte, and its check boxes its low four bits.
    Private Sub hexPWMFlags_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hexPWMFlags.TextChanged
        Dim i As Integer
        If PWMFlagBoxes Is Nothing = True Then
            Exit Sub
        End If
        For i = 0 To 3
            PWMFlagBoxes(i).Checked = (hexPWMFlags.Value And (1 << i)) <> 0
        Next
    End Sub

    Private Sub chkPWMFlag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPWMAutoKeyOn.CheckedChanged, chkPWMAutoPorOn.CheckedChanged, chkPWM_PWMInverted.CheckedChanged, chkPWMAutoOffEn.CheckedChanged
        Dim Bit As Long
        If PWMFlagBoxes Is Nothing = True Then
            Exit Sub
        End If
        Bit = 1 << Array.IndexOf(PWMFlagBoxes, sender)
        If CType(sender, System.Windows.Forms.CheckBox).Checked = True Then
            hexPWMFlags.Value = hexPWMFlags.Value Or Bit
        Else
            hexPWMFlags.Value = hexPWMFlags.Value And Not Bit
        End If
    End Sub

    ' Copies every cell of one matrix to the same cell of another.
    Private Sub CopyMatrix(ByVal FromMatrix As Integer, ByVal ToMatrix As Integer)
        Dim i As Integer
        For i = 0 To 159
            MatrixCells(ToMatrix, i).SelectedIndex = MatrixCells(FromMatrix, i).SelectedIndex
        Next
    End Sub

    Private Sub btnClearMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMatrix0.Click, btnClearMatrix1.Click, btnClearMatrix2.Click, btnClearMatrix3.Click
        Dim N As Integer = Array.IndexOf(New Object() {btnClearMatrix0, btnClearMatrix1, btnClearMatrix2, btnClearMatrix3}, sender)
        Dim i As Integer
        For i = 0 To 159
            MatrixCells(N, i).SelectedIndex = 0
        Next
    End Sub

    Private Sub btnCopyToMatrix1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix1.Click
        CopyMatrix(0, 1)
    End Sub

    Private Sub btnCopyToMatrix2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix2.Click
        CopyMatrix(0, 2)
    End Sub

    Private Sub btnCopyToMatrix3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToMatrix3.Click
        CopyMatrix(0, 3)
    End Sub

    Private Sub btnCopyMatrix2To3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyMatrix2To3.Click
        CopyMatrix(2, 3)
    End Sub
End Class
