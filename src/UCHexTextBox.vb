''' <summary>
''' A box that shows and edits one byte as hex: at most two hex digits, other keys refused.
''' </summary>
Public Class UCHexTextBox
    Inherits System.Windows.Forms.TextBox

    Public Sub New()
        MaxLength = 2
        CharacterCasing = Windows.Forms.CharacterCasing.Upper
        Text = "0"
    End Sub

    ''' <summary>The byte shown; an empty box is 0.</summary>
    Public Property Value() As Long
        Get
            Return CLng(Val("&H" + Text))
        End Get
        Set(ByVal NewValue As Long)
            Text = Hex(CByte(NewValue))
        End Set
    End Property

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Control keys such as Backspace pass; of the others only hex digits do.
        If Char.IsControl(e.KeyChar) = False AndAlso Uri.IsHexDigit(e.KeyChar) = False Then
            e.Handled = True
        End If
        MyBase.OnKeyPress(e)
    End Sub
End Class
