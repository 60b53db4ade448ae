''' <summary>
''' The main window. liveSync.gen_session shows its session panels and stop_session hides them;
''' bigSync reads the slot picked in Mform into them.
''' </summary>
Public Class fb16

    ''' <summary>
    ''' Sets the currency symbol in the settings as soon as the main window loads, before any sync
    ''' writes amounts.
    ''' </summary>
    Private Sub fb16_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim liveSync As New liveSync
        liveSync.moneyVal()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Starts a session again during a running one; the tests show this reopens the slot
        ' chooser Mform.
        Dim liveSync As New liveSync
        liveSync.gen_session()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim liveSync As New liveSync
        liveSync.stop_session()
    End Sub

    ''' <summary>
    ''' Runs on each bigSync tick and on Button3. It does nothing until Mform's grid has a current
    ''' row. Then it reads that slot into every panel, with totalsum last.
    ''' </summary>
    Private Sub bigSync_Tick(sender As Object, e As EventArgs) Handles bigSync.Tick, Button3.Click
        If Mform.MpData.CurrentRow Is Nothing Then Exit Sub
        Dim liveSync As New liveSync
        liveSync.g_information()
        liveSync.money_module()
        liveSync.animals_module()
        liveSync.uiselector_module()
        liveSync.bale_module()
        liveSync.vehicle_module()
        liveSync.totalsum()
    End Sub

    ''' <summary>
    ''' Only a close by the user ends the program through splash. A close made from code leaves the
    ''' program running.
    ''' </summary>
    Private Sub fb16_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            splash.Close()
        End If
    End Sub
End Class
