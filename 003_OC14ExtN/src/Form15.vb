''' <summary>
''' Keeps three free-text notes and the window's position and size in the per-user settings store
''' under "Operation Center Platform". It reads them on load and writes them on close. A
''' minute-resolution heartbeat in the "timestamp" section keeps two copies from running: Timer2
''' writes the current HH:MM, Load quits if it finds the current minute already stored, and the
''' closing handler removes the stamp. Timer3 polls the font setting and restyles the boxes when it
''' differs from lastFontArt, which Load seeds. Closing this window exits the whole application, and
''' every handler ignores runtime errors.
''' </summary>
Public Class Form15

    ''' <summary>
    ''' Only Load sets this, to 1, when it detects another copy. It stays Nothing otherwise, so the
    ''' closing handler's "= 1" tests are false for a normal copy.
    ''' </summary>
    Private otherInstance As Object

    Private Sub Form15_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' Both timers stop first, so no later tick rewrites the heartbeat deleted below or
        ' restyles fonts during shutdown.
        Timer2.Enabled = False
        Timer3.Enabled = False
        ' A copy that quit at startup loaded no notes and no bounds, so it saves none.
        If otherInstance = 1 Then GoTo 11
        SaveSetting("Operation Center Platform", "settings", "notizzettel", TextBox1.Text)
        SaveSetting("Operation Center Platform", "settings", "notizzettel2", TextBox2.Text)
        SaveSetting("Operation Center Platform", "settings", "notizzettel3", TextBox3.Text)

        ' A minimized window reports a parked position and size rather than its restored bounds,
        ' so bounds are skipped; the notes above are still saved.
        If Me.WindowState = FormWindowState.Minimized Then GoTo 10
        SaveSetting("Operation Center Platform", "settings", "notewindow_left", Me.Left)
        SaveSetting("Operation Center Platform", "settings", "notewindow_top", Me.Top)
        SaveSetting("Operation Center Platform", "settings", "notewindow_width", Me.Width)
        SaveSetting("Operation Center Platform", "settings", "notewindow_height", Me.Height)
10:
        If otherInstance = 1 Then GoTo 11
        ' Removing the stamp lets a new copy start within the same minute without mistaking this
        ' closed one for a live one.
        DeleteSetting("Operation Center Platform", "timestamp", "notizen")
11:
        ' This ends the whole application, not just this window, whatever started the close.
        Application.Exit()

    End Sub

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Timer2 rewrites this HH:MM stamp every minute while a copy is open. A match means
        ' another copy is live, so this one quits, and otherInstance = 1 tells the closing handler
        ' to leave that stamp alone.
        If GetSetting("Operation Center Platform", "timestamp", "notizen", "") = Microsoft.VisualBasic.Left(TimeString, 5) Then otherInstance = 1 : Application.Exit() : Exit Sub
        ' Borrows the icon from Form1's default instance.
        Me.Icon = Form1.Icon
        TextBox1.Text = GetSetting("Operation Center Platform", "settings", "notizzettel", "")
        TextBox2.Text = GetSetting("Operation Center Platform", "settings", "notizzettel2", "")
        TextBox3.Text = GetSetting("Operation Center Platform", "settings", "notizzettel3", "")
        ' In this first placement pass, a window with no saved position sits at the right edge of
        ' the primary working area, centered vertically. The -99 below marks a size that was never
        ' saved, which keeps the designer size.
        Me.Left = GetSetting("Operation Center Platform", "settings", "notewindow_left", Screen.PrimaryScreen.WorkingArea.Left + Screen.PrimaryScreen.WorkingArea.Width - Me.Width)
        Me.Top = GetSetting("Operation Center Platform", "settings", "notewindow_top", Screen.PrimaryScreen.WorkingArea.Top + Screen.PrimaryScreen.WorkingArea.Height / 2 - Me.Height / 2)
        If GetSetting("Operation Center Platform", "settings", "notewindow_width", -99) <> -99 Then Me.Width = GetSetting("Operation Center Platform", "settings", "notewindow_width", -99)
        If GetSetting("Operation Center Platform", "settings", "notewindow_height", -99) <> -99 Then Me.Height = GetSetting("Operation Center Platform", "settings", "notewindow_height", -99)
        ' If less than a tenth of the width shows on the left, the saved left and width are
        ' dropped: width 300 with Left -280 gives a right edge of 20, below 30. This test and the
        ' next three consider only the primary screen.
        If (Me.Left + Me.Width) < Me.Width / 10 Then DeleteSetting("Operation Center Platform", "settings", "notewindow_left") : DeleteSetting("Operation Center Platform", "settings", "notewindow_width")
        If (Me.Top + Me.Height) < Me.Height / 10 Then DeleteSetting("Operation Center Platform", "settings", "notewindow_top") : DeleteSetting("Operation Center Platform", "settings", "notewindow_height")
        ' The same test on the right: on a 1920-wide primary screen with width 300, any Left above
        ' 1890 leaves under 30 pixels showing.
        If Me.Left > Screen.PrimaryScreen.Bounds.Width - Me.Width / 10 Then DeleteSetting("Operation Center Platform", "settings", "notewindow_left") : DeleteSetting("Operation Center Platform", "settings", "notewindow_width")
        If Me.Top > Screen.PrimaryScreen.Bounds.Height - Me.Height / 10 Then DeleteSetting("Operation Center Platform", "settings", "notewindow_top") : DeleteSetting("Operation Center Platform", "settings", "notewindow_height")
        ' This second pass reapplies whatever survived the checks. A dropped coordinate now falls
        ' back to centering on the primary screen's full bounds instead of the right edge.
        Me.Left = GetSetting("Operation Center Platform", "settings", "notewindow_left", Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2)
        Me.Top = GetSetting("Operation Center Platform", "settings", "notewindow_top", Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2)
        If GetSetting("Operation Center Platform", "settings", "notewindow_width", -99) <> -99 Then Me.Width = GetSetting("Operation Center Platform", "settings", "notewindow_width", -99)
        If GetSetting("Operation Center Platform", "settings", "notewindow_height", -99) <> -99 Then Me.Height = GetSetting("Operation Center Platform", "settings", "notewindow_height", -99)
        ' A fontart of 1 selects size 10 and any other value selects 8, in the face stored under
        ' usefont1. lastFontArt records the choice so Timer3 only restyles on a change.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            TextBox1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
            TextBox2.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
            TextBox3.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
            lastFontArt = 1
        Else
            TextBox1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
            TextBox2.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
            TextBox3.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
            lastFontArt = 0
        End If
        Me.Opacity = 1
        ' Timer1 fires once to set focus. Timer2 is also called directly, so the heartbeat is
        ' written at once instead of after its first interval.
        Timer1.Enabled = True
        Timer2.Enabled = True
        Timer3.Enabled = True
        Timer2_Tick(Me, e)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor

        ' Starts the help program from the application folder with the argument "8R". The wait
        ' cursor covers only the launch, and Resume Next ignores a missing file.
        Shell(My.Application.Info.DirectoryPath & "\ochelp.exe 8R", AppWinStyle.NormalFocus)

        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' Closing raises FormClosing, which saves the notes and exits the application.
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' It is disabled first, so it runs only once. Clearing the selection lengths leaves the
        ' restored text unhighlighted.
        Timer1.Enabled = False
        TextBox1.Focus()
        TextBox1.SelectionLength = 0
        TextBox2.SelectionLength = 0
        TextBox3.SelectionLength = 0
    End Sub

    Private lastTS As String
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        ' Writes only when the minute changes: at 14:07:05 it stores "14:07", later ticks in that
        ' minute return here, and 14:08 writes again. lastTS starts Nothing, so the first call
        ' writes.
        If lastTS = Microsoft.VisualBasic.Left(TimeString, 5) Then Exit Sub
        lastTS = Microsoft.VisualBasic.Left(TimeString, 5)
        SaveSetting("Operation Center Platform", "timestamp", "notizen", lastTS)
    End Sub

    Private lastFontArt As Object
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        ' Polling lets a fontart change made elsewhere take effect while the window is open. A
        ' change to usefont1 alone is applied only once fontart differs from lastFontArt.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = lastFontArt Then Exit Sub
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            TextBox1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
            TextBox2.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
            TextBox3.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
            lastFontArt = 1
        Else
            TextBox1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
            TextBox2.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
            TextBox3.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
            lastFontArt = 0
        End If
    End Sub

End Class
