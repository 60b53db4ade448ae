Imports System.IO
Imports System.Xml


''' <summary>
''' Reads career and vehicle save files from the local user profile or, when ipadr is set, from the
''' network share, and fills MpData and the fb16 panels.
''' </summary>
Public Class liveSync
    'Liveparse Settings
    Dim LSuserpath As String = Environment.UserName
    ''' <summary>
    ''' Starts and ends with a backslash because it sits between the user name and the slot folder
    ''' name.
    ''' </summary>
    Dim LSdocpath As String = "\Documents\My Games\FarmingSimulator2015\"
    ''' <summary>
    ''' Index 0 is the career save read by validate and uiselector_module; index 1 is the vehicle
    ''' file read by animals_module, vehicle_module and bale_module. Both start with a backslash
    ''' because they follow the slot folder name directly.
    ''' </summary>
    Dim LSgamexml() As String = {"\careersavegame.xml", "\vehicles.xml"}
    ''' <summary>
    ''' Local root of the user profiles, ending in a backslash so the login name follows directly.
    ''' With login name "player", slot 1 resolves to C:\Users\player followed by LSdocpath,
    ''' savegame1 and \careersavegame.xml. Local reads therefore find the saves only when the
    ''' profile folder carries the login name and sits on drive C.
    ''' </summary>
    Dim LSWinuserspath As String = "C:\Users\"
    ''' <summary>
    ''' Held as String, so the numbers become "1" to "10". Element 0 joined with element n gives the
    ''' folder name, e.g. "savegame" &amp; "4" = "savegame4".
    ''' </summary>
    Dim LSsgcount() As String = {"savegame", 1, 2, 3, 4, 5, 6, 7, 8, 9, 10}
    ''' <summary>
    ''' Index n holds slot n+1: index 0 ends in \savegame1\careersavegame.xml and index 9 in
    ''' \savegame10\careersavegame.xml. validate pairs index n with LSsgcount(n+1) for the row
    ''' label.
    ''' </summary>
    Dim LSfast_pathdeclare() As String =
        {LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(1) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(2) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(3) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(4) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(5) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(6) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(7) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(8) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(9) & LSgamexml(0),
        LSWinuserspath & LSuserpath & LSdocpath & LSsgcount(0) & LSsgcount(10) & LSgamexml(0)}

    ''' <summary>
    ''' Field initializers run once when liveSync is created, so a later change to ipadr or unet
    ''' does not reach these paths. ipadr is joined straight to "Users\", so it has to end with a
    ''' backslash.
    ''' </summary>
    Dim LSpathnet_ip As String = My.Settings.ipadr.ToString
    ''' <summary>
    ''' Profile folder name on the machine behind ipadr. It takes the place of the local login name
    ''' in every network path, including the ones that animals_module, uiselector_module,
    ''' vehicle_module and bale_module build on each call.
    ''' </summary>
    Dim LSpathnet_usr As String = My.Settings.unet.ToString
    ''' <summary>
    ''' Same ten-slot layout as LSfast_pathdeclare, with index n for slot n+1, but rooted at ipadr.
    ''' Index 0 is ipadr, then Users\, then unet, LSdocpath, savegame1 and \careersavegame.xml.
    ''' </summary>
    Dim LSfast_pathnetdeclare() As String =
        {LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(1) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(2) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(3) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(4) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(5) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(6) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(7) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(8) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(9) & LSgamexml(0),
         LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & LSsgcount(0) & LSsgcount(10) & LSgamexml(0)}

    'MBars Mval declarations
    Dim LSmval As String = My.Settings.moneychar

    'Savegame Validate Decs
    Dim LSxmldoc As New XmlDocument()
    ''' <summary>
    ''' Shared by validate and uiselector_module. Every use reloads the document and overwrites
    ''' these, so after uiselector_module LSattrvalue holds the loan, not the money.
    ''' </summary>
    Dim LSxmlelement As XmlElement
    ''' <summary>
    ''' Attribute node taken from the root of the loaded career file: money in validate, loan in
    ''' uiselector_module. GetAttributeNode gives Nothing when the attribute is absent, so the
    ''' InnerXml read that follows is where a missing attribute surfaces.
    ''' </summary>
    Dim LSxmlattrnode As XmlAttribute
    ''' <summary>
    ''' Raw attribute text, not a number. validate copies it into cell 2 of each row before the next
    ''' slot overwrites it, so the grid keeps the per-slot money and this field does not.
    ''' </summary>
    Dim LSattrvalue As String

    'Vehicle count decs
    Dim LStsum As String

    'Create Login Form
    Sub create_lgn()
        ' Index 1 selects the second page of Lgn_pagecontrol, which the title set next labels as
        ' registration.
        Login_form.Show()
        Login_form.Lgn_pagecontrol.SelectedIndex = 1
        Login_form.Text = "Farming Bank 16 - Register"
        ' Saved at once so the False value outlasts a restart.
        My.Settings.wizardsteps = False
        My.Settings.Save()
        ' Disabling wfb_fuse stops it from taking input; nothing in this class turns it back on.
        wfb_fuse.Enabled = False
    End Sub

    'Gloabl setting of money char
    Sub moneyVal()
        ' The checks are independent, so when several flags are true the last one wins: pd over
        ' dol over eu. With none set, moneychar keeps its stored value.
        If My.Settings.eu = True Then
            ' Each symbol carries a trailing space because callers append the amount straight
            ' after it, e.g. "€ " & "230" gives "€ 230" on the animal buttons.
            My.Settings.moneychar = "€ "
        End If
        If My.Settings.dol = True Then
            My.Settings.moneychar = "$ "
        End If
        If My.Settings.pd = True Then
            My.Settings.moneychar = "£ "
        End If
        ' Saved and then reloaded, so moneychar read afterwards comes from the stored settings.
        My.Settings.Save()
        ' LSmval copies moneychar when a liveSync instance is created. A symbol changed here
        ' therefore reaches the animal and bale texts only through an instance created afterwards.
        My.Settings.Reload()
    End Sub

    'Savegame Validator Function
    Sub validate()


        ' A slot is listed when the copy that is read below exists: the local one when ipadr is
        ' empty, else the network one.
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(0), LSfast_pathnetdeclare(0))) Then
            ' Status text for the slot check. On success it is replaced below by the slot folder
            ' name, which becomes cell 0 of the row.
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            ' Uses the same ipadr test as the File.Exists check above, so the file loaded is the
            ' one whose existence was just confirmed.
            If My.Settings.ipadr = "" Then
                ' The single shared LSxmldoc is reloaded for every slot, replacing whatever the
                ' previous slot or uiselector_module left in it.
                LSxmldoc.Load(LSfast_pathdeclare(0))
                ' DocumentElement is the root element of careersavegame.xml; money is read as an
                ' attribute of that root, not from a child element.
                LSxmlelement = LSxmldoc.DocumentElement
                ' The root element must carry a money attribute. Otherwise GetAttributeNode
                ' returns Nothing and the next line throws.
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                ' InnerXml of an attribute is its text as written in the file, so a value like
                ' "15000.25" reaches the grid unchanged; money_module parses it later.
                LSattrvalue = LSxmlattrnode.InnerXml
                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(0))
                ' A careerSavegame element without a valid attribute makes this query throw. When
                ' no element has valid="true", m is Nothing and the map cell stays empty.
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                ' The query runs here, not where it is declared, so any exception from a missing
                ' valid attribute surfaces on this line. FirstOrDefault stops at the first
                ' careerSavegame whose valid attribute is "true" and ignores later matches.
                Dim m = mapid.FirstOrDefault()

                ' progtext doubles as the slot folder name, e.g. "savegame" & "1" gives
                ' "savegame1". It becomes cell 0 of the row, which animals_module,
                ' uiselector_module and bale_module join into file paths, so it must stay the bare
                ' folder name.
                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(1)
                ' Map ids other than Map01 to Map03 are shown unchanged.
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                ' Row layout is cell 0 slot folder, cell 1 map name, cell 2 money as written in
                ' the file, and cell 3 the start label. g_information and money_module read these
                ' cells by index, so the order must not change.
                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                ' Rows.Add takes the string array as the cell values in column order, so MpData
                ' needs at least four columns.
                Mform.MpData.Rows.Add(StatusCheck)

            Else
                ' Network copy of the same steps: the parsing is identical and only the path array
                ' differs, so the two branches have to be changed together.
                LSxmldoc.Load(LSfast_pathnetdeclare(0))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml
                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(0))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                ' Network rows also get the bare slot folder in cell 0. The other modules rebuild
                ' the network path from it together with ipadr and unet, not from the path used
                ' here.
                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(1)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                ' "[LAN]" marks rows that were read from the network copy.
                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If

        Else
            ' Once this line runs, the rest of validate resumes after any failing statement. A
            ' later slot with an unreadable or incomplete file then skips only the failing
            ' statement, and its row may be built from values left by the previous slot. Slots
            ' checked before the first missing one have no such cover: an exception there leaves
            ' validate.
            On Error Resume Next
        End If

        ' Slot 2 uses index 1 of both path arrays with LSsgcount(2), so its row is labelled
        ' savegame2. Each later block follows the pattern of path index k-1 with LSsgcount(k).
        ' Rows reach MpData in slot order and missing slots are skipped, e.g. with slots 1 and 3
        ' present the rows are savegame1, then savegame3.
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(1), LSfast_pathnetdeclare(1))) Then
            wfb_fuse.progtext.Text = "Checking slot availability.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(1))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml
                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(1))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                ' The folder label has to match the slot whose file was loaded: path index 1 pairs
                ' with LSsgcount(2).
                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(2)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)

            Else
                LSxmldoc.Load(LSfast_pathnetdeclare(1))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml
                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(1))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()


                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(2)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If

        Else

            ' Once an earlier missing slot has turned on error resumption, repeating the statement
            ' has no further effect. It matters only when slot 2 is the first missing slot.
            On Error Resume Next

        End If

        ' Slot 3 uses path index 2 with LSsgcount(3), giving a row labelled savegame3.
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(2), LSfast_pathnetdeclare(2))) Then
            wfb_fuse.progtext.Text = "Checking slot availability.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(2))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml
                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(2))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(3)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)

            Else
                LSxmldoc.Load(LSfast_pathnetdeclare(2))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml
                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(2))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()


                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(3)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If
        Else

            ' Turns on error resumption for the rest of validate, unless an earlier missing slot
            ' already did.
            On Error Resume Next

        End If

        ' Slot 4 uses path index 3 with LSsgcount(4). Example: if slots 1 to 3 all exist and slot
        ' 4's file lacks a money attribute, the exception leaves validate and slots 5 to 10 are
        ' never checked.
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(3), LSfast_pathnetdeclare(3))) Then
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(3))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(3))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(4)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)
            Else

                LSxmldoc.Load(LSfast_pathnetdeclare(3))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(3))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(4)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If
        Else

            On Error Resume Next

        End If


        ' Slot 5 uses path index 4 with LSsgcount(5).
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(4), LSfast_pathnetdeclare(4))) Then
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(4))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(4))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(5)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)

            Else

                LSxmldoc.Load(LSfast_pathnetdeclare(4))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(4))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(5)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)

            End If
        Else

            On Error Resume Next

        End If

        ' Slot 6 uses path index 5 with LSsgcount(6).
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(5), LSfast_pathnetdeclare(5))) Then
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(5))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(5))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(6)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)

            Else
                LSxmldoc.Load(LSfast_pathnetdeclare(5))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(5))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(6)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If
        Else

            On Error Resume Next

        End If

        ' Slot 7 uses path index 6 with LSsgcount(7).
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(6), LSfast_pathnetdeclare(6))) Then
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(6))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(6))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(7)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)
            Else
                LSxmldoc.Load(LSfast_pathnetdeclare(6))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(6))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(7)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If
        Else

            On Error Resume Next

        End If

        ' Slot 8 uses path index 7 with LSsgcount(8).
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(7), LSfast_pathnetdeclare(7))) Then
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(7))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(7))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(8)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)
            Else

                LSxmldoc.Load(LSfast_pathnetdeclare(7))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(7))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(8)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If

        Else

            On Error Resume Next

        End If

        ' Slot 9 uses path index 8 with LSsgcount(9).
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(8), LSfast_pathnetdeclare(8))) Then
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(8))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(8))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(9)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)

            Else
                LSxmldoc.Load(LSfast_pathnetdeclare(8))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(8))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(9)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If
        Else

            On Error Resume Next

        End If

        ' Slot 10 uses path index 9 with LSsgcount(10), the last element of each array. Checking
        ' an eleventh slot would need a new entry in LSsgcount and in both path arrays, plus
        ' another block like this one.
        If File.Exists(If(My.Settings.ipadr = "", LSfast_pathdeclare(9), LSfast_pathnetdeclare(9))) Then
            wfb_fuse.progtext.Text = "Checking slot availabillity.."
            If My.Settings.ipadr = "" Then
                LSxmldoc.Load(LSfast_pathdeclare(9))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathdeclare(9))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(10)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start"}
                Mform.MpData.Rows.Add(StatusCheck)

            Else


                LSxmldoc.Load(LSfast_pathnetdeclare(9))
                LSxmlelement = LSxmldoc.DocumentElement
                LSxmlattrnode = LSxmlelement.GetAttributeNode("money")
                LSattrvalue = LSxmlattrnode.InnerXml

                'LINQ
                Dim doc As XDocument = XDocument.Load(LSfast_pathnetdeclare(9))
                Dim mapid = (From d As XElement In doc.Descendants("careerSavegame")
                             Where d.Attribute("valid").Value = "true"
                             Select d.Attribute("mapId").Value)
                Dim m = mapid.FirstOrDefault()

                wfb_fuse.progtext.Text = LSsgcount(0) & LSsgcount(10)
                If m = "Map01" Then : m = My.Settings.map01 : End If
                If m = "Map02" Then : m = My.Settings.map02 : End If
                If m = "Map03" Then : m = My.Settings.map03 : End If

                Dim StatusCheck As String() = {wfb_fuse.progtext.Text, m, LSattrvalue, "Start[LAN]"}
                Mform.MpData.Rows.Add(StatusCheck)
            End If
        Else

            ' Resumption turned on here still covers the RowCount check and the UI updates below,
            ' because it lasts until validate returns.
            On Error Resume Next

        End If

        ' validate never clears MpData, so calling it again appends every found slot a second
        ' time.
        If Mform.MpData.RowCount = 0 Then
            ' MpData may already hold rows from an earlier call. In that case the message is
            ' skipped even when this call found no slot.
            MsgBox("No savegames found. Make sure that you have created a savegame first", MsgBoxStyle.Question)
        Else
            ' Marks the third wizard step with the green check resource. This and showing the grid
            ' happen only when MpData holds at least one row.
            wfb_fuse.W3step3.Image = My.Resources.checked_green_icon
            Mform.MpData.Visible = True
        End If

    End Sub

    'Sync type Selector General Information
    Sub g_information()
        ' Copies the selected slot's map name and folder label into the fb16 info labels; nothing
        ' is read from disk here.
        Dim mapname As String
        ' Needs a selected row in MpData. Cell 1 is the map name and cell 0 the slot folder, both
        ' set by validate.
        mapname = Mform.MpData.CurrentRow.Cells(1).Value
        fb16.Minfo.Text = mapname
        Dim savegamefn As String
        ' The cell value is an Object converted to String on assignment; an empty cell gives
        ' Nothing, which shows as an empty label.
        savegamefn = Mform.MpData.CurrentRow.Cells(0).Value
        fb16.Sinfo.Text = savegamefn
    End Sub
    'Sync type selector Money Module
    Sub money_module()
        Dim moneyText As String
        ' Cell 2 is the money text copied from the save root.
        moneyText = Mform.MpData.CurrentRow.Cells(2).Value
        fb16.Button4.Text = moneyText
        ' The save writes numbers with a dot decimal, so they are parsed culture-independently.
        ' If parsing throws, Button4 keeps the raw text set above.
        Dim money As Double = Double.Parse(moneyText, Globalization.CultureInfo.InvariantCulture)
        ' ToString formats with the current culture, so "12345.5" from the file shows as 12345.5
        ' under a dot-decimal culture and as 12345,5 under a comma-decimal one, without thousands
        ' separators.
        fb16.Button4.Text = money.ToString

    End Sub
    'Sync type selector animal module
    Sub animals_module()

        ' gid is the slot folder label from cell 0, e.g. "savegame3", which puts vehicles.xml at
        ' savegame3\vehicles.xml under the local or the network root.
        Dim gid As String
        gid = Mform.MpData.CurrentRow.Cells(0).Value
        ' Built in both cases, but used only on the network branch.
        Dim patha = LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & gid & LSgamexml(1)
        ' Both branches run the same three animal blocks (chickens, cows, sheep); only the file
        ' path differs.
        If My.Settings.ipadr = "" Then
            ' vehicles.xml is read three times from the same path, once per animal block, and each
            ' XDocument is independent. A path change has to be made in all three Load calls.
            Dim doc1 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(1))
            ' Every element carrying this attribute overwrites the same buttons, so the last one
            ' in vehicles.xml is the one shown.
            For Each att As XAttribute In doc1.Descendants("onCreateLoadedObject").Attributes("numActivePickupObjects")

                ' When no element carries numActivePickupObjects, the loop body never runs and
                ' Button1 to Button3 keep their earlier text, possibly from another slot. When
                ' fewer than two attributes precede it, the first PreviousAttribute gives Nothing
                ' and the second call throws.
                If att.Name = "numActivePickupObjects" Then
                    ' The chicken count is the attribute two places before numActivePickupObjects,
                    ' so attribute order in the file matters. Example: 20 gives Button2 "230" (20
                    ' × 11.5) and Button3 "20".
                    Dim pval = CStr(att.PreviousAttribute.PreviousAttribute)
                    ' pval is text, so the multiplication converts it to a number using the
                    ' current culture and turns the product back into text. Example: 3 gives
                    ' "34.5" under a dot-decimal culture.
                    Dim pv As String = pval * 11.5
                    ' Multiplying by 1.0 yields the count itself as text, e.g. "20" stays "20", so
                    ' Button3 shows the count with the currency symbol in front.
                    Dim cal2 As String = pval * 1.0
                    fb16.Animals1.Button1.Text = pval & " Chickens"
                    fb16.Animals1.Button2.Text = LSmval & pv
                    fb16.Animals1.Button3.Text = LSmval & cal2
                Else
                    fb16.Animals1.Button1.Text = ("|!error|" & " Chickens")
                End If

            Next

            Dim doc2 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(1))
            For Each att As XAttribute In doc2.Descendants("onCreateLoadedObject").Attributes("manureHeapFillLevel")

                ' As with chickens, the cow count is read by position. The element needs at least
                ' three attributes before manureHeapFillLevel, or the PreviousAttribute chain
                ' reaches Nothing and throws.
                If att.Name = "manureHeapFillLevel" Then
                    ' The cow count sits three attributes before manureHeapFillLevel. Example: 10
                    ' cows give Button9 400 (10 × 40) and Button8 6740 (10 × 674). The two factors
                    ' go to the buttons in the opposite order from the chicken block.
                    Dim pval = CStr(att.PreviousAttribute.PreviousAttribute.PreviousAttribute)
                    Dim pv As String = pval * 40
                    Dim cal2 As String = pval * 674
                    fb16.Animals1.Button7.Text = pval & " Cows"
                    fb16.Animals1.Button8.Text = LSmval & cal2
                    fb16.Animals1.Button9.Text = LSmval & pv
                Else
                    fb16.Animals1.Button1.Text = ("|!error|" & " Cows")

                End If

            Next

            ' This block walks every onCreateLoadedObject element, not a filtered attribute list,
            ' so the elements holding chicken and cow data also go through the attribute-count
            ' test.
            Dim doc3 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(1))
            For Each zelem As XElement In doc3.Descendants("onCreateLoadedObject")


                Dim i As Integer
                ' The empty loop only counts. On exit i equals the attribute count, or 0 when
                ' there are none, so the test below picks elements with exactly three attributes.
                For i = 0 To zelem.Attributes.Count - 1
                Next
                ' Every onCreateLoadedObject element writes one of the two texts, so the last
                ' element in the file decides what Button4 shows. Example: 10 sheep give Button6 200
                ' (10 × 20) and Button5 350 (10 × 35).
                If i = 3 Then
                    ' numAnimals0 is read by name, unlike the chicken and cow counts, which are
                    ' read by position.
                    Dim pval = CStr(zelem.Attribute("numAnimals0"))
                    Dim pv As String = pval * 20
                    Dim cal2 As String = pval * 35
                    fb16.Animals1.Button4.Text = pval & " Sheeps"
                    fb16.Animals1.Button5.Text = LSmval & cal2
                    fb16.Animals1.Button6.Text = LSmval & pv
                Else

                    fb16.Animals1.Button4.Text = ("|!error|" & " Sheeps")

                End If

            Next

        Else

            ' Network branch: the same three blocks run against patha, so changes have to be
            ' mirrored in both branches.
            Dim doc1 As XDocument = XDocument.Load(patha)

            For Each att As XAttribute In doc1.Descendants("onCreateLoadedObject").Attributes("numActivePickupObjects")

                If att.Name = "numActivePickupObjects" Then
                    Dim pval = CStr(att.PreviousAttribute.PreviousAttribute)
                    Dim pv As String = pval * 11.5
                    Dim cal2 As String = pval * 1.0
                    fb16.Animals1.Button1.Text = pval & " Chickens"
                    fb16.Animals1.Button2.Text = LSmval & pv
                    fb16.Animals1.Button3.Text = LSmval & cal2
                Else
                    fb16.Animals1.Button1.Text = ("|!error|" & " Chickens")
                End If

            Next

            Dim doc2 As XDocument = XDocument.Load(patha)

            For Each att As XAttribute In doc2.Descendants("onCreateLoadedObject").Attributes("manureHeapFillLevel")

                If att.Name = "manureHeapFillLevel" Then
                    Dim pval = CStr(att.PreviousAttribute.PreviousAttribute.PreviousAttribute)
                    Dim pv As String = pval * 40
                    Dim cal2 As String = pval * 674
                    fb16.Animals1.Button7.Text = pval & " Cows"
                    fb16.Animals1.Button8.Text = LSmval & cal2
                    fb16.Animals1.Button9.Text = LSmval & pv
                Else
                    fb16.Animals1.Button1.Text = ("|!error|" & " Cows")

                End If

            Next

            Dim doc3 As XDocument = XDocument.Load(patha)

            For Each zelem As XElement In doc3.Descendants("onCreateLoadedObject")

                Dim i As Integer
                For i = 0 To zelem.Attributes.Count - 1
                Next
                If i = 3 Then
                    Dim pval = CStr(zelem.Attribute("numAnimals0"))
                    Dim pv As String = pval * 20
                    Dim cal2 As String = pval * 35
                    fb16.Animals1.Button4.Text = pval & " Sheeps"
                    fb16.Animals1.Button5.Text = LSmval & cal2
                    fb16.Animals1.Button6.Text = LSmval & pv
                Else

                    fb16.Animals1.Button4.Text = ("|!error|" & " Sheeps")

                End If

            Next

        End If

    End Sub

    'Liveparse UI selector module


    Sub uiselector_module()
        ' gid comes from cell 0 of the selected row, so the chart and the loan text describe
        ' whichever slot is currently selected in MpData.
        Dim gid As String
        gid = Mform.MpData.CurrentRow.Cells(0).Value

        ' Cleared first so that choosing another slot replaces the points instead of adding to
        ' them.
        fb16.UIselector1.Chart1.Series("storage").Points.Clear()
        ' Network path to careersavegame.xml. It is built on every call but read only when ipadr
        ' is set.
        Dim pathA = LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & gid & LSgamexml(0)


        ' Seven fill types are charted in a fixed order, each with its own reload and query. The
        ' order of points in the series follows the order of these AddXY calls: Sugar Beet, Wheat,
        ' Barley, Canola, Maize, Potatoes, Woodchips.
        If My.Settings.ipadr = "" Then
            'Lokaler Zugriff
            'Sugar Beet
            Dim doc1 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            ' Looks only at farmSiloAmount elements inside farmSiloAmounts directly below
            ' careerSavegame. The first match for the fill type wins, and a farmSiloAmount without
            ' a fillType attribute makes the query throw.
            Dim bv = (From d In doc1.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                Where d.Attribute("fillType").Value = "sugarBeet"
                                Select d.Attribute("amount").Value).FirstOrDefault

            Dim split1() As String
            ' Only the part before the first dot is kept, so "1234.56" is charted as 1234. If the
            ' fill type is missing, bv is Nothing, Split gives one empty string and CInt throws.
            ' Only woodChips below has a "0" fallback.
            split1 = Split(bv, ".")
            ' CInt throws on an integer part above 2147483647. The chart then keeps only the
            ' points added before this one.
            Dim su = CInt(split1(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Sugar Beet", Convert.ToDouble(su))

            'wheat
            Dim doc2 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            Dim bv2 = (From d In doc2.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                  Where d.Attribute("fillType").Value = "wheat"
                                  Select d.Attribute("amount").Value).FirstOrDefault
            Dim split2() As String
            split2 = Split(bv2, ".")
            Dim suw = CInt(split2(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Wheat", Convert.ToDouble(suw))
            'Barley
            Dim doc3 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            Dim bv3 = (From d In doc3.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                  Where d.Attribute("fillType").Value = "barley"
                                  Select d.Attribute("amount").Value).FirstOrDefault
            Dim split3() As String
            split3 = Split(bv3, ".")
            Dim sub3 = CInt(split3(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Barley", Convert.ToDouble(sub3))
            'Canola
            Dim doc4 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            ' The save calls canola "rape", so the fill type key differs from the chart label.
            Dim bv4 = (From d In doc4.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                  Where d.Attribute("fillType").Value = "rape"
                                  Select d.Attribute("amount").Value).FirstOrDefault
            Dim split4() As String
            split4 = Split(bv4, ".")
            Dim su4 = CInt(split4(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Canola", Convert.ToDouble(su4))
            'Maize
            Dim doc5 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            Dim bv5 = (From d In doc5.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                  Where d.Attribute("fillType").Value = "maize"
                                  Select d.Attribute("amount").Value).FirstOrDefault
            Dim split5() As String
            split5 = Split(bv5, ".")
            Dim su5 = CInt(split5(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Maize", Convert.ToDouble(su5))

            'Potato
            Dim doc6 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            Dim bv6 = (From d In doc6.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                  Where d.Attribute("fillType").Value = "potato"
                                  Select d.Attribute("amount").Value).FirstOrDefault
            Dim split6() As String
            split6 = Split(bv6, ".")
            Dim su6 = CInt(split6(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Potatoes", Convert.ToDouble(su6))

            'woodchips
            Dim doc7 As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            Dim bv7 = (From d In doc7.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                  Where d.Attribute("fillType").Value = "woodChips"
                                  Select d.Attribute("amount").Value).FirstOrDefault
            Dim split7() As String
            ' A missing woodChips entry gives Nothing, which equals "" here, so it is charted as
            ' 0.
            If bv7 = "" Then bv7 = "0"
            split7 = Split(bv7, ".")
            Dim su7 = CInt(split7(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Woodchips", Convert.ToDouble(su7))

            'loan

            LSxmldoc.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(0))
            ' The loan is read through the same shared XmlDocument fields that validate uses, so
            ' after this LSattrvalue holds the loan text.
            LSxmlelement = LSxmldoc.DocumentElement
            LSxmlattrnode = LSxmlelement.GetAttributeNode("loan")
            ' A save without a loan attribute leaves LSxmlattrnode as Nothing, so this line throws
            ' after all seven chart points have been added.
            LSattrvalue = LSxmlattrnode.InnerXml
            ' Parsed with the invariant culture, so "200000.000" becomes 200000 whatever the
            ' current culture is.
            Dim loan As Double = Double.Parse(LSattrvalue, Globalization.CultureInfo.InvariantCulture)
            ' loanText uses the current culture, so 150000.5 shows as 150000,5 under a
            ' comma-decimal culture.
            Dim loanText As String = loan.ToString

            ' Only a loan of exactly 200000 shows the message. Any other amount, including a
            ' partly paid loan, hides it.
            If loan = 200000 Then
                ' The Double comparison is exact: a file value of "200000" or "200000.0" matches,
                ' while 199999.99 does not.
                fb16.UIselector1.debtMess.Visible = True
                ' The euro sign is fixed here and does not follow LSmval.
                fb16.UIselector1.debtMess.Text = "€ " & loanText & "  You can't borrow money. Make sure to pay it back soon ;)"
            Else
                fb16.UIselector1.debtMess.Visible = False
                fb16.UIselector1.debtMess.Text = "Congratulations ! You are out of Debt and now running on Private Income."

            End If
        Else
            'Netzwerk Sugar Beet
            Dim doc1 As XDocument = XDocument.Load(pathA)
            ' The network branch repeats the seven fill types and the loan check against pathA, so
            ' both branches have to change together.
            Dim bv = (From d In doc1.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                          Where d.Attribute("fillType").Value = "sugarBeet"
                                          Select d.Attribute("amount").Value).FirstOrDefault

            Dim split1() As String
            split1 = Split(bv, ".")
            Dim su = CInt(split1(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Sugar Beet", Convert.ToDouble(su))

            'wheat
            Dim doc2 As XDocument = XDocument.Load(pathA)
            Dim bv2 = (From d In doc2.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                               Where d.Attribute("fillType").Value = "wheat"
                                               Select d.Attribute("amount").Value).FirstOrDefault

            Dim split2() As String
            split2 = Split(bv2, ".")
            Dim suw = CInt(split2(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Wheat", Convert.ToDouble(suw))
            'Barley
            Dim doc3 As XDocument = XDocument.Load(pathA)
            Dim bv3 = (From d In doc3.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                Where d.Attribute("fillType").Value = "barley"
                                Select d.Attribute("amount").Value).FirstOrDefault

            Dim split3() As String
            split3 = Split(bv3, ".")
            Dim sub3 = CInt(split3(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Barley", Convert.ToDouble(sub3))
            'Canola
            Dim doc4 As XDocument = XDocument.Load(pathA)
            Dim bv4 = (From d In doc4.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                           Where d.Attribute("fillType").Value = "rape"
                           Select d.Attribute("amount").Value).FirstOrDefault

            Dim split4() As String
            split4 = Split(bv4, ".")
            Dim su4 = CInt(split4(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Canola", Convert.ToDouble(su4))
            'Maize
            Dim doc5 As XDocument = XDocument.Load(pathA)
            Dim bv5 = (From d In doc5.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                                                     Where d.Attribute("fillType").Value = "maize"
                                                     Select d.Attribute("amount").Value).FirstOrDefault

            Dim split5() As String
            split5 = Split(bv5, ".")
            Dim su5 = CInt(split5(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Maize", Convert.ToDouble(su5))

            'Potato
            Dim doc6 As XDocument = XDocument.Load(pathA)
            Dim bv6 = (From d In doc6.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                           Where d.Attribute("fillType").Value = "potato"
                        Select d.Attribute("amount").Value).FirstOrDefault

            Dim split6() As String
            split6 = Split(bv6, ".")
            Dim su6 = CInt(split6(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Potatoes", Convert.ToDouble(su6))

            'woodchips
            Dim doc7 As XDocument = XDocument.Load(pathA)
            Dim bv7 = (From d In doc7.Descendants("careerSavegame").Elements("farmSiloAmounts").Elements("farmSiloAmount")
                             Where d.Attribute("fillType").Value = "woodChips"
                         Select d.Attribute("amount").Value).FirstOrDefault

            Dim split7() As String
            If bv7 = "" Then bv7 = "0"
            split7 = Split(bv7, ".")
            Dim su7 = CInt(split7(0))
            fb16.UIselector1.Chart1.Series("storage").Points.AddXY("Woodchips", Convert.ToDouble(su7))

            'loan

            LSxmldoc.Load(pathA)
            LSxmlelement = LSxmldoc.DocumentElement
            LSxmlattrnode = LSxmlelement.GetAttributeNode("loan")
            LSattrvalue = LSxmlattrnode.InnerXml
            Dim loan As Double = Double.Parse(LSattrvalue, Globalization.CultureInfo.InvariantCulture)
            Dim loanText As String = loan.ToString

            If loan = 200000 Then
                fb16.UIselector1.debtMess.Visible = True
                fb16.UIselector1.debtMess.Text = "€ " & loanText & "  You can't borrow money. Make sure to pay it back soon ;)"
            Else
                fb16.UIselector1.debtMess.Visible = False
                fb16.UIselector1.debtMess.Text = "Congratulations ! You are out of Debt and now running on Private Income."

            End If

        End If

    End Sub

    'Workflow vehicle module
    Sub vehicle_module()
        ' Counts the vehicles in the selected slot and only stores the result. totalsum later
        ' writes it to Uinc, so vehicle_module has to run first.
        Dim gid As String
        gid = Mform.MpData.CurrentRow.Cells(0).Value
        ' patha starts as the network path and is swapped for the local one when ipadr is empty,
        ' so this module has a single Load call instead of two branches.
        Dim patha = LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & gid & LSgamexml(1)
        If My.Settings.ipadr = "" Then
            patha = LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(1)
        End If
        Dim doc As XDocument = XDocument.Load(patha)
        ' Counts vehicle elements directly under careerVehicles; bale_module counts item elements
        ' instead. Example: three vehicle children give "3".
        LStsum = doc.Descendants("careerVehicles").Elements("vehicle").Count.ToString
    End Sub

    'Sync Selector Bale module
    Sub bale_module()
        ' Counts the Bale items in the selected slot's vehicles.xml and prices them at a fixed 314
        ' each.
        Dim gid As String
        gid = Mform.MpData.CurrentRow.Cells(0).Value
        ' Built in both cases, but used only in the network branch.
        Dim patha = LSpathnet_ip & "Users\" & LSpathnet_usr & LSdocpath & gid & LSgamexml(1)

        If My.Settings.ipadr = "" Then
            Dim doc As XDocument = XDocument.Load(LSWinuserspath & LSuserpath & LSdocpath & gid & LSgamexml(1))
            ' Every item needs a className attribute and every Bale item a baleValueScale
            ' attribute, or enumerating this query throws.
            Dim bales = (From d In doc.Descendants("careerVehicles").Elements("item")
                            Where d.Attribute("className").Value = "Bale"
                            Select d.Attribute("baleValueScale").Value)

            Dim balecount As Integer
            ' Same counting idiom: balecount ends equal to bales.Count, or 0 when there are no
            ' bales. Example: 12 bales give 12 × 314 = 3768.
            For balecount = 0 To bales.Count - 1
            Next

            fb16.Bales1.Bcount.Text = balecount.ToString & " Bales"
            ' Integer multiplication, e.g. 5 bales give 1570.
            Dim fval = balecount * 314
            ' The symbol captured in LSmval goes first, e.g. "€ 1570" with the euro setting.
            fb16.Bales1.Label3.Text = LSmval & fval.ToString
        Else

            Dim doc As XDocument = XDocument.Load(patha)
            Dim bales = (From d In doc.Descendants("careerVehicles").Elements("item")
                            Where d.Attribute("className").Value = "Bale"
                            Select d.Attribute("baleValueScale").Value)

            Dim balecount As Integer
            For balecount = 0 To bales.Count - 1
            Next

            fb16.Bales1.Bcount.Text = balecount.ToString & " Bales"
            Dim fval = balecount * 314
            fb16.Bales1.Label3.Text = LSmval & fval.ToString
        End If

    End Sub


    'Generate a session
    Sub gen_session()
        ' Button10 is enabled only while a session runs. gen_session enables it and stop_session
        ' disables it, so a second call only shows Mform again.
        If fb16.Button10.Enabled = False Then



            Mform.Show()
            ' The load indicator stays visible while the session panels and timers are switched
            ' on, and is hidden at the end of this branch.
            loadindicator.Show()
            ' bigSync and mailsync are the two timers that stop_session halts; both are enabled
            ' and started here.
            fb16.bigSync.Enabled = True
            fb16.bigSync.Start()

            fb16.mailsync.Enabled = True
            fb16.mailsync.Start()
            fb16.Lsvisual.Visible = True
            fb16.Mbarspanel.Visible = True
            fb16.UIselector1.Visible = True
            ' Setting Button10 to True also sets the flag tested above, so the next call takes the
            ' Else branch.
            fb16.Button10.Enabled = True
            fb16.Button3.Enabled = True
            fb16.Panel7.Visible = True
            fb16.Vbox.Visible = True
            loadindicator.Hide()

        Else
            ' A session is already running, so Mform is shown again and the timers and panels are
            ' left as they are.
            Mform.Show()
        End If
    End Sub

    'Total Calcul
    Sub totalsum()

        ' Uinc is set to "0" and at once replaced by LStsum. It then shows the vehicle count from
        ' vehicle_module, or an empty text if that module never ran; Udebt keeps "0".
        fb16.UIselector1.Uinc.Text = "0"
        fb16.UIselector1.Udebt.Text = "0"
        fb16.UIselector1.Uinc.Text = LStsum

        ' gen_session and stop_session also show and hide this indicator.
        loadindicator.Hide()

    End Sub

    ''' <summary>
    ''' Undoes gen_session: both timers stop, the session panels hide, and any open helper forms are
    ''' hidden or closed.
    ''' </summary>
    Sub stop_session()
        ' The load indicator is shown while the session is taken down and hidden again at the end.
        loadindicator.Show()

        ' Stops mailsync and bigSync, the two timers that gen_session started, so neither fires
        ' after this.
        fb16.mailsync.Enabled = False
        fb16.mailsync.Stop()

        fb16.bigSync.Enabled = False
        fb16.bigSync.Stop()

        fb16.Lsvisual.Visible = False
        fb16.Mbarspanel.Visible = False
        fb16.UIselector1.Visible = False
        ' The status text and colour go back to their idle look.
        fb16.Status_i.Text = "Nothing active"

        fb16.fbStatus.BackColor = Color.Transparent

        ' Or evaluates all three Visible checks. If any of the forms is visible, all three are
        ' handled: addvehicle and Mform are only hidden, while addmod is closed.
        If addvehicle.Visible = True Or addmod.Visible = True Or Mform.Visible = True Then
            addvehicle.Hide()
            addmod.Close()
            Mform.Hide()

        End If

        fb16.Panel7.Visible = False
        fb16.Vbox.Visible = False

        ' Resetting these to False lets the next gen_session run its full start-up branch again.
        fb16.Button10.Enabled = False
        fb16.Button3.Enabled = False
        loadindicator.Hide()
    End Sub


End Class
