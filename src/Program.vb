''' <summary>
''' Starts the app by running the version form as its main window.
''' </summary>
Module Program

    Sub Main()
        Application.Run(New Form_Version())
    End Sub
End Module
