''' <summary>
''' The main form: closing it ends the program. Once shown it hides itself and opens the setup
''' wizard on the first run, or the login page after that.
''' </summary>
Public Class splash

    Private Sub splash_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.Hide()
        If My.Settings.wizardsteps = True Then
            wfb_fuse.Show()
        Else
            Login_form.Show()
            Login_form.Lgn_pagecontrol.SelectedIndex = 0
        End If
    End Sub
End Class
