''' <summary>
''' Tests the setup wizard wfb_fuse: the language pick, the netdiv dialog for a game on another PC,
''' and the account generator, which ends on Login_form's register page. Steps are driven with
''' PerformClick on the wizard's controls. Where a step finishes on a timer, Pump lets it run before
''' the asserts.
''' </summary>
Public Class WizardTests

    <Theory>
    <InlineData("EN", "Welcome", "Next", "Cancel")>
    <InlineData("DE", "Willkommen", "Weiter", "Abbrechen")>
    <InlineData("NL", "Welkom", "Volgende", "Annuleren")>
    Sub LanguagePickSetsWizardTexts(language As String, welcome As String, nextText As String, cancel As String)
        RunUi(Sub()
                  ' Sets English alone first, so each case starts from one known language.
                  Settings.languagesetEN = True
                  Settings.languagesetDE = False
                  Settings.languagesetNL = False
                  Dim wizard = Forms.wfb_fuse
                  wizard.Show()
                  Dim pick = If(language = "DE", wizard.Ldeutsch, If(language = "NL", wizard.Lnederlands, wizard.Lenglish))
                  ' For EN, German is picked first, so the English texts must really be written
                  ' back and are not just left over from the start.
                  If language = "EN" Then wizard.Ldeutsch.PerformClick()
                  wizard.WlistBox.PerformClick()
                  pick.PerformClick()
                  Pump(300)
                  Assert.Equal(welcome, wizard.Wheader1.Text)
                  Assert.Equal(nextText, wizard.Wnext.Text)
                  Assert.Equal(cancel, wizard.Wcancel.Text)
                  ' The texts not checked one by one must not keep designer placeholders, which
                  ' start with "[".
                  Dim placeholders = {wizard.Text, wizard.Wheader3.Text, wizard.Wheader4.Text, wizard.MinutesLoad.Text}
                  Assert.DoesNotContain(placeholders, Function(t) t.StartsWith("["))
                  ' Wheader2 keeps its placeholder, since TEbinder never writes it.
                  Assert.Equal("[headerLabel2]", wizard.Wheader2.Text)
              End Sub)
    End Sub

    ''' <summary>Goes as a new user through the name and the slides to the install location.</summary>
    Private Function ToLocationStep() As FarmingBank.wfb_fuse
        Dim wizard = Forms.wfb_fuse
        wizard.Show()
        wizard.Username.Text = "Anna"
        wizard.Wnext.PerformClick()
        wizard.Wslide4.Checked = True
        wizard.Wnext.PerformClick()
        ' Wizard3 is the step both callers start from.
        Assert.True(wizard.Wizard3.Visible)
        Return wizard
    End Function

    <Fact>
    Sub OtherLocationStoresAddressAndUser()
        RunUi(Sub()
                  Dim wizard = ToLocationStep()
                  ' Button3 opens netdiv.
                  wizard.Button3.PerformClick()
                  Dim form = Forms.netdiv
                  ' An empty address must be refused with one message, and the dialog stays open.
                  form.Nip.Text = ""
                  Dim refused = Answering(Sub() form.Nsave.PerformClick())
                  Assert.Contains("network address", Assert.Single(refused))
                  Assert.True(form.Visible)
                  ' The address is stored exactly as typed, backslashes and $ included.
                  form.Nip.Text = "\\GAME-PC\C$\"
                  form.Nuser.Text = "bob"
                  form.Nsave.PerformClick()
                  Assert.False(form.Visible)
                  Settings.Reload()
                  Assert.Equal("\\GAME-PC\C$\", Settings.ipadr)
                  Assert.Equal("bob", Settings.unet)
              End Sub)
    End Sub

    <Fact>
    Sub GeneratorEndsOnRegisterPage()
        RunUi(Sub()
                  Settings.wizardsteps = True
                  Dim wizard = ToLocationStep()
                  wizard.Button2.PerformClick()
                  wizard.Generatorbutton.PerformClick()
                  ' The generator finishes on timers, so messages are pumped for more than seven
                  ' seconds before the checks.
                  Pump(7600)
                  Dim login = Forms.Login_form
                  Assert.True(login.Visible)
                  Assert.Equal(1, login.Lgn_pagecontrol.SelectedIndex)
                  Assert.Equal("Farming Bank 16 - Register", login.Text)
                  ' The wizard is left disabled, which is why Login_form disposes it instead of
                  ' closing it.
                  Assert.False(wizard.Enabled)
                  Settings.Reload()
                  ' wizardsteps is False once saved, so the next start goes to the login page, as
                  ' splash decides.
                  Assert.False(Settings.wizardsteps)
                  Assert.Equal("Anna", Settings.name)
              End Sub)
    End Sub
End Class
