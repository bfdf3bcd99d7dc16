' Keeps a list of recently changed document and image files under the user folder and shows the
' document ones as an icon list the user can open. initForm starts a FileSystemWatcher on that
' folder, whose Changed handler records each file as a Unix-seconds stamp and path in ListView2.
' Timer1 drops records older than an hour. showDocs builds ListView1 from those records, and a
' click arms Timer2, which hides the form and opens the selection. Closing only hides the form
' until quitForm has been called.
Imports System.IO

Public Class Form3
    ''' <summary>
    ''' Path of the most recent watcher event, so repeated events for the same file are handled
    ''' once.
    ''' </summary>
    Dim lastFile As String
    ''' <summary>
    ''' Set to 1 by quitForm; until then FormClosing cancels the close and hides the form instead.
    ''' </summary>
    Dim quitting = 0

    Public Sub initForm()
        On Error Resume Next
        Icon = Form1.Icon
        ' The user folder (the parent of Documents on Windows, the home folder under Mono), with
        ' the system's separator, which the watcher under Mono needs.
        Dim BenutzerPfad As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & IO.Path.DirectorySeparatorChar
        ' Searching from the end, this keeps the path up to its last separator; because a
        ' separator was appended above, the first step (t = Len) already matches and the path
        ' stays as built.
        For t As Integer = Len(BenutzerPfad) To 1 Step -1
            If (Strings.Right(Strings.Left(BenutzerPfad, t), 1) = IO.Path.DirectorySeparatorChar) Then
                BenutzerPfad = Strings.Left(BenutzerPfad, t)
                GoTo 10
            End If
        Next
        ' Without any separator the watcher and the pruning timer are never started.
        Exit Sub
10:
        ' The watcher hands its events to this form (SynchronizingObject); under Mono that needs
        ' the form's window, which a form never shown does not have yet.
        CreateHandle()
        FileSystemWatcher1.Path = BenutzerPfad
        FileSystemWatcher1.EnableRaisingEvents = True
        Timer1.Enabled = True
    End Sub
   
    Public Sub quitForm()
        quitting = 1
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        On Error Resume Next
        ' Escape only hides the form; the lists and the watcher keep running.
        If e.KeyCode = Keys.Escape Then Hide()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error Resume Next
        Dim i As Integer
        ' Backwards, so a removal does not skip the entry that moves into its place.
        For i = ListView2.Items.Count - 1 To 0 Step -1
            ' Column 0 holds whole seconds since 1970 from DateTime.Now. With 3600 added, an entry
            ' stamped 1000 is removed once now reaches 4601.
            If CLng(ListView2.Items(i).Text) + 3600 < CLng(Fix((DateTime.Now - New DateTime(1970, 1, 1, 0, 0, 0, 0)).TotalSeconds)) Then
                ListView2.Items.RemoveAt(i)
            End If
        Next
    End Sub

    Private Sub FileSystemWatcher1_Changed(sender As Object, e As FileSystemEventArgs) Handles FileSystemWatcher1.Changed
        On Error Resume Next
        Dim i As Integer
        Dim doswitch = 0
        ' Images are recorded here too, although showDocs lists only the office and text types.
        If LCase(Strings.Right(e.FullPath, 4)) = ".doc" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".xls" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".ppt" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".mdb" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".rtf" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 5)) = ".docx" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 5)) = ".xlsx" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 5)) = ".pptx" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 6)) = ".accdb" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".csv" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".txt" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".bmp" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".dib" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".jpg" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".jpe" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 5)) = ".jpeg" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".png" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".gif" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 4)) = ".tif" Then doswitch = 1
        If LCase(Strings.Right(e.FullPath, 5)) = ".tiff" Then doswitch = 1
        ' This runs before the type check, so any event, listed type or not, becomes lastFile.
        ' Only an immediate repeat for the same path is skipped.
        If lastFile = e.FullPath Then Exit Sub
        lastFile = e.FullPath
        If doswitch = 0 Then Exit Sub
        ' Files under the user folder's appdata subfolder are ignored; the comparison is
        ' case-insensitive and uses a backslash.
        If LCase(Strings.Left(e.FullPath, Len(FileSystemWatcher1.Path & "appdata\"))) = LCase(FileSystemWatcher1.Path & "appdata\") Then Exit Sub
        For i = 0 To ListView2.Items.Count - 1
            If ListView2.Items(i).SubItems(1).Text = e.FullPath Then ListView2.Items.RemoveAt(i)
        Next
        Dim c = 0
10:
        If c > 900 Then Exit Sub
        ' New records go at the end, so ListView2 runs from oldest to newest, and showDocs lists
        ' files in that order.
        ListView2.Items.Add(New ListViewItem(New String() {Fix((DateTime.Now - New DateTime(1970, 1, 1, 0, 0, 0, 0)).TotalSeconds), e.FullPath}))


    End Sub

    Sub showDocs()
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Dim objIcon As Icon
        Dim objImages As New ImageList()
        ' The previous image list is disposed and replaced, so icons come only from the files
        ' listed now.
        If Not ListView1.LargeImageList Is Nothing Then ListView1.LargeImageList.Dispose()
        ListView1.LargeImageList = objImages
        Dim i As Integer
        Dim doswitch As Integer
        Dim objInfo As System.IO.FileInfo
        ListView1.Items.Clear()
        For i = 0 To ListView2.Items.Count - 1
            doswitch = 0
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 4)) = ".doc" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 4)) = ".xls" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 4)) = ".ppt" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 4)) = ".mdb" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 4)) = ".rtf" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 5)) = ".docx" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 5)) = ".xlsx" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 5)) = ".pptx" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 6)) = ".accdb" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 4)) = ".csv" Then doswitch = 1
            If LCase(Strings.Right(ListView2.Items(i).SubItems(1).Text, 4)) = ".txt" Then doswitch = 1
            If doswitch = 1 Then
                ' Records whose file no longer exists are skipped but stay in ListView2 until
                ' Timer1 prunes them.
                If System.IO.File.Exists(ListView2.Items(i).SubItems(1).Text) Then
                    objInfo = My.Computer.FileSystem.GetFileInfo(ListView2.Items(i).SubItems(1).Text)
                    ' Icons are keyed by extension, so the first file of each type supplies the
                    ' icon for all files of that type.
                    If Not objImages.Images.ContainsKey(objInfo.Extension) Then
                        objIcon = System.Drawing.Icon.ExtractAssociatedIcon(objInfo.FullName)
                        objImages.Images.Add(objInfo.Extension, objIcon)
                    End If
                    ListView1.Items.Add(New ListViewItem(New String() {ListView2.Items(i).SubItems(1).Text}, objInfo.Extension))
                End If
            End If
        Next
        ' Label1 stands in for an empty list. Clicking it arms Timer2 with nothing selected, which
        ' hides the form.
        If ListView1.Items.Count = 0 Then Label1.Visible = True Else Label1.Visible = False
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        On Error Resume Next
        Timer2.Enabled = False
        Dim dateiname As String = ""
        ' With no selection this line fails and is skipped under On Error Resume Next, so
        ' dateiname stays empty and the form just hides.
        dateiname = ListView1.SelectedItems.Item(0).Text()
        If dateiname = "" Then
            Hide()
            Exit Sub
        End If
        Hide()
        ' Passing the quoted path to explorer.exe opens the file with its associated program.
        Shell("explorer.exe """ & dateiname & """", AppWinStyle.NormalFocus)
        Exit Sub
    End Sub

    Private Sub ListView1_MouseDown(sender As Object, e As MouseEventArgs) Handles ListView1.MouseDown
        On Error Resume Next
        ' Switching the timer off and on restarts its countdown, so each press delays the open
        ' until the selection has settled.
        Timer2.Enabled = False
        Timer2.Enabled = True
    End Sub

    Private Sub Form3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        If quitting = 1 Then Exit Sub
        e.Cancel = True
        Hide()
    End Sub

    Private Sub Form3_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        On Error Resume Next
        ' Centres a content width that is a multiple of 450. For a width of 1000: Fix(1000/450) =
        ' 2, 2 × 450 / 2 = 450, 500 − 450 = 50, leaving 900 between the paddings.
        Dim pad = Fix(Me.Width / 2) - Fix(Fix(Me.Width / 450) * 450 / 2)
        Padding = New Padding(pad, pad, pad, pad)
    End Sub

    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles Label1.MouseDown
        On Error Resume Next
        Timer2.Enabled = False
        Timer2.Enabled = True
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        On Error Resume Next
        ' Runs once: the timer disables itself and then sets the opacity to 0.9.
        Timer3.Enabled = False
        Opacity = 0.9
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
