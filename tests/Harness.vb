Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms for the tests: each test gets a new UI thread, and so new default
''' form instances, in a folder that stubs/profile.sh filled with the sample savegames.
''' </summary>
Module Harness
    Public ReadOnly Settings As FarmingBank.My.MySettings = FarmingBank.My.MySettings.Default

    ''' <summary>The folder with the local profile and the share (drive Z:).</summary>
    Public ReadOnly Folder As String = LayProfile()

    Function LayProfile() As String
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim target = Path.Combine(Path.GetTempPath(), "farmingbank-tests-" & Guid.NewGuid.ToString("N"))
        Dim script = Process.Start(New ProcessStartInfo("bash", """" & Path.Combine(root, "stubs", "profile.sh") & """ """ & target & """ farmer") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        script.StandardOutput.ReadToEnd()
        script.WaitForExit()
        Return target
    End Function

    ''' <summary>
    ''' Runs body on a new STA thread in Folder, with the local profile (share False) or the
    ''' share (share True), then disposes the forms that it opened.
    ''' </summary>
    Sub RunUi(body As Action, Optional share As Boolean = False)
        Environment.CurrentDirectory = Folder
        Settings.ipadr = If(share, "Z:\", "")
        Settings.unet = If(share, "farmer", "")
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim ui As New Thread(Sub()
                                 Try
                                     body()
                                 Catch ex As Exception
                                     failure = ExceptionDispatchInfo.Capture(ex)
                                 End Try
                                 For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                     f.Dispose()
                                 Next
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        failure?.Throw()
    End Sub

    Function Forms() As FarmingBank.My.MyProject.MyForms
        Return FarmingBank.My.MyProject.Forms
    End Function

    ''' <summary>Handles the window messages for the given time, so that timers and Shown run.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Runs body, closing each message box that it opens; returns their texts.</summary>
    Function Answering(body As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
                    Dim field = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    texts.Add(If(field Is Nothing, box.Text, CStr(field.GetValue(box))))
                    box.Close()
                Next
            End Sub
        closer.Start()
        body()
        closer.Stop()
        Return texts
    End Function

    ''' <summary>
    ''' Raises a grid's CellClick as a mouse click on that cell does, or, for row -1, as .NET does
    ''' for a click on the column's header, which Mono does not raise.
    ''' </summary>
    Sub ClickCell(grid As DataGridView, column As Integer, row As Integer)
        If row < 0 Then
            Dim key = GetType(DataGridView).GetField("CellClickEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
            Dim events = CType(GetType(ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(grid), ComponentModel.EventHandlerList)
            CType(events(key), DataGridViewCellEventHandler).Invoke(grid, New DataGridViewCellEventArgs(column, row))
            Return
        End If
        grid.CurrentCell = grid.Rows(row).Cells(column)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub
End Module
