''' <summary>
''' Checks that splash, once shown, hides itself and leaves exactly one visible form: wfb_fuse when
''' wizardsteps is True, or else Login_form on its login page (index 0).
''' </summary>
Public Class StartTests

    <Theory>
    <InlineData(True, "wfb_fuse")>
    <InlineData(False, "Login_form")>
    Sub SplashOpensWizardOnFirstRunAndLoginAfter(wizardsteps As Boolean, opened As String)
        RunUi(Sub()
                  Settings.wizardsteps = wizardsteps
                  Forms.splash.Show()
                  ' Pumping messages lets the Shown handler run before the asserts.
                  Pump(300)
                  Assert.False(Forms.splash.Visible)
                  Dim shown = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).Select(Function(f) f.Name).ToList()
                  Assert.Equal({opened}, shown)
                  If Not wizardsteps Then Assert.Equal(0, Forms.Login_form.Lgn_pagecontrol.SelectedIndex)
              End Sub)
    End Sub
End Class
