' Shows the configuration dialog on its own, as the add-in that hosts it would.
Module Example

    Sub Main()
        Application.Run(New UIConfigDialog())
    End Sub

End Module
