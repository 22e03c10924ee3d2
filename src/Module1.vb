Module Module1

    ''' <summary>
    ''' Main opens the main form and runs until it is closed.
    ''' </summary>
    Public Sub Main()
        Application.Run(New frmMain())
    End Sub

End Module
