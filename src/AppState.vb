''' <summary>
''' The program's entry.
''' </summary>
Module AppState
    ''' <summary>
    ''' The program's entry. When the main window's loop ends, Shutdown takes the rotating backup.
    ''' </summary>
    <STAThread()>
    Sub Main()
        SalesForm.StartApplication()
        DatabaseModule.Shutdown()
    End Sub
End Module
