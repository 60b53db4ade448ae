' A first-run setup wizard form that moves through four panels: name and language entry, a reading
' panel, a further step, and a progress panel. Which panel is visible is the only step state, and
' Wnext_Click reads Wizard1.Visible to decide what a click does. The language choice is saved as
' three booleans in My.Settings, with only one set True, and the LanguageTrigger timer applies it
' by re-running translateEngine.TEbinder on each tick. Generation is a timer chain:
' Generatorbutton starts GenerateTrigger, which starts slotsxml, which calls liveSync.create_lgn,
' and each timer stops itself after one tick.
Imports System.Windows.Forms

Public Class wfb_fuse

    Private Sub wfb_fuse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Checking Wslide4 raises Wslide4_CheckedChanged, which makes Wnext visible from the
        ' start.
        Wslide4.Checked = True


        Dim TEloader As New translateEngine

        ' Translations are bound once at load, and LanguageTrigger keeps re-binding them until the
        ' first Wnext click stops it.
        TEloader.TEbinder()

        LanguageTrigger.Enabled = True
        Username.Text = My.Settings.name

        ' Only Wizard1 starts visible; Wnext_Click depends on this to recognise the first step.
        Wizard1.Visible = True
        Wizard2.Visible = False
        Wizard3.Visible = False
        Wizard4.Visible = False

        autoName.Text = " Are you' " & Environment.UserName & " '? "


        ' Fixed panel heights are 495 for Wizard1, 561 for Wizard2, and 428 for Wizard3 and
        ' Wizard4, all 800 wide.
        Wizard1.Size = New Size(800, 495)
        WizardSteps.Padding = New Padding(0, 0, 0, 0)


        Wizard2.Size = New Size(800, 561)
        WizardSteps.Padding = New Padding(0, 0, 0, 0)

        Wizard3.Size = New Size(800, 428)

        WizardSteps.Padding = New Padding(0, 0, 0, 0)

        Wizard4.Size = New Size(800, 428)

        WizardSteps.Padding = New Padding(0, 0, 0, 0)

        ' W3step2 shows the green check from load, while W3step1 only gets it when GenerateTrigger
        ' ticks.
        W3step2.Image = My.Resources.checked_green_icon

    End Sub
    Private Sub WlistBox_Click(sender As Object, e As EventArgs) Handles WlistBox.Click


        If Not ListItemsBox.Visible Then
            ListItemsBox.Show()
        Else
            ListItemsBox.Hide()
        End If


    End Sub

    Private Sub Lenglish_Click(sender As Object, e As EventArgs) Handles Lenglish.Click
        WlistBox.Text = Lenglish.Text

        ' Starting the timer makes its next tick re-run TEbinder with the new flags. Save followed
        ' by Reload writes the choice to disk and re-reads it.
        LanguageTrigger.Start()
        My.Settings.languagesetNL = False
        My.Settings.languagesetDE = False
        My.Settings.languagesetEN = True

        My.Settings.Save()
        My.Settings.Reload()

        ListItemsBox.Hide()

    End Sub

    Private Sub autoName_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles autoName.LinkClicked

        ' Setting Text raises Username_TextChanged, so Wnext reappears once the account name is
        ' filled in.
        Username.Clear()

        Username.Text = Environment.UserName


    End Sub

    Private Sub Ldeutsch_Click(sender As Object, e As EventArgs) Handles Ldeutsch.Click

        WlistBox.Text = Ldeutsch.Text
        LanguageTrigger.Start()

        My.Settings.languagesetNL = False
        My.Settings.languagesetDE = True
        My.Settings.languagesetEN = False
        My.Settings.Save()
        My.Settings.Reload()
        ListItemsBox.Hide()
    End Sub

    Private Sub Lnederlands_Click(sender As Object, e As EventArgs) Handles Lnederlands.Click

        WlistBox.Text = Lnederlands.Text

        LanguageTrigger.Start()
        My.Settings.languagesetNL = True
        My.Settings.languagesetDE = False
        My.Settings.languagesetEN = False
        My.Settings.Save()
        My.Settings.Reload()
        ListItemsBox.Hide()
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs)


    End Sub

    Private Sub TextBox1_TextChanged_2(sender As Object, e As EventArgs)

    End Sub

    Private Sub Wnext_Click(sender As Object, e As EventArgs) Handles Wnext.Click

        ' The first click saves the name, stops language re-binding, moves to Wizard2 and hides
        ' Wnext. Wnext is shown again only when Wslide4_CheckedChanged sees Wslide4 become
        ' checked.
        If Wizard1.Visible = True Then

            With My.Settings
                .name = Username.Text
                .Save()
                .Reload()
            End With


            LanguageTrigger.Stop()

            Wizard1.Visible = False

            Wizard2.Visible = True

            Wheader2.Text = "Hi " & My.Settings.name & "  , Please read the following"

            Wslide1.Checked = True

            wfbButtonbox.BackColor = Color.FromArgb(102, 153, 204)
            Wnext.Hide()
            Exit Sub
        End If

        ' Any click made after Wizard1 is hidden swaps Wizard2 for Wizard3 and disables Wnext.
        Wizard2.Visible = False
        wfbButtonbox.BackColor = Color.White



        Wizard3.Visible = True

        Wnext.Enabled = False

    End Sub

    Private Sub Label1_Click_1(sender As Object, e As EventArgs) Handles Label1.Click, Wheader2.Click


    End Sub

    Private Sub Username_TextChanged(sender As Object, e As EventArgs) Handles Username.TextChanged
        ' Only an empty name or a single space hides Wnext, so a value such as two spaces still
        ' passes.
        If Username.Text = "" Or Username.Text = " " Then
            Wnext.Hide()
        Else


            Wnext.Show()
        End If

    End Sub

    Private Sub Wcancel_Click(sender As Object, e As EventArgs) Handles Wcancel.Click
        ' Exits the application without saving anything beyond what earlier handlers already
        ' saved.
        Application.Exit()
    End Sub

    Private Sub Wizard4_Paint(sender As Object, e As PaintEventArgs) Handles Wizard4.Paint

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub GenerateTrigger_Tick(sender As Object, e As EventArgs) Handles GenerateTrigger.Tick

        ' Both status texts are set in the same tick, so only the second one is ever displayed.
        progtext.Text = "Validate if fs15 game exist.. "
        W3step1.Image = My.Resources.checked_green_icon
        progtext.Text = "Validating was succesvol "

        slotsxml.Enabled = True
        slotsxml.Start()
        ' The timer stops after one tick, so the validation step runs once for each
        ' Generatorbutton click.
        GenerateTrigger.Stop()


    End Sub

    Private Sub MinutesLoad_Click(sender As Object, e As EventArgs) Handles MinutesLoad.Click

    End Sub

    Private Sub MinutesLoad_TextChanged(sender As Object, e As EventArgs) Handles MinutesLoad.TextChanged

    End Sub

    Private Sub slotsxml_Tick(sender As Object, e As EventArgs) Handles slotsxml.Tick

        ' Because create_lgn runs on the UI thread, the bar is set to 20 before the call and jumps
        ' to 100 after it returns.
        ProgressBar1.Style = ProgressBarStyle.Blocks
        ProgressBar1.Value = 20
        Dim liveSyncslot As New liveSync

        liveSyncslot.create_lgn()

        ProgressBar1.Value = 100

        slotsxml.Enabled = False
        slotsxml.Stop()


    End Sub

    Private Sub loaderC_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub LanguageTrigger_Tick(sender As Object, e As EventArgs) Handles LanguageTrigger.Tick


        ' A new translateEngine is created on every tick, as in the Load handler.
        Dim TEloader As New translateEngine

        TEloader.TEbinder()

    End Sub

    Private Sub Generatorbutton_Click(sender As Object, e As EventArgs) Handles Generatorbutton.Click
        ' Wizard4 is shown directly, skipping Wnext, and the timer chain begins.
        Wizard1.Hide()
        Wizard2.Hide()
        Wizard4.Show()
        Wizard3.Hide()
        Wnext.Visible = False
        GenerateTrigger.Enabled = True
        GenerateTrigger.Start()
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        ' Button3 and Button2 mirror each other: each one selects its own radio button and
        ' disables the other button, which stays disabled until Button4 restarts the app.
        netdiv.Show()
        RadioButton2.Checked = True
        RadioButton1.Checked = False
        Button2.Enabled = False
    End Sub

    Private Sub HoiToolStripMenuItem_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub WizardSteps_Paint(sender As Object, e As PaintEventArgs) Handles WizardSteps.Paint

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' Hides the account-name suggestion and this button, leaving manual name entry only.
        autoName.Hide()
        Button1.Hide()


    End Sub

    Private Sub W3step1_Click(sender As Object, e As EventArgs) Handles W3step1.Click



    End Sub


    Private Sub Wizard2_Paint(sender As Object, e As PaintEventArgs) Handles Wizard2.Paint

    End Sub



    Private Sub Wslide4_CheckedChanged(sender As Object, e As EventArgs) Handles Wslide4.CheckedChanged

        If Wslide4.Checked = True Then
            Wnext.Visible = True
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Application.Restart()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        RadioButton1.Checked = True
        RadioButton2.Checked = False
        Button3.Enabled = False
    End Sub


End Class
