' Runs the main form's news ticker, its launch links and its background watchers, all driven by
' values in the "Operation Center Platform" registry area read through GetSetting and SaveSetting.
' readRSSFeed fills the Meldungen list. Timer2 then rotates the selection and reloads the feed at
' the configured interval, and each selection change updates Label1 and the shared thisURL field
' that a click on Label1 opens. Timer4 and Timer5 poll settings that other programs may write and
' restart or exit the application when they change. Before a restart, flags are saved that Timer1
' reads and deletes on the next start. Each handler uses On Error Resume Next, so a failing
' statement is skipped rather than aborting the handler.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' Disabling the timer first makes this a one-shot start-up step, so the feed is read once
        ' here and later reloads come from Timer2.
        Timer1.Enabled = False

        Dim rssurl As String = GetSetting("Operation Center Platform", "settings", "RSS_URL")
        Call readRSSFeed(rssurl)

        ' Timer4 saves VELLETEC_normal = 1 just before Application.Restart when the window was
        ' Normal. Reading it here restores that state, and deleting it stops later starts from
        ' forcing Normal again.
        If GetSetting("Operation Center Platform", "settings", "VELLETEC_normal", 0) = 1 Then   'nach Auffrischung
            DeleteSetting("Operation Center Platform", "settings", "VELLETEC_normal")
            Me.WindowState = FormWindowState.Normal
        End If


    End Sub

    ''' <summary>
    ''' Keeps a per-date day counter in "day" and sets the "lwprf" flag once that counter passes 22,
    ''' as long as the boot "$$$" value still equals its own default (unset or exactly that string).
    ''' </summary>
    Sub checkRun()
        On Error Resume Next
        ' Gate: the method continues only while "$$$" matches its default and "day" is above 2.
        ' With "day" unset the gate reads 22 and passes, but the increment below reads 0, so the
        ' first count stores 1. After that, any stored value of 2 or less ends the method here.
        If (GetSetting("Operation Center Platform", "boot", "$$$", "84238959864329051743581987328592315") = "84238959864329051743581987328592315") And (GetSetting("Operation Center Platform", "settings", "day", 22) > 2) Then
            ' "Lizenzschein einlösen" anzeigen
        Else
            Exit Sub
        End If

        ' Once lwprf is 1, day is raised to at least 23, so the "> 22" checks elsewhere stay true
        ' even if the stored counter was lower.
        If GetSetting("Operation Center Platform", "settings", "lwprf", 0) = 1 Then
            If GetSetting("Operation Center Platform", "settings", "day", 22) > 22 Then
                '1 = Lizenzschein gezogen, 2 = Lizensschein eingelöst
            Else
                SaveSetting("Operation Center Platform", "settings", "day", 23)
            End If
        End If

        ' DateString changes once per calendar date, so however often checkRun runs, the counter
        ' rises by one per day of use and lastuse records the date that was counted.
        If Not (GetSetting("Operation Center Platform", "settings", "lastuse", "") = DateString) Then   'heute erstes Mal, den Tag erhöhen
            Dim sicheDay As String = GetSetting("Operation Center Platform", "settings", "day", 0)
            ' The stored string is converted numerically by the addition. For example, "22"
            ' becomes 23, and the check below then sets lwprf to 1.
            SaveSetting("Operation Center Platform", "settings", "day", sicheDay + 1)
            SaveSetting("Operation Center Platform", "settings", "lastuse", DateString)
            If (GetSetting("Operation Center Platform", "boot", "$$$", "84238959864329051743581987328592315") = "84238959864329051743581987328592315") And (GetSetting("Operation Center Platform", "settings", "day", 22) > 22) Then
                'Tageszähler Lizenscheineinlösung 5 Tage nach Programminstallation auf "1" (Button sichtbar machen)
                SaveSetting("Operation Center Platform", "settings", "lwprf", 1)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Each list item holds a title and a link joined by "#####". This handler shows the title with
    ''' its position and keeps the link in thisURL for Label1_MouseDown.
    ''' </summary>
    Private Sub Meldungen_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles Meldungen.SelectedIndexChanged
        On Error Resume Next
        ' thisURL is cleared first. An item without the separator makes the Element(1) assignment
        ' fail, and On Error Resume Next skips it, so the item has no link instead of keeping the
        ' previous one.
        thisURL = ""
        Dim Element() As String = Split(Meldungen.SelectedItems.Item(0).ToString, "#####")
        ' Str puts a leading space before positive numbers, hence LTrim. For example, the third of
        ' five items shows "Title (3/5)".
        Label1.Text = Element(0) & " (" & LTrim(Str(Meldungen.SelectedIndex + 1)) & "/" & LTrim(Str(Meldungen.Items.Count)) & ")"
        ' When windowMax is 1, Form6 mirrors the ticker text and cursor so both labels stay in
        ' step.
        If windowMax = 1 Then Form6.Label1.Text = Label1.Text

        thisURL = Element(1)
        ' The hand cursor appears only when the current item has a link, which matches the
        ' empty-URL exit in Label1_MouseDown.
        If thisURL = "" Then
            Label1.Cursor = System.Windows.Forms.Cursors.Arrow
            If windowMax = 1 Then Form6.Label1.Cursor = System.Windows.Forms.Cursors.Arrow
        Else
            Label1.Cursor = System.Windows.Forms.Cursors.Hand
            If windowMax = 1 Then Form6.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        End If
    End Sub

    ''' <summary>
    ''' Ticks are counted per clock minute: the first tick in a new minute only counts the minute
    ''' and may reload the feed, and every other tick moves the ticker to the next item.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next

        ' Comparing the minute as text detects a change of minute, not elapsed time, so refreshCnt
        ' counts distinct minutes seen while the timer runs.
        If refreshLastMin = Now.Minute.ToString Then
        Else
            refreshLastMin = Now.Minute.ToString
            refreshCnt += 1

            ' With RSS_refresh unset, each of these four checks matches its own default. The first
            ' one fires at refreshCnt 10 and resets the count, so the later ones never trigger and
            ' the feed reloads every 10 minutes. A stored value other than 10, 15, 20 or 30
            ' matches none of them, and no reload happens.
            If (GetSetting("Operation Center Platform", "settings", "RSS_refresh", "10") = "10") And (refreshCnt >= 10) Then
                Dim rssurl As String = GetSetting("Operation Center Platform", "settings", "RSS_URL")
                Call readRSSFeed(rssurl)
                refreshCnt = 0
            End If
            If (GetSetting("Operation Center Platform", "settings", "RSS_refresh", "15") = "15") And (refreshCnt >= 15) Then
                Dim rssurl As String = GetSetting("Operation Center Platform", "settings", "RSS_URL")
                Call readRSSFeed(rssurl)
                refreshCnt = 0
            End If
            If (GetSetting("Operation Center Platform", "settings", "RSS_refresh", "20") = "20") And (refreshCnt >= 20) Then
                Dim rssurl As String = GetSetting("Operation Center Platform", "settings", "RSS_URL")
                Call readRSSFeed(rssurl)
                refreshCnt = 0
            End If
            If (GetSetting("Operation Center Platform", "settings", "RSS_refresh", "30") = "30") And (refreshCnt >= 30) Then
                Dim rssurl As String = GetSetting("Operation Center Platform", "settings", "RSS_URL")
                Call readRSSFeed(rssurl)
                refreshCnt = 0
            End If

            ' Leaving here means the tick that starts a new minute does not advance the ticker.
            Exit Sub
        End If

        ' Advances the selection and wraps from the last item back to the first. Setting
        ' SelectedIndex raises Meldungen_SelectedIndexChanged, which updates Label1 and thisURL.
        If Meldungen.SelectedIndex < Meldungen.Items.Count - 1 Then
            Meldungen.SelectedIndex += 1
        Else
            Meldungen.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Only the left button acts. Two fixed status texts in Label1 open the feed setup dialog or
    ''' the maximized view instead of a link.
    ''' </summary>
    Sub Label1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        ' These texts are status messages, not feed items, so they have no link, and a click opens
        ' a follow-up action instead.
        If Label1.Text = "Noch kein RSS-Feed abonniert" Then
            Form2.initForm()
            Form2.ShowDialog()
            Exit Sub
        ElseIf Label1.Text = "Fehler beim Abruf des RSS-Feeds" Then
            Call maximizeWindow()
            Exit Sub
        End If

        If thisURL = "" Then Exit Sub
        Dim linkUri As Uri = Nothing
        ' Only absolute http or https addresses are opened. Anything else in the feed, including
        ' malformed text, is ignored without a message.
        If Not Uri.TryCreate(thisURL.Trim(), UriKind.Absolute, linkUri) Then Exit Sub
        If linkUri.Scheme <> Uri.UriSchemeHttp AndAlso linkUri.Scheme <> Uri.UriSchemeHttps Then Exit Sub
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' Quotes are removed from the URI before it is wrapped in quotes, so the argument passed
        ' to explorer.exe stays a single quoted token.
        Shell("explorer.exe " & """" & Replace(linkUri.AbsoluteUri, """", "") & """", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Like the other launch links below, this handler reacts only to a left click and does nothing
    ''' while the form is minimized.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Form2.initForm()
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' A one-shot feed load that also stops the ticker timer, so rotation and the minute count do
    ''' not run during this load.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        Timer3.Enabled = False
        Timer2.Enabled = False
        Dim rssurl As String = GetSetting("Operation Center Platform", "settings", "RSS_URL")
        Call readRSSFeed(rssurl)
    End Sub

    Private Sub LinkLabel11_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        ' The other program is treated as running when its stored timestamp equals the current
        ' date plus the hour and minute of TimeString. A stamp written within the same clock
        ' minute blocks the launch, and an older one does not.
        If GetSetting("Operation Center Platform", "timestamp", "oc.exe", "") = DateString & Microsoft.VisualBasic.Left(TimeString, 5) Then '2009-01-28 13:02
            MsgBox("Es läuft bereits eine Instanz von Operation Center." & vbCrLf & vbCrLf & _
            "Bitte schließen Sie das Operation Center-Programmfenster und versuchen Sie es erneut.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If

        ' The form is minimized before the launch, and the minimized guard above then ignores
        ' further clicks on these links until the form is restored.
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Shell(HomeDir + "Platform\App\oc.exe", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' The quitall_soft timestamp is deleted before each companion program is started. Its
        ' meaning is not visible in this code.
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        ' HomeDir is joined directly with the relative path, so it must already end with a
        ' backslash.
        Shell(HomeDir + "Platform\App\editor.exe /l", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub

        ' The same same-minute timestamp test as in LinkLabel11_LinkClicked, here keyed on
        ' ocfv.exe.
        If GetSetting("Operation Center Platform", "timestamp", "ocfv.exe", "") = DateString & Microsoft.VisualBasic.Left(TimeString, 5) Then '2009-01-28 13:02
            MsgBox("Es läuft bereits eine Instanz der Fotoverwaltung." & vbCrLf & vbCrLf & _
            "Bitte schließen Sie das Fotoverwaltungs-Programmfenster und versuchen Sie es erneut.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If

        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\ocfv.exe", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub


    Private Sub LinkLabel4_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        ' The helper programs take their mode from a command-line switch. Several links start the
        ' same executable with different switches.
        Shell(HomeDir + "Platform\App\oc14ext.exe /ascii", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\ocext.exe /eclp", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\oc14ext.exe /notizzettel", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\oc14ext.exe /capture", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\oc14ext.exe /color", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel12_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\oc14ext.exe /textbausteine", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\ocext.exe /cdplayer", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' A fixed address is opened, and unlike the other links quitall_soft is left untouched.
        Shell("explorer.exe " & """https://www.mapservice.example/app/location/""", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    Private Sub LinkLabel14_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        On Error Resume Next
        If e.Button = MouseButtons.Left Then 'Left is pressed 
        Else
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then Exit Sub
        Me.WindowState = FormWindowState.Minimized
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        Shell(HomeDir + "Platform\App\oc14ext.exe /download", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Polls settings that other windows can change. Any difference from the values cached in this
    ''' form leads to a full restart so the new font or color takes effect.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        On Error Resume Next
        ' FontArt is the value this instance started with. Once the stored value differs, the
        ' window state and CheckBox1 state are saved for the next start before
        ' Application.Restart.
        If FontArt = GetSetting("Operation Center Platform", "settings", "fontart", 0) Then
        Else
            If Me.WindowState = FormWindowState.Normal Then SaveSetting("Operation Center Platform", "settings", "VELLETEC_normal", 1)
            If Me.CheckBox1.Checked = False Then SaveSetting("Operation Center Platform", "settings", "VELLETEC_zero", 1)
            Application.Restart()
        End If

        ' All three channels are compared against the default 248 when unset, and a difference in
        ' any one of them is enough. For example, cached values 248/248/248 and a stored R of 200
        ' set colorChanged to 1.
        Dim colorChanged As Integer = 0
        If gcR = GetSetting("Operation Center Platform", "settings", "gui_colorR", 248) Then
        Else
            colorChanged = 1
        End If
        If gcG = GetSetting("Operation Center Platform", "settings", "gui_colorG", 248) Then
        Else
            colorChanged = 1
        End If
        If gcB = GetSetting("Operation Center Platform", "settings", "gui_colorB", 248) Then
        Else
            colorChanged = 1
        End If

        If colorChanged = 1 Then
            If Me.WindowState = FormWindowState.Normal Then SaveSetting("Operation Center Platform", "settings", "VELLETEC_normal", 1)
            ' VELLETEC_zero is written only when CheckBox1 is unchecked, so the next start can
            ' tell that the box was cleared.
            If Me.CheckBox1.Checked = False Then SaveSetting("Operation Center Platform", "settings", "VELLETEC_zero", 1)
            Application.Restart()
        End If
    End Sub

    ''' <summary>
    ''' Keeps LinkLabel15 and Label7 flush with Panel1's right edge and Label2 just left of
    ''' LinkLabel15. For example, with Panel1 800 wide, LinkLabel15 120 wide and Label2 60 wide, the
    ''' lefts become 680 and 620.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        On Error Resume Next
        LinkLabel15.Left = Panel1.Width - LinkLabel15.Width
        Label2.Left = LinkLabel15.Left - Label2.Width
        Label7.Left = Panel1.Width - Label7.Width
    End Sub

    Private Sub LinkLabel15_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        On Error Resume Next
        ' This local thisURL hides the form's ticker link, so this click leaves the selected feed
        ' item's link unchanged. An empty setting means nothing is opened.
        Dim thisURL As String = GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapLicenseURL", "")
        If thisURL = "" Then Exit Sub
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Shell("explorer " & """" & thisURL & """", AppWinStyle.NormalFocus)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Polls for requests from other programs: a start_uninst value of "1" exits the application,
    ''' and otherwise a VELLETEC_Restart value of 1 restarts it.
    ''' </summary>
    Private Sub Timer5_Tick(sender As System.Object, e As System.EventArgs) Handles Timer5.Tick
        On Error Resume Next
        ' Uninstall takes precedence: while start_uninst is "1", VELLETEC_Restart is ignored.
        If GetSetting("Operation Center Platform", "OC_Acc", "start_uninst", "0") = "1" Then
        Else
            If GetSetting("Operation Center Platform", "settings", "VELLETEC_Restart", 0) = 1 Then
                Application.Restart()
                Exit Sub
            End If
        End If
        If GetSetting("Operation Center Platform", "OC_Acc", "start_uninst", "0") = "1" Then
            ' The flag is deleted before exiting. If it stayed set, the next instance would find
            ' it on its first Timer5 tick and exit again.
            DeleteSetting("Operation Center Platform", "OC_Acc", "start_uninst")
            Application.Exit()
        End If
    End Sub

End Class
