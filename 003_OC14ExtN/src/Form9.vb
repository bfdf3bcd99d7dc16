''' <summary>
''' A data-rescue assistant form that lets the user pick a drive, browse its folders and copy either
''' selected files or every matching file of the whole drive into a chosen target folder. Load first
''' checks a per-minute timestamp in the registry, which Timer3 keeps current, and quits if another
''' instance has already stamped this minute; FormClosing removes the stamp again. Timer1 watches
''' the drive list and Timer2 watches the font setting. Both copy routines run on the UI thread and
''' call DoEvents, so the Abbrechen link or closing the form can set the shared CancelSaving flag
''' that each loop checks. Panel1 holds the drive choice, Panel2 the file list and Panel3 the
''' progress text.
''' </summary>
Public Class Form9
    ''' <summary>
    ''' Set to 1 by the Abbrechen link or by closing the form. Each copy loop checks it after
    ''' DoEvents, and both copy routines reset it to 0 before they start.
    ''' </summary>
    Dim CancelSaving = 0
    ''' <summary>
    ''' Concatenation of every drive's display text, such as "C: [System]D:". Timer1 compares
    ''' against it to detect drives that were added, removed or relabelled.
    ''' </summary>
    Dim DriveWatcher As String
    ''' <summary>
    ''' Folder shown in ListView1, always ending in a backslash, e.g. "C:\" or "C:\Daten\".
    ''' </summary>
    Dim DirLocation As String
    ''' <summary>
    ''' Relative folder created for the previous file in the whole-drive backup. A following file in
    ''' the same folder skips the MkDir pass.
    ''' </summary>
    Dim lastMkDir As String
    ''' <summary>
    ''' Font mode last applied to ListView1 (1 for 11.25 pt, 0 for 9.75 pt). Timer2 compares it with
    ''' the stored setting.
    ''' </summary>
    Dim lastFontArt
    Dim otherInstance
    ''' <summary>
    ''' "HH:mm" last written to the registry by Timer3, so the stamp is saved only when the minute
    ''' changes.
    ''' </summary>
    Dim lastTS As String

    Private Sub Form9_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        On Error Resume Next

        ' Timer3 is stopped first so it cannot write the stamp again after it is deleted below.
        Timer3.Enabled = False
        ' Makes any copy loop that is still pumping messages stop at its next check.
        CancelSaving = 1

        ' otherInstance is 1 only when Load quit because of the timestamp guard. In that case the
        ' stamp belongs to the running instance and must not be deleted.
        If otherInstance = 1 Then

        Else

            DeleteSetting("Operation Center Platform", "timestamp", "dguard")

        End If

        ' Ends the whole application, not just this form.
        Application.Exit()
    End Sub

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next

        Me.Icon = Form1.Icon

        ' Timer3 of a running instance rewrites this value each new minute. If it already holds
        ' the current "HH:mm", that instance is taken to be alive, so this one quits and
        ' otherInstance keeps the stamp in place. A stamp left from an earlier minute does not
        ' block the start.
        If GetSetting("Operation Center Platform", "timestamp", "dguard", "") = Microsoft.VisualBasic.Left(TimeString, 5) Then
            otherInstance = 1
            Application.Exit()
            Exit Sub
        End If

        ' fontart 1 selects the larger 11.25 pt size; the face name comes from usefont1. Timer2
        ' repeats this whenever the setting changes.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 11.25!)
            lastFontArt = 1
        Else
            ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 9.75!)
            lastFontArt = 0
        End If

        EinlesenLaufwerke()
        Timer1.Enabled = True

        Timer3.Enabled = True
        ' Calling the tick handler directly writes this instance's stamp at once instead of after
        ' the first timer interval.
        Timer3_Tick(Me, e)

        Me.Opacity = 1

    End Sub
    ''' <summary>
    ''' Rebuilds ComboBox1 and DriveWatcher from the current drives, in the same format Timer1
    ''' compares against. Each entry is the drive letter with its colon, plus the volume label in
    ''' brackets if there is one, so a drive "C:\" labelled "System" gives "C: [System]". The first
    ''' entry is selected, and Timer1 may override that afterwards.
    ''' </summary>
    Sub EinlesenLaufwerke()

        On Error Resume Next

        Dim str1 As String
        Dim int1 As Integer

        DriveWatcher = ""
        ComboBox1.Items.Clear()

        For int1 = 0 To My.Computer.FileSystem.Drives.Count - 1
            str1 = Microsoft.VisualBasic.Left(My.Computer.FileSystem.Drives(int1).ToString, 2)
            If Len(My.Computer.FileSystem.Drives(int1).VolumeLabel) > 0 Then
                str1 = str1 & " [" & My.Computer.FileSystem.Drives(int1).VolumeLabel & "]"
            End If
            DriveWatcher = DriveWatcher & str1
            ComboBox1.Items.Add(str1)
        Next int1

        ComboBox1.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' Builds the same string as EinlesenLaufwerke without touching the combo box. The list is
    ''' refilled only when the string differs from DriveWatcher, so the user's selection is not
    ''' reset on every tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        On Error Resume Next

        Dim DriveWatcherNeu As String
        Dim str1 As String
        Dim int1 As Integer

        DriveWatcherNeu = ""

        For int1 = 0 To My.Computer.FileSystem.Drives.Count - 1
            str1 = Microsoft.VisualBasic.Left(My.Computer.FileSystem.Drives(int1).ToString, 2)
            If Len(My.Computer.FileSystem.Drives(int1).VolumeLabel) > 0 Then
                str1 = str1 & " [" & My.Computer.FileSystem.Drives(int1).VolumeLabel & "]"
            End If
            DriveWatcherNeu = DriveWatcherNeu & str1
        Next int1

        If DriveWatcher = DriveWatcherNeu Then
            Exit Sub
        End If

        ' The chosen drive stays chosen while it is still there.
        str1 = ComboBox1.Text
        EinlesenLaufwerke()
        ComboBox1.Text = str1

    End Sub
    ''' <summary>
    ''' Opens the chosen drive's root in the file list and handles only left clicks. Drives are
    ''' matched on their first two characters, case-insensitively, so "c:" matches "C: [System]".
    ''' Any drive that is not an optical drive needs the user's confirmation, and No cancels before
    ''' the panels switch.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        On Error Resume Next

        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If

        If LinkLabel1.Enabled = False Then
            Exit Sub
        End If

        Dim drives() As IO.DriveInfo = IO.DriveInfo.GetDrives
        Dim drive As IO.DriveInfo
        For Each drive In drives
            If LCase(Microsoft.VisualBasic.Left(drive.ToString, 2)) = LCase(Microsoft.VisualBasic.Left(ComboBox1.Text, 2)) Then
                If drive.DriveType = IO.DriveType.CDRom Then
                Else
                    Dim antwort As MsgBoxResult = MsgBox("ACHTUNG: Sie haben ein nicht-optisches Laufwerk ausgewählt. Im Zuge des Datenrettungsversuch kann eine weitere Beschädigung des Datenträgers und der Daten nicht ausgeschlossen werden. Möchten Sie trotzdem fortfahren?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, Me.Text)
                    If antwort = vbNo Then
                        Exit Sub
                    End If
                End If
            End If

        Next

        ' Clears the form's accept button so Enter no longer clicks it while the file list is
        ' shown.
        Me.AcceptButton = Nothing
        Panel1.Visible = False
        Panel2.Visible = True
        ' Repaints before the possibly slow directory scan so the panel switch is visible at once.
        Me.Refresh()
        DirLocation = Microsoft.VisualBasic.Left(ComboBox1.Text, 2) & "\"
        EinlesenLokal()
        ListView1.Focus()

        ' An empty root leaves nothing to save, so the backup controls are disabled.
        If ListView1.Items.Count = 0 Then
            Button1.Enabled = False
            CheckBox1.Enabled = False
            CheckBox2.Enabled = False
            Label5.Enabled = False
            Label6.Enabled = False
            LinkLabel3.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Refills ListView1 with the contents of DirLocation, folders first and then files. Each item
    ''' gets a type subitem, "Ordner" or "Datei", which Button1 checks. ListBox1 and ListBox2 only
    ''' hold the folder and file names apart during the Dir scan.
    ''' </summary>
    Sub EinlesenLokal()

        On Error Resume Next

        Dim str1 As String
        Dim int1 As Integer

        ListView1.Items.Clear()
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()

        ' The attribute mask makes Dir also return folders and read-only, system and hidden
        ' entries. Each later Dir() call continues the same scan until it returns an empty string.
        str1 = Dir(DirLocation & "*.*", FileAttribute.Directory + FileAttribute.ReadOnly + FileAttribute.System + FileAttribute.Hidden)
        While str1 <> ""

            If System.IO.Directory.Exists(DirLocation & str1) Then
                ListBox1.Items.Add(str1)
            Else
                ListBox2.Items.Add(str1)
            End If

            str1 = Dir()
        End While

        ' A root such as "C:\" has length 3, so the ".." entry for going up appears only below the
        ' root.
        If Len(DirLocation) > 3 Then
            ListView1.Items.Add("..")
        End If

        For int1 = 0 To ListBox1.Items.Count - 1
            Dim newlvi As ListViewItem
            newlvi = ListView1.Items.Add(ListBox1.Items(int1).ToString)
            newlvi.SubItems.Add("Ordner")
        Next int1

        For int1 = 0 To ListBox2.Items.Count - 1

            ' Files above 500,000,000 bytes get the marker suffix, e.g. "a.iso [Sicherung nicht
            ' möglich]". Button1 recognises the marker by its last 25 characters and skips those
            ' files.
            If FileLen(DirLocation & ListBox2.Items(int1).ToString) > 500000000 Then
                Dim newlvi As ListViewItem
                newlvi = ListView1.Items.Add(ListBox2.Items(int1).ToString & " [Sicherung nicht möglich]")
                newlvi.SubItems.Add("Datei")
            Else
                Dim newlvi As ListViewItem
                newlvi = ListView1.Items.Add(ListBox2.Items(int1).ToString)
                newlvi.SubItems.Add("Datei")
            End If

        Next int1

    End Sub

    ''' <summary>
    ''' Copies the selected files of the current folder into a folder the user picks. A folder in
    ''' the selection aborts the whole action, and a non-empty target needs confirmation. Each file
    ''' is copied byte by byte with retries when CheckBox2 is checked, otherwise in 500-byte blocks.
    ''' A file that fails to open sets Fehler and the loop moves to the next file; a cancel closes
    ''' the open streams and returns to the file list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        On Error Resume Next
        Dim Fehler As Integer = 0

        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Sie müssen mindestens eine Datei auswählen.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Datenrettungs-Assistent")
            Exit Sub
        End If

        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            For int4 As Integer = 0 To ListView1.SelectedItems.Count - 1
                If ListView1.SelectedItems(int4).SubItems(1).Text = "Ordner" Then
                    MsgBox("Es können keine kompletten Ordner ausgewählt werden.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Datenrettungs-Assistent")
                    Exit Sub
                End If
            Next int4

            Me.Cursor = Cursors.WaitCursor

            Label4.Text = "Die Sicherung wird vorbereitet..."
            Panel2.Visible = False
            Panel3.Visible = True

            Dim ZielOrdner As String
            ZielOrdner = FolderBrowserDialog1.SelectedPath
            ' Makes ZielOrdner end in a backslash so file names can be appended directly.
            If Microsoft.VisualBasic.Right(ZielOrdner, 1) = "\" Then Else ZielOrdner = ZielOrdner & "\"

            Dim int3 As Integer
            Dim str2 As String
            int3 = 0
            ' Stops at the first entry other than "." and "..", so int3 is 1 exactly when the
            ' target already holds something.
            str2 = Dir(ZielOrdner & "*.*", FileAttribute.Directory + FileAttribute.ReadOnly + FileAttribute.System + FileAttribute.Hidden)
            While str2 <> ""
                If str2 = "." Or str2 = ".." Then

                Else
                    int3 = int3 + 1
                    Exit While
                End If
                str2 = Dir()

            End While

            If int3 = 1 Then
                Me.Cursor = Cursors.Arrow
                Dim antwort As MsgBoxResult = MsgBox("Der ausgewählte Ziel-Ordner enthält bereits Dateien. Etwaige vorhandene Dateien mit gleichem Namen werden überschrieben. Möchten Sie fortfahren?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text)
                If antwort = vbNo Then
                    Panel3.Visible = False
                    Panel2.Visible = True
                    Exit Sub
                End If
            End If

            ' Disabling and then re-enabling restarts Form1's timer from a full interval.
            Form1.Timer3.Enabled = False
            Form1.Timer3.Enabled = True
            Me.CancelSaving = 0

            Dim int5 As Integer
            For int5 = 0 To ListView1.SelectedItems.Count - 1
                Dim Auftrag As String
                Auftrag = DirLocation & ListView1.SelectedItems.Item(int5).Text
                ' Oversized files carry the 25-character marker. Jumping to Abbruchpruefung skips
                ' them without setting Fehler.
                If Microsoft.VisualBasic.Right(Auftrag, 25) = "[Sicherung nicht möglich]" Then GoTo Abbruchpruefung
                ' A file that cannot be opened, or whose copy cannot be created, is not saved.
                Err.Clear()
                Dim PruefFaehigeDatenQuelle As New System.IO.FileStream(Auftrag, IO.FileMode.Open, System.IO.FileAccess.Read)
                If Err.Number <> 0 Then Fehler = 1 : GoTo Abbruchpruefung
                Dim PruefFaehigeDatenZiel As New System.IO.FileStream(ZielOrdner & ListView1.SelectedItems.Item(int5).Text, IO.FileMode.Create)
                If Err.Number <> 0 Then Fehler = 1 : PruefFaehigeDatenQuelle.Close() : GoTo Abbruchpruefung


                Dim GesamteDatengroesse As Long
                Dim DatenAnalyseweg As Long
                GesamteDatengroesse = FileLen(Auftrag)

                ' Byte mode reads each byte on its own with up to four attempts, so one unreadable
                ' byte does not end the copy.
                If CheckBox2.Checked Then


                    Dim analyseArray() As Byte
                    Dim CheckArt

                    For DatenAnalyseweg = 1 To GesamteDatengroesse

                        CheckArt = 0
' Retry target: the progress text and the cancel check run again on each attempt.
Analysier:
                        Label4.Text = "Sichere " & Auftrag & " nach " & ZielOrdner & " –" & Str(Fix(DatenAnalyseweg / 1024)) & " KB/" & Str(Fix(GesamteDatengroesse / 1024)) & " KB abgeschlossen..."
                        My.Application.DoEvents()

                        If CancelSaving = 1 Then
                            GoTo Schlussroutine
                        End If

                        ' The buffer is sized to the whole file plus one and is reallocated, and
                        ' so zeroed, on every pass. A byte whose four reads all fail is therefore
                        ' written as zero. The stream reads sequentially while the byte lands at
                        ' buffer index DatenAnalyseweg, and Write takes it from that same index.
                        ReDim analyseArray(PruefFaehigeDatenQuelle.Length)

                        Err.Clear()
                        PruefFaehigeDatenQuelle.Read(analyseArray, DatenAnalyseweg, 1)
                        If Err.Number > 0 Then
                            CheckArt = CheckArt + 1
                            ' CheckArt counts failed attempts. The fourth failure gives up and
                            ' writes the byte anyway.
                            If CheckArt > 3 Then GoTo Schreiben
                            GoTo Analysier
                        Else
                            GoTo Schreiben
                        End If

Schreiben:
                        PruefFaehigeDatenZiel.Write(analyseArray, DatenAnalyseweg, 1)
                    Next
                Else
                    Dim Steppi As Long
                    ' Block mode uses Steppi as the 1-based start of each 500-byte block and as
                    ' the buffer index for both Read and Write. For a 1200-byte file the blocks
                    ' start at 1, 501 and 1001. The last one has 1001 + 500 > 1200, so it copies
                    ' 1200 - 1001 + 1 = 200 bytes, 1200 in total.
                    For Steppi = 1 To GesamteDatengroesse Step 500
                        Label4.Text = "Sichere " & Auftrag & " nach " & ZielOrdner & " –" & Str(Fix(Steppi / 1024)) & " KB/" & Str(Fix(GesamteDatengroesse / 1024)) & " KB abgeschlossen..."
                        My.Application.DoEvents()

                        ' Leaving the loop still reaches Schlussroutine, so both streams are
                        ' closed before the cancel message.
                        If CancelSaving = 1 Then
                            Exit For
                        End If

                        Dim Array1() As Byte
                        ReDim Array1(PruefFaehigeDatenQuelle.Length)

                        If Steppi + 500 > FileLen(Auftrag) Then
                            PruefFaehigeDatenQuelle.Read(Array1, Steppi, FileLen(Auftrag) - Steppi + 1)
                            PruefFaehigeDatenZiel.Write(Array1, Steppi, FileLen(Auftrag) - Steppi + 1)
                        Else
                            PruefFaehigeDatenQuelle.Read(Array1, Steppi, 500)
                            PruefFaehigeDatenZiel.Write(Array1, Steppi, 500)
                        End If

                    Next
                End If

' Both the normal end and a byte-mode cancel come here to close the streams.
Schlussroutine:
                PruefFaehigeDatenZiel.Close()
                PruefFaehigeDatenQuelle.Close()
' Skipped and unopenable files also land here, so a cancel is honoured between files too.
Abbruchpruefung:
                If CancelSaving = 1 Then
                    Me.Cursor = Cursors.Arrow
                    MsgBox("Abbruch durch Nutzer.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Sichern")
                    Panel3.Visible = False
                    Panel2.Visible = True
                    Exit Sub
                End If
                ' Shows the file as fully done before moving to the next one.
                Label4.Text = "Sichere " & DirLocation & ListView1.SelectedItems.Item(int5).Text & " nach " & ZielOrdner & " –" & Str(Fix(GesamteDatengroesse / 1024)) & " KB/" & Str(Fix(GesamteDatengroesse / 1024)) & " KB abgeschlossen..."
                Label4.Refresh()
            Next
        Else
            Exit Sub
        End If

        Label4.Text = "Sicherung abgeschlossen."
        If Fehler = 1 Then Label4.Text = "Sicherung abgeschlossen. Nicht alle Dateien konnten gesichert werden."
        LinkLabel2.Text = "Weiter"

        ' The success sound plays only if Form1's timer, restarted before copying, is no longer
        ' running.
        If Form1.Timer3.Enabled = False Then
            Form1.PlaySoundOk()
        End If
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Navigates only when exactly one item is selected. ".." moves to the parent folder; any other
    ''' name is entered only if it is an existing folder, so double-clicking a file does nothing.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick

        On Error Resume Next

        Dim int2 As Integer

        Dim str2 As String
        For Each int1 In Me.ListView1.SelectedItems
            int2 = int2 + 1
            str2 = int1.Text
        Next int1

        If int2 = 1 Then
        Else
            Exit Sub
        End If

        Dim int3

        If str2 = ".." Then

            ' Cuts DirLocation after the last backslash before its trailing one. For "C:\A\B\" the
            ' scan starts at position 6, finds "\" at position 5 and yields "C:\A\".
            For int3 = Len(DirLocation) - 1 To 1 Step -1
                If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(DirLocation, int3), 1) = "\" Then
                    DirLocation = Microsoft.VisualBasic.Left(DirLocation, int3)
                    EinlesenLokal()
                    Exit For
                End If
            Next int3

            Exit Sub

        End If

        If System.IO.Directory.Exists(DirLocation & str2 & "\") Then
            DirLocation = DirLocation & str2 & "\"
            EinlesenLokal()
        Else

        End If

    End Sub

    ''' <summary>
    ''' The link's text doubles as state. While copying, "Abbrechen" requests a cancel; after a
    ''' finished backup, "Weiter" returns to the file list and restores "Abbrechen" for the next
    ''' run. Only left clicks count.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        On Error Resume Next

        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If


        If LinkLabel2.Text = "Abbrechen" Then
            CancelSaving = 1
        End If

        If LinkLabel2.Text = "Weiter" Then
            Panel3.Visible = False
            Panel2.Visible = True
            LinkLabel2.Text = "Abbrechen"
        End If
    End Sub

    ''' <summary>
    ''' Backs up every file on the chosen drive that matches the optional filter, recreating the
    ''' folder tree below the target. Form3 is configured through its controls and started, and
    ''' ~save.tmp in the program folder is open as file number 9 during the search. That file is
    ''' then read back as one full source path per line. Files over 500,000,000 bytes are skipped
    ''' without counting as errors; files that cannot be opened set Fehler.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked

        On Error Resume Next

        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Exit Sub
        End If


        Dim int2 As Integer
        Dim int3 As Integer
        Dim str2 As String
        Dim OrdnerAttribut
        Dim Fehler As Integer = 0
        If CheckBox1.Checked Then
            ' A semicolon in the filter is rejected because the text sent to Form3 gets one
            ' appended, as in "*.*;".
            For int2 = 1 To Len(TextBox1.Text)
                If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(TextBox1.Text, int2), 1) = ";" Then
                    MsgBox("Der angegebene Dateifilter ist ungültig.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Datenrettung")
                    Exit Sub
                End If
            Next int2
        End If

        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim ZielOrdner As String
            ZielOrdner = FolderBrowserDialog1.SelectedPath
            If Microsoft.VisualBasic.Right(ZielOrdner, 1) = "\" Then Else ZielOrdner = ZielOrdner & "\"

            Dim int31 As Integer

            Dim str31 As String
            int31 = 0
            str31 = Dir(ZielOrdner & "*.*", FileAttribute.Directory + FileAttribute.ReadOnly + FileAttribute.System + FileAttribute.Hidden)
            While str31 <> ""
                If str31 = "." Or str31 = ".." Then

                Else
                    int31 = int31 + 1
                    Exit While
                End If
                str31 = Dir()

            End While

            If int31 = 1 Then
                Dim antwort As MsgBoxResult = MsgBox("Der ausgewählte Ziel-Ordner enthält bereits Dateien. Etwaige vorhandene Dateien mit gleichem Namen werden überschrieben. Möchten Sie fortfahren?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text)
                If antwort = vbNo Then
                    Exit Sub
                End If
            End If

            Me.Cursor = Cursors.WaitCursor

            Me.CancelSaving = 0
            ' Form3 is closed first and then set up through its controls: Action "3", the drive
            ' root as dirPath, and the filter with a trailing semicolon.
            Form3.Close()
            Form3.Action.Text = "3"
            Form3.dirPath.Text = Microsoft.VisualBasic.Left(ComboBox1.Text, 2) & "\"
            If CheckBox1.Checked = True Then
                Form3.txtSearchSpec.Text = TextBox1.Text & ";"
            Else
                Form3.txtSearchSpec.Text = "*.*" & ";"
            End If

            Label4.Text = "Die Ordnerstruktur von Laufwerk " & UCase(Microsoft.VisualBasic.Left(ComboBox1.Text, 2)) & " wird eingelesen..."
            Panel2.Visible = False
            Panel3.Visible = True

            ' Any old list is deleted first; if none exists, the error is ignored. File number 9
            ' stays open for output while the search runs.
            Kill(My.Application.Info.DirectoryPath & "\~save.tmp")
            FileOpen(9, My.Application.Info.DirectoryPath & "\~save.tmp", OpenMode.Output)
            Form3.cmdSearch_Click(Me, e)

            ' Waits with DoEvents until Form3 sets GoOn to "1". A cancel here is passed on through
            ' CancelSearch.
            Do
                If CancelSaving = 1 Then
                    Form3.CancelSearch.Text = "1"
                    Exit Do
                End If
                My.Application.DoEvents()

                If Form3.GoOn.Text = "1" Then Exit Do

            Loop
SucheBeendet:
            FileClose(9)

            If CancelSaving = 1 Then
                Me.Cursor = Cursors.Arrow
                MsgBox("Abbruch durch Nutzer.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Sichern")
                Panel3.Visible = False
                Panel2.Visible = True
                Exit Sub
            End If

            ' Reopens the same file for reading after the search, so the list is complete before
            ' copying starts.
            FileOpen(9, My.Application.Info.DirectoryPath & "\~save.tmp", OpenMode.Input)
            Do Until EOF(9)
                Dim str21 As String
                str2 = LineInput(9)
                If FileLen(str2) > 500000000 Then
                Else


                    ' Drops the three-character root such as "D:\" and keeps the relative folder
                    ' up to its last backslash, so "D:\Docs\Sub\a.txt" gives "Docs\Sub\".
                    For int3 = Len(Microsoft.VisualBasic.Right(str2, Len(str2) - 3)) To 1 Step -1
                        If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(str2, Len(str2) - 3), int3), 1) = "\" Then
                            str21 = Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(str2, Len(str2) - 3), int3)
                            Exit For
                        End If
                    Next int3
