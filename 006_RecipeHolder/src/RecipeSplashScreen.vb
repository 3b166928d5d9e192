Public NotInheritable Class RecipeSplashScreen

    ' The way in which we set up the information as
    '  empty.  This is because the information could
    '  change at any moment, so we need the information
    '  dynamically put in at runtime.
    Private Sub RecipeSplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set up the dialog text at runtime according to the application's assembly information.

        ' Application title
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' If the application title is missing, use the application name, without the extension
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Format the version information using the text set into the Version control at design time as the
        '  formatting string.  This allows for effective localization if desired.
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

        ' Copyright info
        Copyright.Text = My.Application.Info.Copyright

        ' Start a timer
        Timer1.Interval = 5000 ' 5 seconds
        ' The timer starts only after every label is filled, so the first tick comes about 5000 ms
        ' after Load.
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Stopping the timer first makes this handler run only once.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' It's time to remove the splash screen.  Stop the timer and close the form.
        Timer1.Stop()
        ' Hide keeps the form object and its controls alive, and it is not disposed here.
        Me.Hide()
    End Sub


End Class
