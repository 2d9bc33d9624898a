Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' Set while the command line is read, before the main form is created.
        ''' </summary>
        Public StartAudio As Boolean

        'add the startup handler
        Public Sub Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles MyBase.Startup
            'The code here executes after the application is ready to show its startup form,
            'but before the startup form is created.
            'parse the command line and set our feature flags
            If Not IsNothing(e.CommandLine) Then
                For i As Integer = 0 To e.CommandLine.Count - 1
                    Me.VerifyCommandLine(e.CommandLine(i))
                Next
            End If
        End Sub

        ''' <summary>
        ''' Each argument sets StartAudio on its own, so the last argument checked decides the flag.
        ''' The match ignores case.
        ''' </summary>
        Private Sub VerifyCommandLine(ByVal param As String)
            If param.ToLower = "/startaudio" Then
                StartAudio = True
            Else
                StartAudio = False
            End If
        End Sub

    End Class
End Namespace
