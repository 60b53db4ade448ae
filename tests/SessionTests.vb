''' <summary>
''' Tests a whole session: gen_session, then picking a slot in Mform, then a sync through Button3
''' that fills fb16's panels from that savegame. The asserted values are those of the two sample
''' slots. Switching between them checks that every panel and the chart are rewritten, not kept or
''' appended. Further tests cover dot decimals under a comma culture, the order in which moneyVal
''' weighs its currency flags, and stop_session hiding the panels and stopping the timers.
''' </summary>
Public Class SessionTests

    ''' <summary>Starts a session as Login_form does and picks the slot in row as a user does.</summary>
    Private Sub PickSlot(row As Integer)
        ' Clicks the start cell of the given row. Answering closes any message box the click
        ' opens, so the test never blocks on one.
        Dim chooser = Forms.Mform
        Answering(Sub() ClickCell(chooser.MpData, chooser.start.Index, row))
    End Sub

    Private Function Chart() As String
        ' Joins the storage series as label=value pairs in point order, so the whole chart
        ' compares as one string; the indexer throws if no series has that name.
        Return String.Join(",", Forms.fb16.UIselector1.Chart1.Series("storage").Points.Select(Function(p) p.AxisLabel & "=" & p.YValue))
    End Function

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Sub SyncShowsSlotValuesAndSavegamesSwitchesSlot(share As Boolean)
        RunUi(Sub()
                  ' Euro only, so moneychar is the euro sign and the loan message begins with it.
                  Settings.eu = True
                  Settings.dol = False
                  Settings.pd = False
                  Dim sync As New FarmingBank.liveSync
                  sync.gen_session()
                  PickSlot(0)
                  Dim main = Forms.fb16
                  ' Button3 runs the same handler as the bigSync tick, so the test need not wait
                  ' for the timer.
                  main.Button3.PerformClick()
                  ' Money texts are compared with whatever symbol the session set, placed in front
                  ' of the number as the panels write it.
                  Dim m = Settings.moneychar
                  Assert.Equal({"Bjornholm", "savegame1", "125000"}, {main.Minfo.Text, main.Sinfo.Text, main.Button4.Text})
                  Dim animals = main.Animals1
                  Assert.Equal({"20 Chickens", m & "230", m & "20", "10 Sheeps", m & "350", m & "200", "10 Cows", m & "6740", m & "400"},
                               {animals.Button1.Text, animals.Button2.Text, animals.Button3.Text, animals.Button4.Text, animals.Button5.Text,
                                animals.Button6.Text, animals.Button7.Text, animals.Button8.Text, animals.Button9.Text})
                  Assert.Equal("Sugar Beet=12000,Wheat=52340,Barley=18200,Canola=9600,Maize=31050,Potatoes=7400,Woodchips=2500", Chart())
                  Assert.True(main.UIselector1.debtMess.Visible)
                  ' Savegame1's loan of 200000 makes the loan message visible, starting with the
                  ' amount.
                  Assert.StartsWith("€ 200000  You can't borrow money", main.UIselector1.debtMess.Text)
                  Assert.Equal({"12 Bales", m & "3768"}, {main.Bales1.Bcount.Text, main.Bales1.Label3.Text})
                  Assert.Equal({"5", "0"}, {main.UIselector1.Uinc.Text, main.UIselector1.Udebt.Text})

                  ' Button1 reopens the chooser during a running session, and it still lists both
                  ' slots.
                  main.Button1.PerformClick()
                  Assert.True(Forms.Mform.Visible)
                  Assert.Equal(2, Forms.Mform.MpData.RowCount)
                  PickSlot(1)
                  main.Button3.PerformClick()
                  Assert.Equal({"CustomValley", "savegame2", "48750"}, {main.Minfo.Text, main.Sinfo.Text, main.Button4.Text})
                  Assert.Equal({"8 Chickens", m & "92", "15 Sheeps", "4 Cows", m & "2696"},
                               {animals.Button1.Text, animals.Button2.Text, animals.Button4.Text, animals.Button7.Text, animals.Button8.Text})
                  ' Every crop value changes and Woodchips falls to 0, so a chart that kept or
                  ' appended the old points would fail.
                  Assert.Equal("Sugar Beet=600,Wheat=8000,Barley=4100,Canola=2300,Maize=15000,Potatoes=950,Woodchips=0", Chart())
                  ' The loan message must hide again for the second slot.
                  Assert.False(main.UIselector1.debtMess.Visible)
                  Assert.Equal({"3 Bales", m & "942", "2"}, {main.Bales1.Bcount.Text, main.Bales1.Label3.Text, main.UIselector1.Uinc.Text})
              End Sub, share)
    End Sub

    <Fact>
    Sub SyncReadsDotDecimalsInCommaCulture()
        RunUi(Sub()
                  ' nl-NL uses a comma as decimal separator. The sync must still parse the dot
                  ' values in the XML, and it shows money in the thread culture, so 125000.75
                  ' appears as 125000,75.
                  Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("nl-NL")
                  ' A fresh profile keeps the edit of savegame1 away from Folder, which the other
                  ' tests share.
                  Environment.CurrentDirectory = LayProfile()
                  Dim save = "C:\Users\" & Environment.UserName & "\Documents\My Games\FarmingSimulator2015\savegame1\careersavegame.xml"
                  ' Gives money and loan dot decimals; the loan of 200000.00 must still show the
                  ' loan message.
                  File.WriteAllText(save, File.ReadAllText(save).Replace("money=""125000""", "money=""125000.75""").Replace("loan=""200000""", "loan=""200000.00"""))
                  Dim sync As New FarmingBank.liveSync
                  sync.gen_session()
                  PickSlot(0)
                  Forms.fb16.Button3.PerformClick()
                  Assert.Equal("125000,75", Forms.fb16.Button4.Text)
                  Assert.True(Forms.fb16.UIselector1.debtMess.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub MoneyValLetsPoundOverDollarOverEuroAndKeepsSignWithoutFlag()
        ' Runs without RunUi and opens no form; it only reads the moneychar setting back.
        Dim sync As New FarmingBank.liveSync
        ' Each case sets eu, dol and pd in that order. pd wins over dol, and dol over eu. The last
        ' case, with no flag set, follows a euro case and expects the euro sign still.
        For Each flags In {({True, True, True}, "£ "), ({True, True, False}, "$ "), ({True, False, False}, "€ "), ({False, False, False}, "€ ")}
            Settings.eu = flags.Item1(0)
            Settings.dol = flags.Item1(1)
            Settings.pd = flags.Item1(2)
            sync.moneyVal()
            ' Trim makes the check independent of the spaces around the symbol.
            Assert.Equal(flags.Item2.Trim(), Settings.moneychar.Trim())
        Next
    End Sub

    <Fact>
    Sub StopSessionHidesPanelsAndStopsSync()
        RunUi(Sub()
                  Dim sync As New FarmingBank.liveSync
                  sync.gen_session()
                  PickSlot(0)
                  Dim main = Forms.fb16
                  main.Button10.PerformClick()
                  Assert.Equal("Nothing active", main.Status_i.Text)
                  Dim panels = {main.Lsvisual, main.Mbarspanel, main.UIselector1, main.Panel7, main.Vbox}
                  Assert.DoesNotContain(panels, Function(c) c.Visible)
                  ' Or over all four: any button or timer still enabled fails the test.
                  Assert.False(main.Button10.Enabled Or main.Button3.Enabled Or main.bigSync.Enabled Or main.mailsync.Enabled)
                  Assert.False(Forms.Mform.Visible)
                  ' Stopping hides the chooser but leaves the main window open.
                  Assert.True(main.Visible)
              End Sub)
    End Sub
End Class
