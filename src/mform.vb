''' <summary>
''' Lets the user drag this borderless window by Panel1, and on load validates a new liveSync
''' instance and fills the title, summary and greeting labels. Clicking a grid row warns when its
''' map is not one of the three configured maps, and a click in the start column of a row named
''' savegame1 to savegame10 shows fb16 and hides this form. Button2 opens fb16 and stops the
''' liveSync session, and a close started by the user also closes splash.
''' </summary>
Public Class Mform
    'set allow drag maingui
    Dim allowCoolMove As Boolean = False
    ''' <summary>
    ''' Grab point in Panel1's own coordinates, kept for the whole drag.
    ''' </summary>
    Dim myCoolPoint As New Point
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        allowCoolMove = True
        myCoolPoint = New Point(e.X, e.Y)
        Cursor = Cursors.Default
    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        If allowCoolMove Then
            ' e.X and e.Y are relative to Panel1, which moves with the form, so the offset from
            ' the grab point is added to the form's position. For example, grabbing at (10,10) and
            ' moving to (15,12) shifts the form by (5,2), which puts the grab point back under the
            ' cursor.
            Me.Location = New Point(Location.X + e.X - myCoolPoint.X, Location.Y + e.Y - myCoolPoint.Y)
        End If
    End Sub

    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        allowCoolMove = False
        Cursor = Cursors.Default
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Mform_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim liveSync As New liveSync
        liveSync.validate()

        MFtitle.Text = "Choose savegame"
        Msummary.Text = "---"
        Mhlabel.Text = "Welkom terug " & My.Settings.name & " ,Kies een savegame van je spel"

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        ' splash is closed here only when fb16 is not showing.
        If Not fb16.Visible Then
            splash.Close()
        End If

    End Sub


    Private Sub MpData_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MpData.CellContentClick
    End Sub

    Private Sub MpData_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles MpData.CellClick
        ' A header click has no row of its own, so CurrentRow would be another row or Nothing.
        If e.RowIndex < 0 Then Exit Sub

        ' The Then branch is empty, so a map matching map01, map02 or map03 passes silently, and
        ' any other map gets the warning.
        If ((MpData.CurrentRow.Cells(1).Value = My.Settings.map01) Or (Me.MpData.CurrentRow.Cells(1).Value = My.Settings.map02)) Or (Me.MpData.CurrentRow.Cells(1).Value = My.Settings.map03) Then
        Else
            ' This is only a warning; the start check below still runs after it.
            MsgBox("The selected Map '" + Me.MpData.CurrentRow.Cells(1).Value + "' is not a default Giants map. There is no guarantee if it will work in Farming Bank 16.", MsgBoxStyle.Exclamation)
        End If


        ' Both parts must hold: the click is in the start column and cell 0 exactly equals one of
        ' savegame1 to savegame10. A click in any other column, or a name like savegame11, does
        ' nothing.
        If ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame1")) Or ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame2")) Or
           ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame3")) Or ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame4")) Or
           ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame5")) Or ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame6")) Or
           ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame7")) Or ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame8")) Or
           ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame9")) Or ((e.ColumnIndex = start.Index) And (Me.MpData.CurrentRow.Cells(0).Value = "savegame10")) Then

            fb16.Show()
            Me.Hide()
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        fb16.Enabled = True
        Close()
    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs)
        Application.Exit()
    End Sub

    Private Sub Mform_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.FromArgb(1, 105, 201), ButtonBorderStyle.Solid)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        fb16.Show()
        Dim liveSync As New liveSync
        ' The session is stopped on a newly created liveSync instance, after fb16 is already
        ' shown.
        liveSync.stop_session()
        Me.Hide()
    End Sub

    Private Sub Mform_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closes that come from code, such as Application.Exit, do not close splash here.
        If e.CloseReason = CloseReason.UserClosing Then
            splash.Close()

        End If
    End Sub
End Class
