''' <summary>
''' One Format AB table: the header registers, the SFunc registers, the four key matrices and the
''' scan code entries of the macro/function keys, with the table's binary file.
''' </summary>
Public Class CFormatAB
    Public Const FileLength As Integer = 1548
    Public Const FirstScanCode As Integer = &H7C

    ''' <summary>One scan code entry: six bytes in the file, in this order.</summary>
    Public Class CScanCodeEntry
        Public Flag As Byte
        Public USBCode1 As Byte
        Public USBCode0 As Byte
        Public PS2Set1Code As Byte
        Public PS2Set2Code As Byte
        Public PS2Set3Code As Byte
    End Class

    ' Offsets &H00-&H3F.
    Public Header(&H3F) As Byte
    ' Offsets &H40-&H73.
    Public SFunc(&H33) As Byte
    ' Offset &H74 + N * 160; cell = column * 8 + row.
    Public Matrix As Byte()() = {New Byte(159) {}, New Byte(159) {}, New Byte(159) {}, New Byte(159) {}}
    ' Offset &H2F4; entry i is for SK code &H7C + i.
    Public ScanCodeEntries(&HFF - FirstScanCode) As CScanCodeEntry

    ''' <summary>A new table: all zero, with Format ID &HAB.</summary>
    Public Sub New()
        Dim i As Integer
        For i = 0 To ScanCodeEntries.Length - 1
            ScanCodeEntries(i) = New CScanCodeEntry()
        Next
        Header(0) = &HAB
    End Sub

    ''' <summary>The entry of an SK code from &H7C to &HFF.</summary>
    Public Function ScanCodeEntry(ByVal Code As Integer) As CScanCodeEntry
        Return ScanCodeEntries(Code - FirstScanCode)
    End Function

    ' The byte blocks that stand before the scan code entries, in file order.
    Private Function Blocks() As Byte()()
        Return New Byte()() {Header, SFunc, Matrix(0), Matrix(1), Matrix(2), Matrix(3)}
    End Function

    ''' <summary>
    ''' Reads a table file. A file of another length throws InvalidDataException and leaves the
    ''' table as it was.
    ''' </summary>
    Public Sub Load(ByVal FileName As String)
        Dim Data() As Byte = System.IO.File.ReadAllBytes(FileName)
        Dim i As Integer
        Dim Offset As Integer
        If Data.Length <> FileLength Then
            Throw New System.IO.InvalidDataException(FileName + " is " + Data.Length.ToString + " bytes long; a Format AB table is " + FileLength.ToString + " bytes.")
        End If
        Offset = 0
        For Each Part As Byte() In Blocks()
            Array.Copy(Data, Offset, Part, 0, Part.Length)
            Offset = Offset + Part.Length
        Next
        For i = 0 To ScanCodeEntries.Length - 1
            ScanCodeEntries(i).Flag = Data(Offset)
            ScanCodeEntries(i).USBCode1 = Data(Offset + 1)
            ScanCodeEntries(i).USBCode0 = Data(Offset + 2)
            ScanCodeEntries(i).PS2Set1Code = Data(Offset + 3)
            ScanCodeEntries(i).PS2Set2Code = Data(Offset + 4)
            ScanCodeEntries(i).PS2Set3Code = Data(Offset + 5)
            Offset = Offset + 6
        Next
    End Sub

    ''' <summary>Writes the table file.</summary>
    Public Sub Save(ByVal FileName As String)
        Dim Data As New System.IO.MemoryStream(FileLength)
        For Each Part As Byte() In Blocks()
            Data.Write(Part, 0, Part.Length)
        Next
        For Each Entry As CScanCodeEntry In ScanCodeEntries
            Data.Write(New Byte() {Entry.Flag, Entry.USBCode1, Entry.USBCode0, Entry.PS2Set1Code, Entry.PS2Set2Code, Entry.PS2Set3Code}, 0, 6)
        Next
        System.IO.File.WriteAllBytes(FileName, Data.ToArray())
    End Sub
End Class
