''' <summary>
''' Runs the default Form1 instance as the application's main window.
''' </summary>
Module Program
    Sub Main()
        Application.Run(My.Forms.Form1)
    End Sub
End Module
