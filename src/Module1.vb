Module Module1

    ''' <summary>
    ''' Main has an empty body, so calling it returns at once without opening a form.
    ''' </summary>
    Public Sub Main()

    End Sub

End Module
