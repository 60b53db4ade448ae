''' <summary>
''' Tests the slot chooser Mform against the sample savegames that profile.sh lays out. The chooser
''' shows one row per slot with name, map, money and a start cell, read from the local profile or
''' from the share. The tests also check that a share slot is listed only if its network copy
''' exists, and that an empty folder gives a message and no grid. Last, a click on a row's map warns
''' about a custom map, and only the start cell of a real row opens fb16.
''' </summary>
Public Class SavegameTests

    <Theory>
    <InlineData(False, "Start")>
    <InlineData(True, "Start[LAN]")>
    Sub ChooserListsEachSlot(share As Boolean, label As String)
        RunUi(Sub()
                  Forms.Mform.Show()
                  Dim grid = Forms.Mform.MpData
                  Assert.True(grid.Visible)
                  Dim rows = grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
                  Assert.Equal({"savegame1|Bjornholm|125000|" & label, "savegame2|CustomValley|48750|" & label}, rows)
              End Sub, share)
    End Sub

    <Fact>
    Sub ShareListsOnlySlotsWhoseNetworkCopyExists()
        RunUi(Sub()
                  ' Lays out a fresh profile first, so that deleting a file does not change the
                  ' shared Folder that the other tests use.
                  Environment.CurrentDirectory = LayProfile()
                  File.Delete("Z:\Users\farmer\Documents\My Games\FarmingSimulator2015\savegame1\careersavegame.xml")
                  Forms.Mform.Show()
                  Assert.Equal({"savegame2"}, Forms.Mform.MpData.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value))
              End Sub, True)
    End Sub

    <Fact>
    Sub ChooserWithoutSavegamesSaysSoAndShowsNoList()
        RunUi(Sub()
                  ' The temp folder holds no profile, so the chooser finds no slot.
                  Environment.CurrentDirectory = Path.GetTempPath()
                  Dim boxes = Answering(Sub() Forms.Mform.Show())
                  Assert.Contains("No savegames found", Assert.Single(boxes))
                  Assert.False(Forms.Mform.MpData.Visible)
              End Sub)
    End Sub

    <Fact>
    Sub ClickingRowWarnsForOtherMapAndStartOpensMainWindow()
        RunUi(Sub()
                  Dim chooser = Forms.Mform
                  chooser.Show()
                  ' Clicking the map cell of row 1 (CustomValley) warns exactly once and does not
                  ' open fb16.
                  Dim warnings = Answering(Sub() ClickCell(chooser.MpData, 1, 1))
                  Assert.Contains("'CustomValley' is not a default Giants map", Assert.Single(warnings))
                  Assert.False(Forms.fb16.Visible)
                  ' Row -1 is the header of the start column; a click there must neither warn nor
                  ' open fb16.
                  Assert.Empty(Answering(Sub() ClickCell(chooser.MpData, chooser.start.Index, -1)))
                  Assert.False(Forms.fb16.Visible)
                  ' Start on row 0 opens fb16 with no message and hides the chooser.
                  Assert.Empty(Answering(Sub() ClickCell(chooser.MpData, chooser.start.Index, 0)))
                  Assert.True(Forms.fb16.Visible)
                  Assert.False(chooser.Visible)
              End Sub)
    End Sub
End Class
