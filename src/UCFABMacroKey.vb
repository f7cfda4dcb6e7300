''' <summary>
''' One macro/function key row: the SK code (its Tag, in decimal) in hex, the entry's keys 0-4 and
''' an Edit... button that opens FrmEditMacroFunc on the entry.
''' </summary>
Public Class UCFABMacroKey
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblCode As New System.Windows.Forms.Label()
    Friend WithEvents btnEdit As New System.Windows.Forms.Button()
    Friend lblKeys() As System.Windows.Forms.Label
    Private Entry As CFormatAB.CScanCodeEntry

    Public Sub New()
        Dim i As Integer
        ' The keys stand under the tab's column headers 0-4.
        Dim KeyLefts() As Integer = {220, 335, 447, 553, 668}
        lblCode.SetBounds(0, 0, 100, 23)
        lblCode.TextAlign = Drawing.ContentAlignment.MiddleLeft
        Controls.Add(lblCode)
        lblKeys = New System.Windows.Forms.Label(4) {}
        For i = 0 To 4
            lblKeys(i) = New System.Windows.Forms.Label()
            lblKeys(i).SetBounds(KeyLefts(i), 0, 100, 23)
            lblKeys(i).TextAlign = Drawing.ContentAlignment.MiddleLeft
            Controls.Add(lblKeys(i))
        Next
        btnEdit.SetBounds(900, 0, 75, 22)
        btnEdit.Text = "Edit..."
        Controls.Add(btnEdit)
    End Sub

    ''' <summary>The entry of this row's SK code in the current table; setting it shows it.</summary>
    Public Property ScanCodeEntry() As CFormatAB.CScanCodeEntry
        Get
            Return Entry
        End Get
        Set(ByVal NewEntry As CFormatAB.CScanCodeEntry)
            Entry = NewEntry
            ShowEntry()
        End Set
    End Property

    ' A macro entry (Flag bits 7-6 = 10) shows its keys by name, the other types their bytes in hex.
    Private Sub ShowEntry()
        Dim Keys() As Byte = {Entry.USBCode1, Entry.USBCode0, Entry.PS2Set1Code, Entry.PS2Set2Code, Entry.PS2Set3Code}
        Dim i As Integer
        lblCode.Text = Hex(CInt(Tag))
        For i = 0 To 4
            If (Entry.Flag And &HC0) = &H80 Then
                lblKeys(i).Text = FormatABG.SKKeyText(Keys(i))
            Else
                lblKeys(i).Text = Hex(Keys(i))
            End If
        Next
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim Dialog As New FrmEditMacroFunc()
        Dialog.ScanCodeEntry = Entry
        If Dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ShowEntry()
        End If
        Dialog.Dispose()
    End Sub
End Class
