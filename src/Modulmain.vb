''' <summary>
''' Starts the message loop with a new malzemebarkodform as the main window.
''' </summary>
Module Modulmain
    Sub Main()
        Application.Run(New malzemebarkodform())
    End Sub
End Module
