''' <summary>
''' Edits the display and RSS feed options kept in the per-user VB settings under one application
''' section and applies changes to Form1 right away. initForm must run before the form is shown: it
''' fills the check boxes and combo boxes from the stored values and records oldURL. Button1
''' validates the message interval, saves each option, switches Form1's timers and world-clock
''' labels, then calls several Form1 tick handlers directly so the main window shows the new values
''' without waiting. Choosing the placeholder feed entry downloads a data file, fills Form5's two
''' lists from its third section, shows Form5 as a dialog, and afterwards reads RSS_URL back into
''' the combo box.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Feed URL as stored when initForm ran; Button1 compares the final combo text with it to
    ''' decide whether Form1.Timer3 is enabled.
    ''' </summary>
    Dim oldURL As String
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Because errors are skipped, a failing SaveSetting or Form1 call does not stop the steps
        ' after it.
        On Error Resume Next
        ' Only a single digit from 2 to 9 passes, so "10", "05" or " 5" are rejected. The value
        ' later sets Timer2's interval in seconds, so 5 gives 5000 ms.
        If TextBox2.Text = "2" Or TextBox2.Text = "3" Or TextBox2.Text = "4" Or TextBox2.Text = "5" Or TextBox2.Text = "6" Or TextBox2.Text = "7" Or TextBox2.Text = "8" Or TextBox2.Text = "9" Then
        Else
            MsgBox("Bitte geben Sie im Feld ""Nächste Nachricht zeigen nach"" einen Wert zwischen 2 und 9 ein.", MsgBoxStyle.Information, Me.Text)
            TextBox2.Focus()
            Exit Sub
        End If
        If CheckBox2.Checked = True Then
            SaveSetting("Operation Center Platform", "settings", "Analoguhr", 1)
        Else
            SaveSetting("Operation Center Platform", "settings", "Analoguhr", 0)
        End If
        If CheckBox3.Checked = True Then
            SaveSetting("Operation Center Platform", "settings", "Systemparameter", 1)
        Else
            SaveSetting("Operation Center Platform", "settings", "Systemparameter", 0)
        End If
        If CheckBox4.Checked = True Then
            Dim switchedOn As Integer
            switchedOn = 0
            ' switchedOn becomes 1 only when clean-up goes from off to on. The default of 1 means a
            ' missing value counts as already on.
            If GetSetting("Operation Center Platform", "settings", "Bereinigung", 1) = 0 Then
                switchedOn = 1
            End If
            SaveSetting("Operation Center Platform", "settings", "Bereinigung", 1)
            If switchedOn = 1 Then
                ' Turning Timer9 off and on around the reset restarts its interval from zero after
                ' setCleanRepeats runs and Can_Clean_Msg is removed.
                Form1.Timer9.Enabled = False
                Call Form1.setCleanRepeats()
                DeleteSetting("Operation Center Platform", "OC_Acc", "Can_Clean_Msg")
                Form1.Timer9.Enabled = True
            End If
        Else
            SaveSetting("Operation Center Platform", "settings", "Bereinigung", 0)
            ' Turning clean-up off only stops Timer9 and leaves Can_Clean_Msg as it is.
            Form1.Timer9.Enabled = False
        End If
        If CheckBox5.Checked = True Then
            SaveSetting("Operation Center Platform", "settings", "Cities", 1)
        Else
            SaveSetting("Operation Center Platform", "settings", "Cities", 0)
        End If
        ' loadSettings runs after the four flags above are saved but before Weltzeit and the RSS
        ' values, so it still sees the old values for those.
        Call Form1.loadSettings()
        If CheckBox1.Checked = True Then
            SaveSetting("Operation Center Platform", "settings", "Weltzeit", 1)
            Dim wd As String
            wd = GetSetting("Operation Center Platform", "boot", "workdir", "")
            ' A trailing backslash is added so the file name can be appended; an empty workdir
            ' becomes just "\".
            If Microsoft.VisualBasic.Strings.Right(wd, 1) = "\" Then
            Else
                wd = wd & "\"
            End If
            ' The world clocks appear only if VELLETEC.data exists, but Weltzeit is saved as 1 either
            ' way.
            If My.Computer.FileSystem.FileExists(wd & "VELLETEC.data") = True Then
                Form1.WeltzeitANC.Visible = True
                Form1.WeltzeitKAP.Visible = True
                Form1.WeltzeitLAN.Visible = True
                Form1.WeltzeitLND.Visible = True
                Form1.WeltzeitMOS.Visible = True
                Form1.WeltzeitNYC.Visible = True
                Form1.WeltzeitPEK.Visible = True
                Form1.WeltzeitRIO.Visible = True
                Form1.WeltzeitSYD.Visible = True
                ' Runs Form1's Timer6 handler at once instead of waiting for its next tick.
                Call Form1.Timer6_Tick(Me, e)
            Else
                Form1.WeltzeitANC.Visible = False
                Form1.WeltzeitKAP.Visible = False
                Form1.WeltzeitLAN.Visible = False
                Form1.WeltzeitLND.Visible = False
                Form1.WeltzeitMOS.Visible = False
                Form1.WeltzeitNYC.Visible = False
                Form1.WeltzeitPEK.Visible = False
                Form1.WeltzeitRIO.Visible = False
                Form1.WeltzeitSYD.Visible = False
            End If
        Else
            SaveSetting("Operation Center Platform", "settings", "Weltzeit", 0)
            Form1.WeltzeitANC.Visible = False
            Form1.WeltzeitKAP.Visible = False
            Form1.WeltzeitLAN.Visible = False
            Form1.WeltzeitLND.Visible = False
            Form1.WeltzeitMOS.Visible = False
            Form1.WeltzeitNYC.Visible = False
            Form1.WeltzeitPEK.Visible = False
            Form1.WeltzeitRIO.Visible = False
            Form1.WeltzeitSYD.Visible = False
        End If
        ' Empty text is stored as it stands, without a scheme prefix; the placeholder entry keeps
        ' the stored feed.
        If ComboBox2.Text = "" Then GoTo 20
        If ComboBox2.Text = "Interessante RSS-Feeds..." Then GoTo 30
        If LCase(Microsoft.VisualBasic.Strings.Left(ComboBox2.Text, 7)) = "http://" Or LCase(Microsoft.VisualBasic.Strings.Left(ComboBox2.Text, 8)) = "https://" Then
        Else
            ComboBox2.Text = "http://" & ComboBox2.Text
        End If
20:
        ' Label 30 jumps past this line, so choosing the placeholder keeps the stored feed while
        ' the interval values below are still saved.
        SaveSetting("Operation Center Platform", "settings", "RSS_URL", ComboBox2.Text)
30:
        SaveSetting("Operation Center Platform", "settings", "RSS_next", TextBox2.Text)
        SaveSetting("Operation Center Platform", "settings", "RSS_refresh", ComboBox1.Text)
        Dim nextSeconds As Integer
        ' Read back with a default of 5. Because of the check above, Timer2 ends up between 2000
        ' and 9000 ms.
        nextSeconds = GetSetting("Operation Center Platform", "settings", "RSS_next", 5)
        Form1.Timer2.Interval = nextSeconds * 1000
        ' If the placeholder entry is still selected, its text differs from oldURL, so Timer3 is
        ' enabled then as well.
        If oldURL = ComboBox2.Text Then Else Form1.Timer3.Enabled = True
        Call Form1.Timer6_Tick(Me, e)
        Call Form1.Timer7_Tick(Me, e)
        Call Form1.Timer8_Tick(Me, e)
        Me.Close()
    End Sub
    Sub initForm()
        On Error Resume Next
        oldURL = GetSetting("Operation Center Platform", "settings", "RSS_URL", "")
        ' While internet access is blocked, the world-clock box cannot be changed, but its checked
        ' state is still loaded below.
        If GetSetting("Operation Center Platform", "settings", "inet_blocked", 0) = 1 Then
            CheckBox1.Enabled = False
        Else
            CheckBox1.Enabled = True
        End If
        ' A missing value counts as on for Cities, Analoguhr, Systemparameter and Bereinigung, and
        ' as off for Weltzeit.
        If GetSetting("Operation Center Platform", "settings", "Cities", 1) = 1 Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If GetSetting("Operation Center Platform", "settings", "Analoguhr", 1) = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If GetSetting("Operation Center Platform", "settings", "Weltzeit", 0) = 1 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If GetSetting("Operation Center Platform", "settings", "Systemparameter", 1) = 1 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If GetSetting("Operation Center Platform", "settings", "Bereinigung", 1) = 1 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("10")
        ComboBox1.Items.Add("15")
        ComboBox1.Items.Add("20")
        ComboBox1.Items.Add("30")
        ComboBox1.Items.Add("60")
        ComboBox2.Items.Clear()
        ' The stored URL becomes a list entry only when it is non-empty, and the placeholder is
        ' added after it, so it is always the last item.
        If Len(GetSetting("Operation Center Platform", "settings", "RSS_URL", "")) > 0 Then
            ComboBox2.Items.Add(GetSetting("Operation Center Platform", "settings", "RSS_URL", ""))
        End If
        ComboBox2.Items.Add("Interessante RSS-Feeds...")
        ComboBox2.Text = GetSetting("Operation Center Platform", "settings", "RSS_URL", "")
        TextBox2.Text = GetSetting("Operation Center Platform", "settings", "RSS_next", "5")
        ComboBox1.Text = GetSetting("Operation Center Platform", "settings", "RSS_refresh", "15")
        ' Toggling Enabled restarts Timer1's countdown each time the form is initialised.
        Timer1.Enabled = False
        Timer1.Enabled = True
    End Sub
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        On Error Resume Next
        ' Selecting the whole text on focus lets typing replace the value instead of adding to it.
        TextBox2.SelectionStart = 0
        TextBox2.SelectionLength = Len(TextBox2.Text)
    End Sub
    Private Sub ComboBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.GotFocus
        On Error Resume Next
        ComboBox2.SelectionStart = 0
        ComboBox2.SelectionLength = Len(ComboBox2.Text)
    End Sub
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next
        ' This check comes before the placeholder test, so any selection change shows the message
        ' while access is blocked.
        If GetSetting("Operation Center Platform", "settings", "inet_blocked", 0) = 1 Then
            MsgBox("Der programminterne Internet-Zugriff ist zurzeit deaktiviert. Unter ""Extras - Optionen - Verbindungseinstellungen"" können Sie ihn wieder aktivieren.", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        If ComboBox2.Text = "Interessante RSS-Feeds..." Then
            Dim section As Integer
            Dim skipLine, feedTitle, feedLine2, feedLine3, feedLine4, header As String
            Dim found As Integer
            Dim wd As String
            wd = GetSetting("Operation Center Platform", "boot", "workdir", "")
            If Microsoft.VisualBasic.Strings.Right(wd, 1) = "\" Then
            Else
                wd = wd & "\"
            End If
            Form5.ListBox1.Items.Clear()
            Form5.ListBox2.Items.Clear()
            ' Downloads with no progress UI, a 30-second timeout, and overwriting of any earlier
            ' copy. If the download fails, errors are skipped and header does not match, which
            ' leads to the error message below.
            My.Computer.Network.DownloadFile("http://www.feeds.example/data/OC64_data_file", wd & "OC64_data_file", "", "", False, 30000, True)
            FileOpen(1, wd & "OC64_data_file", OpenMode.Input)
            header = LineInput(1)
            section = 0
            Dim k As Integer
            ' After the header, lines are skipped until the second "#" line. In that third section
            ' each feed is four lines, and a "#" in place of a title ends the loop. Example:
            ' header, a, #, b, #, T, L2, L3, L4, # puts T into ListBox1 and "T}L2}L3}L4" into
            ' ListBox2.
            If header = "#Operation Center x64 Platform - Data File" Then
                Do While Not EOF(1)
                    If section = 2 Then
                        feedTitle = LineInput(1)
                        If feedTitle = "#" Then
                            section = section + 1
                            Exit Do
                        End If
                        feedLine2 = LineInput(1)
                        feedLine3 = LineInput(1)
                        feedLine4 = LineInput(1)
                        Form5.ListBox1.Items.Add(feedTitle)
                        ' The "}" separator joins the title and the three following lines into one
                        ' entry.
                        Form5.ListBox2.Items.Add(feedTitle & "}" & feedLine2 & "}" & feedLine3 & "}" & feedLine4)
                    Else
                        skipLine = LineInput(1)
                        If skipLine = "#" Then
                            section = section + 1
                        End If
                    End If
                Loop
            Else
                FileClose(1)
                Kill(wd & "OC64_data_file")
                MsgBox("Die Liste interessanter RSS-Feeds konnte nicht geladen werden. Stellen Sie sicher, dass eine Verbindung mit dem Internet besteht und überprüfen Sie die Verbindungseinstellungen.", MsgBoxStyle.Critical, Me.Text)
                Exit Sub
            End If
10:
            ' The file is closed and deleted before Form5 opens, so Form5 works only from the list
            ' contents.
            FileClose(1)
            Kill(wd & "OC64_data_file")
            Form5.ShowDialog()
            found = 0
            ' RSS_URL is read again after Form5 closes. It is added as an entry only if no item
            ' already has that text, so no duplicate appears.
            For k = 0 To ComboBox2.Items.Count - 1
                If ComboBox2.Items(k).ToString = GetSetting("Operation Center Platform", "settings", "RSS_URL", "") Then
                    found = 1
                End If
            Next
            If found = 0 Then
                ComboBox2.Items.Add(GetSetting("Operation Center Platform", "settings", "RSS_URL", ""))
            End If
            ' If RSS_URL did not change, this puts the stored feed back in place of the
            ' placeholder text.
            ComboBox2.Text = GetSetting("Operation Center Platform", "settings", "RSS_URL", "")
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' Runs only once per start, because it turns itself off before moving focus to CheckBox2.
        Timer1.Enabled = False
        CheckBox2.Focus()
    End Sub
End Class
