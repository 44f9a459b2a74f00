Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Under Mono, ShowInTaskbar = False in Form1_Load makes the window anew, and a cursor
        ''' message can still come for the old window; Mono's SetCursor then throws, which would end
        ''' the program. That exception alone is let pass. The new window can then lie over the
        ''' wizard, so the wizard is raised once this message is done.
        ''' </summary>
        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            e.ExitApplication = e.Exception.TargetSite.Name <> "SetCursor"
            If Not e.ExitApplication Then Threading.SynchronizationContext.Current.Post(Sub(state) Forms.InstallFS.BringToFront(), Nothing)
        End Sub
    End Class
End Namespace
