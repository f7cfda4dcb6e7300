Module ModMain
    ''' <summary>The program's start: the main window.</summary>
    Sub Main()
        Application.Run(New FrmFormatAB())
    End Sub
End Module
