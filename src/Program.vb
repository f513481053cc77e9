''' <summary>起動</summary>
Module Program

    ''' <summary>
    ''' Runs the import form's message loop; Main returns once that form closes.
    ''' </summary>
    Sub Main()
        Application.Run(New ProductCsvImportForm)
    End Sub

End Module