VerzeichnisAnlegen:
                    Dim int51 As Integer

                    If lastMkDir = str21 Then

                    Else
                        ' Creates each level in turn, "Docs\" and then "Docs\Sub\", and copies the
                        ' matching source folder's attributes. A MkDir error for an existing
                        ' folder is ignored under On Error Resume Next.
                        For int51 = 1 To Len(str21)
                            If Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Left(str21, int51), 1) = "\" Then
                                MkDir(ZielOrdner & Microsoft.VisualBasic.Left(str21, int51))
                                ' Reset first so a failed GetAttr gives 0 instead of the previous
                                ' folder's attributes.
                                OrdnerAttribut = 0
                                OrdnerAttribut = GetAttr(Microsoft.VisualBasic.Left(ComboBox1.Text, 2) & "\" & Microsoft.VisualBasic.Left(str21, int51))
                            End If
                            ' SetAttr does not accept the directory flag. Subtracting it copies
                            ' only the source folder's other flags.
                            SetAttr(ZielOrdner & Microsoft.VisualBasic.Left(str21, int51), OrdnerAttribut - FileAttribute.Directory)
                        Next int51
                        lastMkDir = str21
                    End If

                    ' A file that cannot be opened, or whose copy cannot be created, is not saved.
                    Err.Clear()
                    Dim PruefFaehigeDatenQuelle As New System.IO.FileStream(str2, IO.FileMode.Open, System.IO.FileAccess.Read)
                    If Err.Number <> 0 Then Fehler = 1 : GoTo NaechsteDatei
                    ' The target path is the target folder plus the source path without its drive
                    ' root, which mirrors the tree.
                    Dim PruefFaehigeDatenZiel As New System.IO.FileStream(ZielOrdner & Microsoft.VisualBasic.Right(str2, Len(str2) - 3), IO.FileMode.Create)
                    If Err.Number <> 0 Then Fehler = 1 : PruefFaehigeDatenQuelle.Close() : GoTo NaechsteDatei


                    Dim GesamteDatengroesse As Long
                    GesamteDatengroesse = FileLen(str2)

                    Dim Steppi As Long
                    ' Same 500-byte block copy as in Button1, with Steppi as both the 1-based
                    ' block start and the buffer index.
                    For Steppi = 1 To GesamteDatengroesse Step 500
                        Label4.Text = "Sichere " & str2 & " nach " & ZielOrdner & " –" & Str(Fix(Steppi / 1024)) & " KB/" & Str(Fix(GesamteDatengroesse / 1024)) & " KB abgeschlossen..."
                        My.Application.DoEvents()

                        If CancelSaving = 1 Then
                            Exit For
                        End If

                        Dim Array1() As Byte
                        ReDim Array1(PruefFaehigeDatenQuelle.Length)

                        If Steppi + 500 > FileLen(str2) Then
                            PruefFaehigeDatenQuelle.Read(Array1, Steppi, FileLen(str2) - Steppi + 1)
                            PruefFaehigeDatenZiel.Write(Array1, Steppi, FileLen(str2) - Steppi + 1)
                        Else
                            PruefFaehigeDatenQuelle.Read(Array1, Steppi, 500)
                            PruefFaehigeDatenZiel.Write(Array1, Steppi, 500)
                        End If

                    Next

Schlussroutine:
                    PruefFaehigeDatenZiel.Close()
                    PruefFaehigeDatenQuelle.Close()
                    ' Unlike in Button1, the list file is still open here, so it is closed before
                    ' returning.
                    If CancelSaving = 1 Then
                        FileClose(9)
                        Me.Cursor = Cursors.Arrow
                        MsgBox("Abbruch durch Nutzer.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Sichern")
                        Panel3.Visible = False
                        Panel2.Visible = True
                        Exit Sub
                    End If
                    Label4.Text = "Sichere " & str2 & " nach " & ZielOrdner & " –" & Str(Fix(GesamteDatengroesse / 1024)) & " KB/" & Str(Fix(GesamteDatengroesse / 1024)) & " KB abgeschlossen..."
                    Label4.Refresh()

                End If
NaechsteDatei:
            Loop
        Else
            Exit Sub
        End If


        ' Closes the list file after the last path. This is reached only when the loop ends
        ' without a cancel.
        FileClose(9)
        Label4.Text = "Sicherung abgeschlossen."
        If Fehler = 1 Then Label4.Text = "Sicherung abgeschlossen. Nicht alle Dateien konnten gesichert werden."
        LinkLabel2.Text = "Weiter"
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' The filter text can be edited only while filtering is on, and LinkLabel3 uses it only when
    ''' the box is checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        On Error Resume Next

        If CheckBox1.Checked Then
            TextBox1.Enabled = True
        Else
            TextBox1.Enabled = False
        End If

    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

        On Error Resume Next

        Me.Cursor = Cursors.WaitCursor
        ' Starts ochelp.exe from the program folder with the argument 95. The wait cursor shows
        ' only while Shell launches it.
        Shell(My.Application.Info.DirectoryPath & "\ochelp.exe 95", AppWinStyle.NormalFocus)
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Same help call as HelpToolStripMenuItem_Click.
    ''' </summary>
    Private Sub HelpToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next

        Me.Cursor = Cursors.WaitCursor
        Shell(My.Application.Info.DirectoryPath & "\ochelp.exe 95", AppWinStyle.NormalFocus)
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Polls the stored font setting and reapplies the ListView1 font only when fontart differs
    ''' from lastFontArt, using the same sizes as Load.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        On Error Resume Next

        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = lastFontArt Then
            Exit Sub
        End If

        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 11.25!)
            lastFontArt = 1
        Else
            ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 9.75!)
            lastFontArt = 0
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        On Error Resume Next

        ' Closing runs Form9_FormClosing, which ends the whole application.
        Me.Close()

    End Sub

    ''' <summary>
    ''' The drive can be chosen and opened only while this box is checked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        On Error Resume Next

        If CheckBox3.Checked Then
            ComboBox1.Enabled = True
            LinkLabel1.Enabled = True
        Else
            ComboBox1.Enabled = False
            LinkLabel1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps this instance's registry stamp at the current minute, which Form9_Load in another
    ''' start compares against. Writing only when the first five characters of TimeString change
    ''' limits registry writes to once a minute.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        On Error Resume Next

        If lastTS = Microsoft.VisualBasic.Left(TimeString, 5) Then Exit Sub
        lastTS = Microsoft.VisualBasic.Left(TimeString, 5)
        SaveSetting("Operation Center Platform", "timestamp", "dguard", lastTS)

    End Sub
End Class
