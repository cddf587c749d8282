Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Creates the globals before fMain loads, in the order their constructors need:
        ''' schema upgrade and first run, then the licence, then the tasks of the last project.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            gSystemCheck = New cSystemCheck
            gLicense = New cLicense
            gTaskRunner = New cTaskRunner
        End Sub

    End Class

End Namespace
