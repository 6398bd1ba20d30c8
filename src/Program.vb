''' <summary>
''' Starts the application with visual styles, showing FrmMain.
''' </summary>
Module Program
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(FrmMain)
    End Sub
End Module
