''' <summary>
''' Puts the wizard's texts in the language that the settings select (languagesetEN, languagesetDE
''' or languagesetNL). Wheader2 is left alone, because wfb_fuse writes it.
''' </summary>
Public Class translateEngine

    Sub TEbinder()
        Dim TEtext() As String
        If My.Settings.languagesetDE = True Then
            TEtext = {"Farming Bank 16 - Einrichtung", "Willkommen", "Wo ist das Spiel installiert?", "Ihr Konto wird erstellt",
                      "Weiter", "Abbrechen", "Das kann einen Moment dauern."}
        ElseIf My.Settings.languagesetNL = True Then
            TEtext = {"Farming Bank 16 - Installatie", "Welkom", "Waar is het spel geïnstalleerd?", "Je rekening wordt aangemaakt",
                      "Volgende", "Annuleren", "Dit kan even duren."}
        Else
            TEtext = {"Farming Bank 16 - Setup", "Welcome", "Where is the game installed?", "Generating your account",
                      "Next", "Cancel", "This can take a moment."}
        End If
        wfb_fuse.Text = TEtext(0)
        wfb_fuse.Wheader1.Text = TEtext(1)
        wfb_fuse.Wheader3.Text = TEtext(2)
        wfb_fuse.Wheader4.Text = TEtext(3)
        wfb_fuse.Wnext.Text = TEtext(4)
        wfb_fuse.Wcancel.Text = TEtext(5)
        wfb_fuse.MinutesLoad.Text = TEtext(6)
    End Sub
End Class
