''' <summary>
''' Runs a cleanup dialog: the user picks a drive and categories to clean (browser caches,
''' downloads, temp folder, and files with certain extensions), and the dialog lists the matching
''' files with their total size. Searches are delegated to Form3 by writing its text fields, calling
''' cmdSearch_Click, then polling Form3.GoOn until it reads "1" while DoEvents keeps this window
''' responsive. The chosen files are written to "~cleaning.tmp" in the work directory, acccln.exe is
''' started, and the dialog waits for the cleaner to set a registry flag before reporting the freed
''' space. Choices, options and a per-minute timestamp live in the "Operation Center Platform"
''' settings. The timestamp keeps a second dialog from opening in the same minute.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Cancel flag, 0 or 1. It is set by Button4 and by closing the window. LinkLabel1_LinkClicked
    ''' reads it after each search phase, and the wait loop in LinkLabel2_LinkClicked also checks
    ''' it.
    ''' </summary>
    Dim abbruch = 0
    ''' <summary>
    ''' Concatenation of every drive entry as last shown in ComboBox1, for example "C:D: [DATA]".
    ''' Timer1 builds the same string and compares it to this one.
    ''' </summary>
    Dim DriveWatcher As String
    ''' <summary>
    ''' Font setting (0 or 1) last applied to CheckedListBox2. Timer3 compares it with the stored
    ''' "fontart" value and changes the font only when they differ.
    ''' </summary>
    Dim lastFontArt
    ''' <summary>
    ''' Window size captured in Form4_Load before the result view can make the form sizable.
    ''' LinkLabel5 restores it.
    ''' </summary>
    Dim standardWidth, standardHeight
    Dim otherInstance
    ''' <summary>
    ''' Last "HH:mm" written by Timer2, so the setting is written at most once per minute.
    ''' </summary>
    Dim lastTS As String

    ''' <summary>
    ''' Rebuilds ComboBox1 with one entry per drive, formatted as the first two characters of the
    ''' root plus " [label]" when a volume label exists. For example "D:\" with label DATA becomes
    ''' "D: [DATA]", and an unlabeled "C:\" becomes "C:".
    ''' </summary>
    Public Sub EinlesenLaufwerke()
        ' Einlesen der vorhandenen Laufwerke
        ' Remember: "On Error Resume Next" only works if no other error-suppressing... 
        ' ...mechanism is enabled (i.e. "On Error Resume Next" does no longe suppress AFTER...
        ' ..."On Error GoTo x")
        On Error Resume Next
        Dim anzeige As String
        ' Rebuilt alongside the list so that Timer1 compares against exactly what is displayed.
        DriveWatcher = ""
        ComboBox1.Items.Clear()
        For fw = 0 To My.Computer.FileSystem.Drives.Count - 1
            anzeige = Strings.Left(My.Computer.FileSystem.Drives(fw).ToString, 2)
            If Len(My.Computer.FileSystem.Drives(fw).VolumeLabel) > 0 Then
                anzeige += (" [" & My.Computer.FileSystem.Drives(fw).VolumeLabel & "]")
            End If
            DriveWatcher += anzeige
            ComboBox1.Items.Add(anzeige)
        Next
        ' Clear left the index at -1, so this assignment changes the selection and raises
        ' ComboBox1_SelectedIndexChanged, which fills CheckedListBox1 for the first drive.
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Builds the drive string the same way EinlesenLaufwerke does, but without touching the UI.
    ''' The list is rebuilt only when drives or labels have changed. A rebuild sets the selection
    ''' back to the first drive.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Überwachung der vorhandenen Laufwerke
        On Error Resume Next
        Dim dWatcher As String
        Dim anzeige As String
        dWatcher = ""
        For fw = 0 To My.Computer.FileSystem.Drives.Count - 1
            anzeige = Strings.Left(My.Computer.FileSystem.Drives(fw).ToString, 2)
            If Len(My.Computer.FileSystem.Drives(fw).VolumeLabel) > 0 Then
                anzeige += (" [" & My.Computer.FileSystem.Drives(fw).VolumeLabel & "]")
            End If
            dWatcher += anzeige
        Next
        ' When nothing has changed, the user's current drive selection stays as it is.
        If DriveWatcher = dWatcher Then Exit Sub
        EinlesenLaufwerke()
    End Sub

    ''' <summary>
    ''' Stops everything still running. abbruch ends this dialog's own wait loops, and CancelSearch
    ''' asks Form3 to stop a search.
    ''' </summary>
    Private Sub Form4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        abbruch = 1
        Form3.CancelSearch.Text = "1"
        ' Timer2 is disabled before the stamp is deleted below so that a later tick cannot write
        ' it back.
        Timer2.Enabled = False
        Timer3.Enabled = False
        ' The stamp is removed only if this dialog owns it, so the next start is not refused
        ' within the same minute. otherInstance = 1 marks a dialog that quit at load without ever
        ' writing the stamp.
        If otherInstance = 1 Then
        Else
            DeleteSetting("Operation Center Platform", "timestamp", "bereinigen")
        End If
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Stores the checked categories as strings of digits. "0"–"2" (caches, downloads, temp) go to
    ''' Bereinigen_List0, and "3"–"9" (the extension items) go to Bereinigen_List. For example,
    ''' Browsercaches plus .log checked on the home drive stores List0 = "0" and List = "5". An
    ''' empty string means nothing in that group was checked.
    ''' </summary>
    Sub saveList()
        ' Liste aller ausgewählten Optionen speichern
        On Error Resume Next
        Dim keepInMem0, keepInMem As String
        ' In /sysclean0 mode the list holds only the three fixed categories, and the saved choices
        ' are left untouched.
        If LCase(Command) = "/sysclean0" Then Exit Sub
        keepInMem0 = "" : keepInMem = ""
        For jo = 0 To (CheckedListBox1.CheckedItems.Count - 1)
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Browsercaches" Then keepInMem0 += "0" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Downloads" Then keepInMem0 += "1" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Temp-Ordner" Then keepInMem0 += "2" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .$$$" Then keepInMem += "3" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .bak" Then keepInMem += "4" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log" Then keepInMem += "5" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log1" Then keepInMem += "6" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log2" Then keepInMem += "7" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .old" Then keepInMem += "8" ' pseudo bits watchdog
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .tmp" Then keepInMem += "9" ' pseudo bits watchdog
        Next
        Dim hd As String
        hd = LCase(Strings.Left(IO.Path.GetPathRoot(My.Computer.FileSystem.SpecialDirectories.Temp), 2))
        ' The home drive comes from the HOMEDRIVE environment entry, for example "C:". If no such
        ' entry exists among Environ(1) to Environ(255), the first two characters of the temp path's
        ' root are used instead ("/" under Mono).
        For i = 1 To 255
            If LCase(Strings.Left(Environ(i), 10)) = "homedrive=" Then
                hd = Strings.Right(Environ(i), 2)
            End If
        Next i
        ' Only the home drive shows the first three categories. Saving List0 for another drive
        ' would erase the stored choice with an empty string, so List0 is written only when the
        ' home drive is selected. List is always written.
        If LCase(Trim(Strings.Left(ComboBox1.Text, 2))) = LCase(hd) Then
            SaveSetting("Operation Center Platform", "settings", "Bereinigen_List0", keepInMem0)
        End If
        SaveSetting("Operation Center Platform", "settings", "Bereinigen_List", keepInMem)
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Start des Dialogs
        If GetSetting("Operation Center Platform", "timestamp", "bereinigen", "") = Strings.Left(TimeString, 5) Then
            otherInstance = 1
            Application.Exit()
            Exit Sub
        End If
        Me.Icon = Form1.Icon
        standardWidth = Me.Width
        standardHeight = Me.Height
        Dim workdir As String
        workdir = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If workdir = "" Then Application.Exit()
        If Strings.Right(workdir, 1) = "\" Then
        Else
            workdir += "\"
        End If
        ' The default of 1 means both options start checked when they have never been saved.
        If GetSetting("Operation Center Platform", "settings", "Bereinigen_Op2", 1) = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If GetSetting("Operation Center Platform", "settings", "Bereinigen_Op3", 1) = 1 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        ' /sysclean0 skips the drive list and its monitoring timer.
        If LCase(Command) = "/sysclean0" Then
        Else
            EinlesenLaufwerke()
            Timer1.Enabled = True
        End If
        ' With /sysclean the home drive is preselected instead of the first drive. Changing
        ' SelectedIndex raises ComboBox1_SelectedIndexChanged, so the list then offers all ten
        ' categories.
        If LCase(Command) = "/sysclean" Then
            Dim hd As String
            hd = LCase(Strings.Left(IO.Path.GetPathRoot(My.Computer.FileSystem.SpecialDirectories.Temp), 2))
            For i = 1 To 255
                If LCase(Strings.Left(Environ(i), 10)) = "homedrive=" Then
                    hd = Strings.Right(Environ(i), 2)
                End If
            Next i
            For laufwerk = 0 To ComboBox1.Items.Count - 1
                If LCase(Trim(Strings.Left(ComboBox1.Items.Item(laufwerk).ToString, 2))) = LCase(Strings.Left(hd, 2)) Then ComboBox1.SelectedIndex = laufwerk
            Next
        End If
        Me.Opacity = 1 ' Fenster einblenden

        ' fontart = 1 selects size 10 and any other value selects size 8, with the face name taken
        ' from "usefont1". Timer3 repeats this logic later.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            CheckedListBox2.Font = New System.Drawing.Font((GetSetting("Operation Center Platform", "settings", "usefont1", "")), 10)
            lastFontArt = 1
        Else
            CheckedListBox2.Font = New System.Drawing.Font((GetSetting("Operation Center Platform", "settings", "usefont1", "")), 8)
            lastFontArt = 0
        End If
        ' The tick handler is called directly so the stamp is written immediately, rather than
        ' only after the first timer interval.
        Timer2.Enabled = True
        Timer2_Tick(Me, e)
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Restricts the dialog to the home drive and the three fixed categories, checked from the
    ''' saved digits. The default "012" checks all three.
    ''' </summary>
    Sub initFormSysClean0()
        On Error Resume Next
        Dim keepInMem As String
        If GetSetting("Operation Center Platform", "settings", "Bereinigen_Op2", 1) = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If

        ' Laufwerke
        ComboBox1.Items.Clear()
        Dim hd As String
        hd = LCase(Strings.Left(IO.Path.GetPathRoot(My.Computer.FileSystem.SpecialDirectories.Temp), 2))
        For i = 1 To 255
            If LCase(Strings.Left(Environ(i), 10)) = "homedrive=" Then
                hd = Strings.Right(Environ(i), 2)
            End If
        Next i
        ' Selecting this single entry raises ComboBox1_SelectedIndexChanged, which fills
        ' CheckedListBox1 with the home-drive items. That is why the list is cleared again below
        ' before the three fixed items are added.
        ComboBox1.Items.Add(hd)
        ComboBox1.SelectedIndex = 0

        ' Listenoptionen
        CheckedListBox1.Items.Clear()
        keepInMem = GetSetting("Operation Center Platform", "settings", "Bereinigen_List0", "012") _
        & GetSetting("Operation Center Platform", "settings", "Bereinigen_List", "")
        CheckedListBox1.Items.Clear()
        If InStr(keepInMem, "0") > 0 Then CheckedListBox1.Items.Add("Browsercaches", True) Else CheckedListBox1.Items.Add("Browsercaches", False)
        If InStr(keepInMem, "1") > 0 Then CheckedListBox1.Items.Add("Downloads", True) Else CheckedListBox1.Items.Add("Downloads", False)
        If InStr(keepInMem, "2") > 0 Then CheckedListBox1.Items.Add("Temp-Ordner", True) Else CheckedListBox1.Items.Add("Temp-Ordner", False)
        Return
    End Sub

    ''' <summary>
    ''' Resets the cancel flag without any UI change.
    ''' </summary>
    Sub unSetAbbruch()
        abbruch = 0
    End Sub

    ''' <summary>
    ''' Starts the search. It saves the choices, runs Analysieren for the folder categories, then
    ''' runs one drive-wide extension search, and finally switches to either the result panel or
    ''' back to the option panel.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Weiter
        On Error Resume Next
        ' Only left clicks start the search.
        If e.Button = Windows.Forms.MouseButtons.Left Then Else Exit Sub
        ' Paused so that a drive change cannot rebuild the list and reset the selection while the
        ' search runs. Every exit path turns it back on, except the result view, where LinkLabel5
        ' does it.
        Timer1.Enabled = False
        If CheckedListBox1.CheckedItems.Count = 0 Then
            MsgBox("Sie müssen mindestens eine Option zum Bereinigen auswählen.", MsgBoxStyle.Information, Me.Text)
            Timer1.Enabled = True
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' The choices are saved before the search so they persist even if the search is cancelled.
        saveList()
        Dim lookBrowserCaches, lookDownloads, lookGeneral, lookTempFolder As Integer

        lookBrowserCaches = 0 ' check for general option "searching for cache files"
        lookDownloads = 0 ' check for general option "searching for download leftover"
        lookGeneral = 0 ' check for general option "searching for extension files"
        lookTempFolder = 0 ' check for general option "tempFolder"

        ' Only the three folder categories get their own flag. Any of the seven extension items
        ' turns on the single lookGeneral flag, because they are searched together in one run.
        For jo = 0 To (CheckedListBox1.CheckedItems.Count - 1)
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Browsercaches" Then lookBrowserCaches = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Downloads" Then lookDownloads = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Temp-Ordner" Then lookTempFolder = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .$$$" Then lookGeneral = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .bak" Then lookGeneral = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log" Then lookGeneral = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log1" Then lookGeneral = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log2" Then lookGeneral = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .old" Then lookGeneral = 1
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .tmp" Then lookGeneral = 1
        Next

        ' Vorbereitungen / Variablen leeren

        abbruch = 0
        If CheckBox2.Checked = True Then SaveSetting("Operation Center Platform", "settings", "Bereinigen_Op2", 1) Else SaveSetting("Operation Center Platform", "settings", "Bereinigen_Op2", 0)
        If CheckBox3.Checked = True Then SaveSetting("Operation Center Platform", "settings", "Bereinigen_Op3", 1) Else SaveSetting("Operation Center Platform", "settings", "Bereinigen_Op3", 0)

        Dim fileSpec As String
        fileSpec = ""
        ' Builds a semicolon-terminated pattern list in list order. For example, .bak and .tmp
        ' checked gives "*.bak;*.tmp;".
        For jo = 0 To (CheckedListBox1.CheckedItems.Count - 1)
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .$$$" Then fileSpec += "*.$$$;"
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .bak" Then fileSpec += "*.bak;"
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log" Then fileSpec += "*.log;"
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log1" Then fileSpec += "*.log1;"
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .log2" Then fileSpec += "*.log2;"
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .old" Then fileSpec += "*.old;"
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Dateien mit der Endung .tmp" Then fileSpec += "*.tmp;"
        Next

        CheckedListBox2.Items.Clear()

        Label5.Text = "Laufwerk " & Strings.Left(ComboBox1.Text, 2) & " wird durchsucht"
        Panel1.Visible = False
        Label4.Text = ""
        Panel2.Visible = True
        ' While searching, Escape triggers Button4, which cancels the search.
        Me.CancelButton = Button4
        ' Analysieren fills CheckedListBox2 through Form3 before any extension search runs.
        If lookBrowserCaches = 1 Or lookDownloads = 1 Or lookTempFolder = 1 Then Analysieren()
        ' The extension search is skipped if the user cancelled during Analysieren.
        If lookGeneral = 1 And abbruch = 0 Then
            ' Durchsuche Laufwerk
            Form3.CancelSearch.Text = "0"
            Form3.Action.Text = "2"
            Form3.txtSearchSpec.Text = fileSpec
            Form3.dirPath.Text = Trim(Strings.Left(ComboBox1.Text, 2)) & "\"
            Form3.cmdSearch_Click(Me, e)
            ' Waits until Form3 sets GoOn to "1". DoEvents lets Button4 and closing the window act
            ' during the wait. This loop has no exit of its own for cancellation, so it depends on
            ' Form3 setting GoOn.
            Do
                My.Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
        End If
        
        ' Beendigung der Suche
10:     If abbruch = 1 Then
            ' Cancel path: discards the search and restores the option panel with its default
            ' buttons, drive monitoring and cursor.
            MsgBox("Abbruch durch Nutzer.", MsgBoxStyle.Critical, Me.Text)
            ' Aufräumen und Fenster wieder vorbereiten
            Panel2.Visible = False
            Me.CancelButton = Button5
            Me.AcceptButton = LinkLabel1
            Panel1.Visible = True
            Timer1.Enabled = True
            Me.Cursor = Cursors.Arrow
            Exit Sub
        Else
            ' Ausgabe des Ergebnisses
            Panel2.Visible = False
            ' Result path: the form becomes sizable so the file list can grow. updateStatus shows
            ' the total size of the checked files.
            Me.CancelButton = Nothing
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Me.MaximizeBox = True
            updateStatus()
            ' The action links make sense only when at least one file was found.
            If CheckedListBox2.Items.Count = 0 Then
                LinkLabel2.Enabled = False
                LinkLabel3.Enabled = False
                LinkLabel4.Enabled = False
            Else
                LinkLabel2.Enabled = True
                LinkLabel3.Enabled = True
                LinkLabel4.Enabled = True
            End If
            Panel3.Visible = True
            ' Escape maps to LinkLabel5 (back) only when there are results to leave.
            If CheckedListBox2.Items.Count = 0 Then Me.CancelButton = Nothing Else Me.CancelButton = LinkLabel5
            Me.AcceptButton = Nothing
            ' Called directly so CheckedListBox2 is fitted to Panel3 before it is shown.
            Form4_Resize(Me, e)
            CheckedListBox2.Focus()
            If abbruch = 0 Then Form1.PlaySoundOk()
            Me.Cursor = Cursors.Arrow
        End If
    End Sub ' LinkLabel1_LinkClicked

    ''' <summary>
    ''' Runs up to three folder searches through Form3, each into CheckedListBox2: several browser
    ''' cache folders, the Downloads folder and the temp folder. Each uses its own Action value with
    ''' pattern "*.*;". In /sysclean0 mode it then records the total size of the checked files and
    ''' ends the program.
    ''' </summary>
    Sub Analysieren()
        ' Analyse von Browsercache, Downloads und Temp-Folder
        On Error Resume Next
        Dim userDir, temp2 As String
        Dim browserCache, browserCache2, downloads, downloads2, tempFolder, tempFolder2 As Integer
        ' Datenverzeichnis ermitteln
        userDir = ""
        ' Documents in the user folder: under Mono the user folder is the home folder itself.
        temp2 = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Documents"
        ' The trailing backslash lets the backward scan below skip it and find the separator
        ' before "Documents".
        If Strings.Right(temp2, 1) = "\" Then Else temp2 += "\"
        ' Scans backward from the second-to-last character to the previous backslash, which yields
        ' the profile folder with its trailing backslash. For example, "C:\Users\x\Documents\"
        ' gives "C:\Users\x\". If no backslash is found, userDir stays empty.
        For i = (Len(temp2) - 1) To 1 Step -1
            If Strings.Right(Strings.Left(temp2, i), 1) = "\" Then
                userDir = Strings.Left(temp2, i)
                Exit For
            End If
        Next
        ' Without a profile folder every path below would be relative, so the program ends
        ' instead.
        If userDir = "" Then
            MsgBox("Es trat ein schwerwiegender Fehler auf. Der Vorgang wird aus Sicherheitsgründen beendet.", MsgBoxStyle.Critical, "Speicherplatz freigeben")
            Application.Exit()
            Exit Sub
        End If
20:     browserCache = 0 : browserCache2 = 0 : downloads = 0 : downloads2 = 0 : tempFolder = 0 : tempFolder2 = 0
        For jo = 0 To (CheckedListBox1.CheckedItems.Count - 1)
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Browsercaches" Then browserCache = 1
        Next
        For jo = 0 To (CheckedListBox1.CheckedItems.Count - 1)
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Downloads" Then downloads = 1
        Next
        For jo = 0 To (CheckedListBox1.CheckedItems.Count - 1)
            If CheckedListBox1.CheckedItems.Item(jo).ToString = "Temp-Ordner" Then tempFolder = 1
        Next
        ' /sysclean0 searches all three categories regardless of what is checked.
        If LCase(Command) = "/sysclean0" Then browserCache = 1 : downloads = 1 : tempFolder = 1
        ' durchsuchen von Browsercache-relevanten Verzeichnissen
        If browserCache = 1 Then ' Browsercache
            ' Each cache folder is searched in the same order of steps: close Form3, set Action,
            ' pattern, SecurityField and dirPath (both to the same folder), start the search, then
            ' wait for GoOn. Unlike LinkLabel1, CancelSearch is not reset here.
            Label4.Text = "Durchsuche Browser-Caches..." : Me.Refresh()
            Form3.Close()
            Form3.Action.Text = "7"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "AppData\Local\Microsoft\Windows\INetCache\IE\"
            Form3.SecurityField.Text = temp2
            Form3.dirPath.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
            Form3.Close()
            Form3.Action.Text = "7"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "AppData\Local\Packages\Microsoft.MicrosoftEdge_8wekyb3d8bbwe\AC\"
            Form3.SecurityField.Text = temp2
            Form3.dirPath.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
            Form3.Close()
            Form3.Action.Text = "7"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "AppData\Local\Mozilla\Firefox\Profiles\"
            Form3.SecurityField.Text = temp2
            Form3.dirPath.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
            Form3.Close()
            Form3.Action.Text = "7"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "AppData\Local\Google\Chrome\User Data\Default\Cache\"
            Form3.SecurityField.Text = temp2
            Form3.dirPath.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
            Form3.Close()
            Form3.Action.Text = "7"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "AppData\Local\Google\Chrome\User Data\Default\GPUCache\"
            Form3.SecurityField.Text = temp2
            Form3.dirPath.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
            Form3.Close()
            Form3.Action.Text = "7"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "AppData\Local\Opera Software\Opera Stable\Cache\"
            Form3.SecurityField.Text = temp2
            Form3.dirPath.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
            Form3.Close()
            Form3.Action.Text = "7"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "AppData\Local\Opera Software\Opera Stable\Media Cache\"
            Form3.SecurityField.Text = temp2
            Form3.dirPath.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
        End If ' Browsercache
        ' durchsuchen von Downloadrelevanten Verzeichnissen
        If downloads = 1 Then ' Downloads
            ' Downloads is searched under the profile folder found above, with its own Action
            ' value.
            Label4.Text = "Durchsuche Downloads-Ordner..." : Me.Refresh()
            Form3.Close()
            Form3.Action.Text = "6"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = userDir & "Downloads\"
            Form3.dirPath.Text = temp2
            Form3.SecurityField.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
        End If ' Downloads
        ' durchsuchen von Temp-Ordner-relevanten Verzeichnissen
        If tempFolder = 1 Then ' Temp-Ordner
            ' The temp folder comes from the system temp path rather than the profile folder, and
            ' is given a trailing backslash like the other paths.
            Label4.Text = "Durchsuche Temp-Ordner..." : Me.Refresh()
            Form3.Close()
            Form3.Action.Text = "5"
            Form3.txtSearchSpec.Text = "*.*;"
            temp2 = My.Computer.FileSystem.SpecialDirectories.Temp
            If Strings.Right(temp2, 1) = "\" Then Else temp2 += "\"
            Form3.dirPath.Text = temp2
            Form3.SecurityField.Text = temp2
            Form3.cmdSearch_Click(Me, EventArgs.Empty)
            Do
                Application.DoEvents()
                If Form3.GoOn.Text = "1" Then Exit Do
            Loop
        End If ' Temp-Ordner

        ' Statistics mode: sums FileLen over the checked found entries, stores the total in
        ' Can_Clean and sets Check_Clean to 1, then exits. The entries must therefore be full file
        ' paths.
        If LCase(Command) = "/sysclean0" Then ' wird in dieser Version praktisch nicht verwendet
            ' Erhebung statistischer Daten

            Dim lenSum, lenFile As Long
            lenSum = 0
            lenFile = 0
            For fileRec = 0 To (CheckedListBox2.CheckedItems.Count - 1)
                lenFile = 0
                lenFile = FileLen(CheckedListBox2.CheckedItems.Item(fileRec).ToString)
                lenSum += lenFile
            Next
            SaveSetting("Operation Center Platform", "OC_Acc", "Can_Clean", lenSum)
            SaveSetting("Operation Center Platform", "OC_Acc", "Check_Clean", 1)
            Application.Exit()
            End
        Else ' reguläre Analyse
            ' In regular mode control goes back to LinkLabel1_LinkClicked, which runs the
            ' extension search and shows the results.
            Return
        End If

    End Sub

    ''' <summary>
    ''' Refills CheckedListBox1 for the chosen drive. The home drive gets all ten items. Any other
    ''' drive gets only the seven extension items, and CheckBox3 is disabled there. An item is
    ''' checked when its digit occurs anywhere in the joined saved strings. For example, List0 "02"
    ''' and List "49" on the home drive check Browsercaches, Temp-Ordner, .bak and .tmp.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Auswahl des zu durchsuchenden Laufwerks 
        On Error Resume Next
        Dim hd, ck As String
        hd = LCase(Strings.Left(IO.Path.GetPathRoot(My.Computer.FileSystem.SpecialDirectories.Temp), 2))
        For i = 1 To 255
            If LCase(Strings.Left(Environ(i), 10)) = "homedrive=" Then
                hd = Strings.Right(Environ(i), 2)
            End If
        Next i
        ' The List0 default "012" checks the three folder categories when nothing has been saved
        ' yet. Order and duplicates in the string do not matter, because InStr only tests
        ' presence.
        ck = GetSetting("Operation Center Platform", "settings", "Bereinigen_List0", "012") & GetSetting("Operation Center Platform", "settings", "Bereinigen_List", "")
        ' The home drive is matched on the first two characters, ignoring case, so "c: [OS]"
        ' matches "C:".
        If LCase(Trim(Strings.Left(ComboBox1.Text, 2))) = LCase(hd) Then
            CheckedListBox1.Items.Clear()
            If InStr(ck, "0") > 0 Then CheckedListBox1.Items.Add("Browsercaches", True) Else CheckedListBox1.Items.Add("Browsercaches", False)
            If InStr(ck, "1") > 0 Then CheckedListBox1.Items.Add("Downloads", True) Else CheckedListBox1.Items.Add("Downloads", False)
            If InStr(ck, "2") > 0 Then CheckedListBox1.Items.Add("Temp-Ordner", True) Else CheckedListBox1.Items.Add("Temp-Ordner", False)
            If InStr(ck, "3") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .$$$", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .$$$", False)
            If InStr(ck, "4") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .bak", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .bak", False)
            If InStr(ck, "5") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .log", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .log", False)
            If InStr(ck, "6") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .log1", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .log1", False)
            If InStr(ck, "7") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .log2", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .log2", False)
            If InStr(ck, "8") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .old", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .old", False)
            If InStr(ck, "9") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .tmp", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .tmp", False)
            CheckBox3.Enabled = True
        Else
            CheckedListBox1.Items.Clear()
            If InStr(ck, "3") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .$$$", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .$$$", False)
            If InStr(ck, "4") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .bak", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .bak", False)
            If InStr(ck, "5") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .log", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .log", False)
            If InStr(ck, "6") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .log1", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .log1", False)
            If InStr(ck, "7") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .log2", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .log2", False)
            If InStr(ck, "8") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .old", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .old", False)
            If InStr(ck, "9") > 0 Then CheckedListBox1.Items.Add("Dateien mit der Endung .tmp", True) Else CheckedListBox1.Items.Add("Dateien mit der Endung .tmp", False)
            CheckBox3.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Checking items in code does not change the selection, so the status line is refreshed
    ''' explicitly.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' alle Dateien auswählen
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then Else Exit Sub
        For i = 0 To (CheckedListBox2.Items.Count - 1)
            CheckedListBox2.SetItemChecked(i, True)
        Next i
        updateStatus()
    End Sub

    ''' <summary>
    ''' Same as selecting all files, but clears every check before refreshing the total.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' keine Datei auswählen
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then Else Exit Sub
        For i = 0 To (CheckedListBox2.Items.Count - 1)
            CheckedListBox2.SetItemChecked(i, False)
        Next i
        updateStatus()
    End Sub

    Private Sub Form4_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Verwaltung der Größenänderung
        On Error Resume Next
        Resizing()
    End Sub

    ''' <summary>
    ''' Keeps equal left and right margins and fills the height down to Panel4. For example, Panel3
    ''' 600 wide with the list at Left 8 gives a width of 584.
    ''' </summary>
    Sub Resizing()
        ' auf Fenstergrößenänderung reagieren
        On Error Resume Next
        CheckedListBox2.Width = Panel3.Width - (CheckedListBox2.Left * 2)
        CheckedListBox2.Height = Panel3.Height - Panel4.Height - CheckedListBox2.Top
    End Sub

    ''' <summary>
    ''' Hands the checked files to the external cleaner and reports how much space was freed. The
    ''' file sizes are summed before and after, and the result is the difference.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Schaltfläche "Bereinigung jetzt durchführen"
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then Else Exit Sub
        ' With nothing checked, the cleaner is not started and the results stay open.
        If CheckedListBox2.CheckedItems.Count = 0 Then
            MsgBox("Sie müssen mindestens eine Datei auswählen.", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        
        Dim workdir As String = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If workdir = "" Then Application.Exit()
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        Panel5.Refresh()
        Panel3.Visible = False
        Panel5.Visible = True
        Me.Refresh()
        Dim bytesCleaningStart As Long = 0
        Dim bytesCleaningEnd As Long = 0
        Dim lenEach As Object = 0

        ' One full path per line, in list order, in file number 1. The cleaner program is expected
        ' to read this file.
        FileOpen(1, workdir + "~cleaning.tmp", OpenMode.Output) 'create cleaning file
        For fileRec = 0 To (CheckedListBox2.CheckedItems.Count - 1) 'write filenames into cleaning file
            PrintLine(1, CheckedListBox2.CheckedItems.Item(fileRec).ToString)
            ' lenEach is reset before FileLen so that a file that cannot be read counts as 0
            ' instead of reusing the previous size.
            lenEach = 0 : lenEach = FileLen(CheckedListBox2.CheckedItems.Item(fileRec).ToString)
            If lenEach > 0 Then bytesCleaningStart += lenEach
            Debug.Print("Rec_write " & fileRec.ToString & " - " & CheckedListBox2.CheckedItems.Item(fileRec).ToString & " - " & lenEach.ToString)
        Next
        FileClose(1)
        ' The flag is cleared before launch so that the wait loop below cannot end on a value left
        ' over from an earlier run.
        DeleteSetting("Operation Center Platform", "OC_Acc", "cleaning")
        SaveSetting("Operation Center Platform", "OC_Acc", "cleaning_mode", 1)
        ' The cleaner is started through explorer.exe with its quoted path in the application
        ' folder. Shell returns immediately, so the loop below does the waiting.
        Shell("explorer.exe " & """" & My.Application.Info.DirectoryPath & "\acccln.exe" & """", AppWinStyle.NormalFocus)

        ' Schleife zum Warten auf Abschluss
        Panel5.Refresh()
        Dim steps As Integer = 0
        Do
            ' The "cleaning" flag was deleted just before the cleaner started, so this loop ends
            ' when that process writes "1" back, or when the window is closed. It polls every
            ' 100 ms and keeps the window responsive meanwhile.
            If GetSetting("Operation Center Platform", "OC_Acc", "cleaning", "") = "1" Then Exit Do
            My.Application.DoEvents()
            If abbruch = 1 Then Exit Do
            Threading.Thread.Sleep(100)
        Loop
        ' Aufräumen, Ergebnis ermitteln und ausgeben

        For fileRec = 0 To (CheckedListBox2.CheckedItems.Count - 1)
            ' Files the cleaner removed now make FileLen fail, and with the reset they count as 0.
            ' For example, three 2 MB files of which two were deleted give a start of 6 MB, an end
            ' of 2 MB, and a report of 4 MB.
            lenEach = 0 : lenEach = FileLen(CheckedListBox2.CheckedItems.Item(fileRec).ToString)
            If lenEach > 0 Then bytesCleaningEnd += lenEach
        Next
        Me.Cursor = Cursors.Arrow
        ' The byte difference is divided by 1,048,576 and shown with at most one decimal, for
        ' example 1,572,864 bytes as "1.5" MB.
        MsgBox("Freigegebener Speicher: " & Format(((bytesCleaningStart - bytesCleaningEnd) / 1024 / 1024), "0.#") & " MB", MsgBoxStyle.Information, Me.Text)
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Sets both cancel signals: abbruch for this dialog's checks and CancelSearch for Form3's
    ''' running search.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Abbruch der Suche
        On Error Resume Next
        abbruch = 1
        Form3.CancelSearch.Text = "1"
    End Sub

    ''' <summary>
    ''' Returns from the result view to the option panel. It restores the fixed-size dialog with the
    ''' size saved at load, the default buttons and drive monitoring.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ' Zurück
        On Error Resume Next
        If e.Button = Windows.Forms.MouseButtons.Left Then Else Exit Sub
        abbruch = 0
        CheckedListBox2.Items.Clear()
        Panel3.Visible = False
        Panel1.Visible = True
        Timer1.Enabled = True
        Me.CancelButton = Button5
        Me.AcceptButton = LinkLabel1
        Me.MaximizeBox = False
        Me.WindowState = FormWindowState.Normal
        Me.Width = standardWidth
        Me.Height = standardHeight
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Anzeigen des Hilfedokuments
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Shell(My.Application.Info.DirectoryPath & "\ochelp.exe 33", AppWinStyle.NormalFocus)
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Closing goes through Form4_FormClosing, which ends the whole application.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Meldung abbrechen / ohne Maßnahme fortsetzen
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub CheckedListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox2.SelectedIndexChanged
        ' Aktualisierung der Statusmeldung des Dialogs "Klar zur Bereinigung"
        On Error Resume Next
        ' Ignored while the result panel is hidden, for example when the list is cleared or filled
        ' during a search.
        If Panel3.Visible = True Then Else Exit Sub
        updateStatus()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Sums FileLen over the checked entries and shows megabytes and the count. The noun gets "en"
    ''' except when exactly one file is checked. For example, one file of 1,572,864 bytes shows "1.5
    ''' MB in 1 Datei". Str adds the space before the count.
    ''' </summary>
    Sub updateStatus()
        On Error Resume Next
        Dim lenSum, lenFile As Long
        Dim ansProg As String
        lenSum = 0
        lenFile = 0
        For fileRec = 0 To (CheckedListBox2.CheckedItems.Count - 1)
            ' Reset so that a file that has vanished since the search adds 0 instead of the
            ' previous file's size.
            lenFile = 0
            lenFile = FileLen(CheckedListBox2.CheckedItems.Item(fileRec).ToString)
            lenSum += lenFile
        Next
        ansProg = "en"
        If CheckedListBox2.CheckedItems.Count = 1 Then ansProg = ""
        Label8.Text = Trim(Format(lenSum / 1024 / 1024, "0.#")) & " MB in" & Str(CheckedListBox2.CheckedItems.Count) & " Datei" & ansProg
    End Sub

    ''' <summary>
    ''' Writes the current minute only when it differs from the last write. This keeps the stamp
    ''' checked by Form4_Load current while the dialog stays open.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        On Error Resume Next
        If lastTS = Strings.Left(TimeString, 5) Then Exit Sub
        lastTS = Strings.Left(TimeString, 5)
        SaveSetting("Operation Center Platform", "timestamp", "bereinigen", lastTS)
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        ' wechsle die Schriftart, wenn sich dort etwas geändert hat
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = lastFontArt Then Exit Sub
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            CheckedListBox2.Font = New System.Drawing.Font((GetSetting("Operation Center Platform", "settings", "usefont1", "")), 10)
            lastFontArt = 1
        Else
            CheckedListBox2.Font = New System.Drawing.Font((GetSetting("Operation Center Platform", "settings", "usefont1", "")), 8)
            lastFontArt = 0
        End If
    End Sub

End Class
