''' <summary>
''' The program's own local sign-in. The account is kept in the settings Asave (name) and Psave
''' (password). Page 0 logs in, page 1 registers.
''' </summary>
Public Class Login_form

    Private Sub Rbutton_Click(sender As Object, e As EventArgs) Handles Rbutton.Click
        If Rname.Text = "" Or Rpass.Text = "" Then
            MsgBox("Enter a name and a password to register.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        My.Settings.Asave = Rname.Text
        My.Settings.Psave = Rpass.Text
        My.Settings.Save()
        Lgn_pagecontrol.SelectedIndex = 0
        Me.Text = "Farming Bank 16 - Login"
    End Sub

    Private Sub Lbutton_Click(sender As Object, e As EventArgs) Handles Lbutton.Click
        If Lname.Text <> My.Settings.Asave Or Lpass.Text <> My.Settings.Psave Then
            MsgBox("The name or the password is wrong.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.Hide()
        ' Dispose rather than Close: create_lgn disabled the wizard, and Mono ignores Close on a
        ' disabled form.
        wfb_fuse.Dispose()
        Dim liveSync As New liveSync
        liveSync.gen_session()
    End Sub

    Private Sub Login_form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            splash.Close()
        End If
    End Sub
End Class
