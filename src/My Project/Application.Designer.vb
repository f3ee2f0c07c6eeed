Namespace My

    ''' <summary>
    ''' The start: the licence check runs first; an expired trial says so and ends, otherwise SetUp
    ''' is the main form.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            CheckLicence.Check()
            If wronglicence Then
                MessageE.UserMInfo.Text = "The time limit for use of this demo version of 'Latin Noun Master' has expired."
                MessageE.ShowDialog()
                End
            End If
            Me.MainForm = Global.LatinNoun.SetUp
        End Sub
    End Class
End Namespace
