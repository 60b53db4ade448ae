''' <summary>
''' Tests the local sign-in on Login_form: registering, and logging in against the account kept in
''' Asave and Psave. Each test runs in RunUi, so it starts with fresh default forms, and it calls
''' create_lgn before touching Login_form. Message boxes are closed by Answering, which returns
''' their texts so the tests can count and match them.
''' </summary>
Public Class LoginTests

    <Fact>
    Sub RegisterRefusesEmptyFieldsThenStoresAccount()
        RunUi(Sub()
                  Settings.Asave = ""
                  Settings.Psave = ""
                  Dim sync As New FarmingBank.liveSync
                  sync.create_lgn()
                  Dim login = Forms.Login_form
                  login.Rname.Text = "Anna"
                  login.Rpass.Text = ""
                  ' An empty password must give exactly one message box and leave the register
                  ' page (index 1) up, with Asave still empty.
                  Assert.Single(Answering(Sub() login.Rbutton.PerformClick()))
                  Assert.Equal(1, login.Lgn_pagecontrol.SelectedIndex)
                  Assert.Equal("", Settings.Asave)
                  login.Rpass.Text = "secret"
                  login.Rbutton.PerformClick()
                  Assert.Equal(0, login.Lgn_pagecontrol.SelectedIndex)
                  Assert.Equal("Farming Bank 16 - Login", login.Text)
                  ' Reload reads the stored settings back, so the asserts check what Save wrote,
                  ' not only the values held in memory.
                  Settings.Reload()
                  Assert.Equal("Anna", Settings.Asave)
                  Assert.Equal("secret", Settings.Psave)
              End Sub)
    End Sub

    <Fact>
    Sub LoginRefusesWrongPasswordAndStartsSessionOnRightOne()
        RunUi(Sub()
                  Settings.Asave = "Anna"
                  Settings.Psave = "secret"
                  ' Shows wfb_fuse so that a successful login has a wizard to dispose; the later
                  ' assert checks that it is gone from OpenForms.
                  Forms.wfb_fuse.Show()
                  Dim sync As New FarmingBank.liveSync
                  sync.create_lgn()
                  Dim login = Forms.Login_form
                  login.Lgn_pagecontrol.SelectedIndex = 0
                  login.Lname.Text = "Anna"
                  login.Lpass.Text = "wrong"
                  ' A wrong password gives one message containing "wrong" and starts no session:
                  ' Login_form stays visible and Mform stays hidden.
                  Assert.Contains("wrong", Assert.Single(Answering(Sub() login.Lbutton.PerformClick())))
                  Assert.True(login.Visible)
                  Assert.False(Forms.Mform.Visible)
                  login.Lpass.Text = "secret"
                  login.Lbutton.PerformClick()
                  Assert.False(login.Visible)
                  Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) f.Name = "wfb_fuse")
                  ' A started session shows the slot chooser Mform and enables Button10 on fb16.
                  Assert.True(Forms.Mform.Visible)
                  Assert.True(Forms.fb16.Button10.Enabled)
              End Sub)
    End Sub
End Class
