Module Program
    ''' <summary>
    ''' Runs the main window's default instance, the Form2 that GetBGO and GetNPC write to.
    ''' </summary>
    Sub Main()
        Application.Run(Form2)
    End Sub
End Module
