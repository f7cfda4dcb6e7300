''' <summary>
''' The names of the SK key codes and the SK function codes. A slot without a name stays Nothing.
''' </summary>
Public Module FormatABG
    Public SKKeyName(255) As String
    Public SKFuncName(255) As String

    Sub New()
        ' &H00-&H73 follow the usage ids of the USB HID Keyboard/Keypad page; &H74-&H7B are the
        ' modifiers; &H7C-&HFF are the macro/function keys and have no name.
        Dim KeyNames() As String = {"None", "ErrorRollOver", "POSTFail", "ErrorUndefined",
            "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R",
            "S", "T", "U", "V", "W", "X", "Y", "Z",
            "1", "2", "3", "4", "5", "6", "7", "8", "9", "0",
            "Enter", "Esc", "Backspace", "Tab", "Space", "-", "=", "[", "]", "\", "Europe1", ";", "'",
            "`", ",", ".", "/", "CapsLock",
            "F1", "F2", "F3", "F4", "F5", "F6", "F7", "F8", "F9", "F10", "F11", "F12",
            "PrintScreen", "ScrollLock", "Pause", "Insert", "Home", "PageUp", "Delete", "End",
            "PageDown", "Right", "Left", "Down", "Up", "NumLock",
            "KP/", "KP*", "KP-", "KP+", "KPEnter", "KP1", "KP2", "KP3", "KP4", "KP5", "KP6", "KP7",
            "KP8", "KP9", "KP0", "KP.", "Europe2", "App", "Power", "KP=",
            "F13", "F14", "F15", "F16", "F17", "F18", "F19", "F20", "F21", "F22", "F23", "F24",
            "LCtrl", "LShift", "LAlt", "LGUI", "RCtrl", "RShift", "RAlt", "RGUI"}
        Dim FuncNames() As String = {"None", "LFn", "RFn", "Backlight On", "Backlight Off",
            "Backlight Step", "GPO On #", "GPO Off #"}
        KeyNames.CopyTo(SKKeyName, 0)
        FuncNames.CopyTo(SKFuncName, 0)
    End Sub

    ''' <summary>
    ''' The text that the key lists show for an SK key code: its name, else "SKKey" and the code in
    ''' hex, as FrmEditMacroFunc lists them.
    ''' </summary>
    Public Function SKKeyText(ByVal Code As Integer) As String
        If SKKeyName(Code) IsNot Nothing = True Then
            Return SKKeyName(Code)
        End If
        Return "SKKey" + Hex(Code)
    End Function
End Module
