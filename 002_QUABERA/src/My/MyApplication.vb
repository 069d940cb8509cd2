' Checks activation at application startup and ends the process at once if the check fails.
Namespace My

    Partial Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

            Dim act As New Activation.Activation
            If Not act.Check("") Then
                ' Exit code zero, so a failed check looks like a normal exit.
                Environment.Exit(0)
            End If

        End Sub
    End Class


End Namespace
