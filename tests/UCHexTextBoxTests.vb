' The hex box's rules: at most two hex digits, other keys refused, an empty box is 0.
Public Class UCHexTextBoxTests
    ''' <summary>
    ''' Exposes the protected OnKeyPress; Handled set to True means the box refused the key.
    ''' </summary>
    Private Class TypedHexTextBox
        Inherits UCHexTextBox

        Public Function Refuses(ByVal Key As Char) As Boolean
            Dim e As New KeyPressEventArgs(Key)
            OnKeyPress(e)
            Return e.Handled
        End Function
    End Class

    <Fact>
    Public Sub TakesHexDigitsAndControlKeysOnlyAndReadsAnEmptyBoxAsZero()
        Using Box As New TypedHexTextBox()
            Assert.Equal({False, False, False, True, True}, {Box.Refuses("7"c), Box.Refuses("f"c), Box.Refuses(ChrW(8)), Box.Refuses("g"c), Box.Refuses("-"c)})
            Assert.Equal(2, Box.MaxLength)
            Box.Text = ""
            ' Value reads Val("&H" + Text), so an empty box must give 0.
            Assert.Equal(0L, Box.Value)
            Box.Value = &HAB
            Assert.Equal("AB", Box.Text)
        End Using
    End Sub
End Class
