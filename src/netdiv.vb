''' <summary>
''' Asks where the game runs when it is on another PC: the network address (ipadr) and the
''' Windows user there (unet).
''' </summary>
Public Class netdiv

    Private Sub netdiv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nip.Text = My.Settings.ipadr
        Nuser.Text = My.Settings.unet
    End Sub

    Private Sub Nsave_Click(sender As Object, e As EventArgs) Handles Nsave.Click
        If Nip.Text = "" Then
            MsgBox("Enter the network address of the PC with the game.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        My.Settings.ipadr = Nip.Text
        My.Settings.unet = Nuser.Text
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
