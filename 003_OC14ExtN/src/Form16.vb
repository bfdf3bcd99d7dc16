''' <summary>
''' Lets the user enter up to ten web addresses, pick a target folder and download each one there in
''' turn, showing a status per address in ListView1. Step1 holds the input, and Step2 with Panel1
''' holds the progress view; LinkLabel3 does the whole run and switches between them. Registry
''' settings under "Operation Center Platform" carry the target folder, the no-caching choice and
''' the font choice. Timer3 polls the font choice so ListView1 follows changes made elsewhere.
''' Timer1 stores the current hour and minute under timestamp/download, and Load treats a matching
''' stored value as another open instance and exits. Closing deletes that value unless this was the
''' second instance.
''' </summary>
Public Class Form16
    Dim lastFontArt
    Dim otherInstance
    Dim lastTS As String
    Dim startUp = 1

    Private Sub Form16_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        Timer1.Enabled = False
        Timer3.Enabled = False
        ' A second instance must leave the timestamp in place, because it belongs to the instance
        ' that is still running.
        If otherInstance = 1 Then
        Else
            DeleteSetting("Operation Center Platform", "timestamp", "download")
        End If
        Application.Exit()
    End Sub

    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' TimeString is hours:minutes:seconds, so Left 5 keeps "hh:mm". A stored value equal to
        ' the current minute means another instance wrote it this minute.
        If GetSetting("Operation Center Platform", "timestamp", "download", "") = Microsoft.VisualBasic.Left(TimeString, 5) Then
            otherInstance = 1
            Application.Exit()
        Else
            Me.Icon = Form1.Icon
            Dim DocumentsPath, DownloadPath As String
            ' Documents in the user folder: under Mono the user folder is the home folder itself.
            DocumentsPath = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Documents"
            ' A trailing backslash is needed so the backward search below skips the last one and
            ' finds the parent folder.
            If Microsoft.VisualBasic.Right(DocumentsPath, 1) = "\" Then
            Else
                DocumentsPath = DocumentsPath + "\"
            End If
            DownloadPath = ""
            ' The search starts one character before the end, so the final backslash is skipped.
            ' For example, "C:\Users\x\Documents\" yields "C:\Users\x\", and the default becomes
            ' "C:\Users\x\Downloads\".
            For I = Len(DocumentsPath) - 1 To 1 Step -1
                If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(DocumentsPath, I), 1) = "\" Then
                    DownloadPath = Microsoft.VisualBasic.Left(DocumentsPath, I)
                    Exit For
                End If
            Next
            DownloadPath = DownloadPath + "Downloads\"
            ' A folder stored by an earlier run overrides the derived default.
            TextBox2.Text = GetSetting("Operation Center Platform", "OC_Acc", "Download_Path", DownloadPath)
            If GetSetting("Operation Center Platform", "OC_Acc", "Download_NoCaching", 0) = 1 Then
                CheckBox1.Checked = True
            End If
            ' Font choice 1 gives size 10 and anything else size 8. lastFontArt records which one
            ' was applied so Timer3 reapplies the font only when the setting changes.
            If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
                ListView1.Font = New Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
                lastFontArt = 1
            Else
                ListView1.Font = New Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
                lastFontArt = 0
            End If
            Me.Opacity = 1
            Timer1.Enabled = True
            ' Calling the tick directly stores the timestamp at once instead of after the first
            ' interval.
            Timer1_Tick(Me, e)
            Timer3.Enabled = True
            ' Until this point CheckBox1_CheckedChanged ignores changes, so checking the box from
            ' the stored setting shows no info message.
            startUp = 0
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Temp As String
            Temp = FolderBrowserDialog1.SelectedPath
            ' The target path always ends in a backslash, because file names are appended to it
            ' directly.
            If Microsoft.VisualBasic.Right(Temp, 1) = "\" Then
            Else
                Temp = Temp + "\"
            End If
            TextBox2.Text = Temp
        End If
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If
        If GetSetting("Operation Center Platform", "settings", "inet_blocked", 0) = 1 Then
            MsgBox("Der programminterne Internet-Zugriff ist zurzeit deaktiviert. Unter ""Extras - Optionen - Verbindungseinstellungen"" können Sie ihn wieder aktivieren.", MsgBoxStyle.Information)
            Exit Sub
        End If
        If TextBox1.Text = "" Then
            MsgBox("Sie müssen mindestens eine URL angeben.", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        Dim A() As String = TextBox1.Text.Split(vbCrLf)
        Dim Flag As Integer = 0
        Dim I, J As Integer
        For I = 0 To A.Count - 1
            A(I) = A(I).Replace(vbCr, "")
            A(I) = A(I).Replace(vbLf, "")
            A(I) = A(I).Replace("http://", "")
            If LCase(Microsoft.VisualBasic.Left(A(I), 6)) = "ftp://" Then
                MsgBox("Das FTP-Protokoll wird von dieser Funktion nicht unterstützt.", MsgBoxStyle.Information, Me.Text)
                Exit Sub
            End If
        Next
        For I = 0 To A.Count - 1
            For J = 0 To A.Count - 1
                If I = J Then
                    Continue For
                End If
                ' Empty entries from blank lines are never counted as duplicates.
                If Len(A(I)) > 0 And Len(A(J)) > 0 Then
                    If A(I) = A(J) Then
                        Flag = 1
                    End If
                End If
            Next
        Next
        If Flag = 1 Then
            MsgBox("Mindestens eine URL wurde doppelt angegeben. Entfernen Sie doppelte URLs und wiederholen Sie den Vorgang.", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        Dim Temp As String
        Temp = TextBox2.Text
        If Microsoft.VisualBasic.Right(Temp, 1) = "\" Then
        Else
            Temp = Temp + "\"
        End If
        Dim Sample As String
        ' Dir returns an empty string when the folder has no files. The attribute mask also counts
        ' hidden, read-only and system files, so any existing file triggers the question.
        Sample = Dir(Temp + "*.*", FileAttribute.Hidden + FileAttribute.Normal + FileAttribute.ReadOnly + FileAttribute.System)
        If Len(Sample) > 0 Then
            Dim Answer As MsgBoxResult = MsgBox("Der ausgewählte Ziel-Ordner enthält bereits Dateien. Etwaige vorhandene Dateien mit gleichem Namen werden überschrieben. Möchten Sie fortfahren?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text)
            If Answer = MsgBoxResult.No Then
                Exit Sub
            End If
        End If
        SaveSetting("Operation Center Platform", "OC_Acc", TextBox2.Text, Temp)
        Step1.Visible = False
        Step2.Visible = True
        Panel1.Visible = True
        If CheckBox1.Checked Then
            SaveSetting("Operation Center Platform", "OC_Acc", "Download_NoCaching", 1)
        Else
            DeleteSetting("Operation Center Platform", "OC_Acc", "Download_NoCaching")
        End If
        SaveSetting("Operation Center Platform", "OC_Acc", "Download_Path", TextBox2.Text)
        ' The input text goes through a temporary file in the platform's work folder so that it
        ' can be read back line by line.
        Dim Workdir = GetSetting("Operation Center Platform", "boot", "workdir", "")
        Dim URLs As Integer = 0
        Dim URL(10) As String
        FileOpen(1, Workdir + "\~download.tmp", OpenMode.Output)
        PrintLine(1, TextBox1.Text)
        FileClose(1)
        ListView1.Items.Clear()
        FileOpen(1, Workdir + "\~download.tmp", OpenMode.Input)
        ' Only the first ten lines are read, and blank lines use up one of those ten slots.
        For I = 1 To 10
            If EOF(1) = True Then
                Exit For
            End If
            URL(I) = LineInput(1)
            If URL(I) = "" Then
                Continue For
            End If
            If LCase(Microsoft.VisualBasic.Left(URL(I), 6)) = "ftp://" Or LCase(Microsoft.VisualBasic.Left(URL(I), 7)) = "http://" Or LCase(Microsoft.VisualBasic.Left(URL(I), 8)) = "https://" Then
            Else
                URL(I) = "http://" + URL(I)
            End If
            ListView1.Items.Add(New ListViewItem(New String() {URL(I), "ausstehend"}))
            URLs = URLs + 1
        Next
        FileClose(1)
        Kill(Workdir + "\~download.tmp")
        ' Turning Timer2 off and on restarts it. Its tick disables it, so the sounds below play
        ' only after that tick has happened.
        Timer2.Enabled = False
        Timer2.Enabled = True
        Dim Fehlgeschlagen = 0
        ' Blank lines have no row in the list, so each URL's row is counted apart from its line.
        Dim Zeile As Integer = -1
        For I = 1 To 10
            If URL(I) = "" Then
                Continue For
            End If
            Zeile = Zeile + 1
            Dim Dateiname, Temp1 As String
            Dateiname = ""
            ' The file name is the last part of the address without its query, or of the folder
            ' the address ends in.
            Dim Adresse As String = Split(URL(I), "?")(0).TrimEnd("/"c)
            ' Searching backwards for the last "/" gives the name. For an address ending in
            ' "/dir/a.zip?x=1" the name is "a.zip", and for one ending in "/dir/" it is "dir".
            For J = Len(Adresse) To 1 Step -1
                Temp1 = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(Adresse, J), 1)
                If Temp1 = "/" Then
                    Dateiname = Microsoft.VisualBasic.Right(Adresse, Len(Adresse) - J)
                    Exit For
                End If
            Next
5:          Dim Abbruch As Integer
            Abbruch = 0
            ListView1.Items(Zeile).SubItems(1).Text = "Download läuft"
            Dim Free As Long = 0
            For Each dr In System.IO.DriveInfo.GetDrives()
                ' Drives are matched on the first two characters, such as "C:", of the drive name
                ' and the target path. Only a drive with exactly zero free bytes stops the run.
                If LCase(Microsoft.VisualBasic.Left(dr.ToString, 2)) = LCase(Microsoft.VisualBasic.Left(TextBox2.Text, 2)) Then
                    Free = dr.TotalFreeSpace
                    If Free = 0 Then
                        If Timer2.Enabled = False Then
                            Form1.PlaySoundFehler()
                        End If
                        MsgBox("Das Ziellaufwerk ist voll.", MsgBoxStyle.Critical, Me.Text)
                        Panel1.Visible = False
                        Step2.Visible = False
                        Step1.Visible = True
                        Exit Sub
                    End If
                End If
            Next
            Dim CachingAddition As String
            CachingAddition = ""
            If CheckBox1.Checked Then
                ' The parameter is a weighted sum of the current time parts, so it changes between
                ' requests and a cache cannot answer with an older copy.
                CachingAddition = "?nocaching_parameter=" + (Now.Second * 16 + Now.Millisecond * 32 + Now.Minute * 64 + Now.Hour * 128 + Now.Day * 256 + Now.Year * 512 + Now.Month * 1024).ToString()
            End If
            ' Mono's progress dialog for DownloadFile fails to build, so it is shown only on .NET. The
            ' connection timeout is in milliseconds: 10 s. Cancelling in the dialog raises
            ' OperationCanceledException.
            Err.Clear()
            My.Computer.Network.DownloadFile(URL(I) + CachingAddition, Temp + Dateiname, "", "", Type.GetType("Mono.Runtime") Is Nothing, 10000, True, FileIO.UICancelOption.ThrowException)
            ' Under On Error Resume Next an exception from DownloadFile does not stop the method;
            ' it is left in Err for this check.
            If TypeOf Err.GetException() Is OperationCanceledException Then Abbruch = 1
            If Abbruch = 1 Then
                ListView1.Items(Zeile).SubItems(1).Text = "abgebrochen"
                ' A cancel skips all remaining addresses and the summary, and jumps to the reset
                ' at the end.
                GoTo 20
            Else
                ' Success is a download without error whose file exists after the call.
                If Err.Number = 0 And System.IO.File.Exists(Temp + Dateiname) Then
                    ListView1.Items(Zeile).SubItems(1).Text = "abgeschlossen"
                Else
                    ListView1.Items(Zeile).SubItems(1).Text = "fehlgeschlagen"
                    ' A failed address is marked, and the loop goes on with the next one.
                    Fehlgeschlagen = 1
                End If
            End If
10:
        Next
        If Fehlgeschlagen = 1 Then
            If Timer2.Enabled = False Then
                Form1.PlaySoundFehler()
            End If
            MsgBox("Mindestens ein Download ist fehlgeschlagen.", MsgBoxStyle.Critical, Me.Text)
        Else
            If Timer2.Enabled = False Then
                Form1.PlaySoundOk()
            End If
        End If
        ' After a failure the form returns to the input step for another try. On success the list
        ' stays visible and Button2, which quits the application, is enabled.
        If Fehlgeschlagen = 1 Then
            Panel1.Visible = False
            Step2.Visible = False
            Step1.Visible = True
        Else
            Button2.Enabled = True
        End If
        Exit Sub
20:
        MsgBox("Abbruch durch Nutzer.", MsgBoxStyle.Critical, Me.Text)
        Panel1.Visible = False
        Step2.Visible = False
        Step1.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' Closing runs Form16_FormClosing, which stops the timers and exits the application.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        Application.Exit()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' The setting is written only when the minute text changes, not on every tick.
        If lastTS = Microsoft.VisualBasic.Left(TimeString, 5) Then
            Exit Sub
        End If
        lastTS = Microsoft.VisualBasic.Left(TimeString, 5)
        SaveSetting("Operation Center Platform", "timestamp", "download", lastTS)
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        ' Timer2 is one-shot: its first tick turns it off, and LinkLabel3 reads that state to
        ' decide whether to play a sound.
        Timer2.Enabled = False
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        On Error Resume Next
        If startUp = 1 Then
            Exit Sub
        End If
        If CheckBox1.Checked Then
            ' The info message appears only once; after it is shown, a stored flag suppresses it
            ' for later checks.
            If GetSetting("Operation Center Platform", "OC_Acc", "Download_NoCaching_Info", 0) = 0 Then
                MsgBox("Nicht alle Server unterstützen diese Funktion. Weitere Informationen erhalten Sie in der Hilfe (F1).", MsgBoxStyle.Information, Me.Text)
                SaveSetting("Operation Center Platform", "OC_Acc", "Download_NoCaching_Info", 1)
            End If
        End If
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        ' Starts the help program from the application folder with a fixed argument. The wait
        ' cursor shows only while Shell starts it.
        Shell(My.Application.Info.DirectoryPath + "\ochelp.exe 7(", vbNormalFocus)
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        ' The font is rebuilt only when the stored choice differs from the one last applied.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = lastFontArt Then
            Exit Sub
        End If
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            ListView1.Font = New Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
            lastFontArt = 1
        Else
            ListView1.Font = New Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
            lastFontArt = 0
        End If
    End Sub

    Private Sub AllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem.Click
        On Error Resume Next
        ' Select-all works only while the input step is shown.
        If Step1.Visible = False Then
            Exit Sub
        End If
        TextBox1.SelectAll()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Dim Dateiname As String
        Dateiname = ""
        ' The name is the text after the last "/" of the selected row's address. It is appended to
        ' the target folder and opened with explorer.
        For J = Len(ListView1.SelectedItems(0).Text) To 1 Step -1
            Dim Temp1 As String
            Temp1 = Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(ListView1.SelectedItems(0).Text, J), 1)
            If Temp1 = "/" Then
                Dateiname = Microsoft.VisualBasic.Right(ListView1.SelectedItems(0).Text, Len(ListView1.SelectedItems(0).Text) - J)
                Exit For
            End If
        Next
5:      Shell("explorer " + ControlChars.Quote + TextBox2.Text + Dateiname + ControlChars.Quote, vbNormalFocus)
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
    End Sub
End Class
