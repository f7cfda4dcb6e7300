''' <summary>
''' One key matrix cell: a drop-down list of the 256 SK key names, whose selected index is the SK
''' code of the cell. The cell's Tag is its index in the matrix in hex (column * 8 + row).
''' </summary>
Public Class UCFABMatrix0Key
    Inherits System.Windows.Forms.ComboBox

    Private Shared KeyTexts As Object()

    Public Sub New()
        Dim i As Integer
        If KeyTexts Is Nothing = True Then
            KeyTexts = New Object(255) {}
            For i = 0 To 255
                KeyTexts(i) = FormatABG.SKKeyText(i)
            Next
        End If
        DropDownStyle = Windows.Forms.ComboBoxStyle.DropDownList
        Items.AddRange(KeyTexts)
        SelectedIndex = 0
    End Sub
End Class

Public Class UCFABMatrix1Key
    Inherits UCFABMatrix0Key
End Class

Public Class UCFABMatrix2Key
    Inherits UCFABMatrix0Key
End Class

Public Class UCFABMatrix3Key
    Inherits UCFABMatrix0Key
End Class
