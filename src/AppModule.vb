''' <summary>
''' The program starts here (StartupObject). The one SecurityContext is kept in
''' My.Settings.securityContext: the main window gets it and the login dialog signs it in.
''' </summary>
Module AppModule
    Public _LoginForm As LoginForm

    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        My.Settings.securityContext = New SWSecure.SecurityContext
        _LoginForm = New LoginForm
        Application.Run(New MainForm(My.Settings.securityContext))
    End Sub
End Module
