''' <summary>
''' Shows a list of text snippets read from Textbausteine.ls in the working directory, copies one to
''' the clipboard on double-click, opens Form14 either directly or filled with the selected snippet,
''' and writes the list back when the window closes. Each file line becomes a list item whose first
''' column shows the text with "\n" as two spaces and whose hidden second column holds the raw line,
''' which saving, editing and copying all use. Timer1 stores the current minute under a registry
''' timestamp, a window that finds that minute already stored quits at load, and FormClosed deletes
''' it. Window bounds and the font choice live in the same registry settings area, and closing the
''' window exits the application.
''' </summary>
Public Class Form13
    Dim WorkDir As String
    ''' <summary>
    ''' Set when a snippet file with content could not be read, so closing does not overwrite it.
    ''' </summary>
    Dim keepFile As Boolean
    Private Sub Form13_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        On Error Resume Next
        ' The whole file is rewritten: a header line, then one snippet per line from the hidden
        ' second column, with line breaks stored as the literal text "\n". A file this window
        ' did not read, or a window that quit at load, leaves it as it is.
        If keepFile Or otherInstance = 1 Then GoTo 5
        ' Clearing here means the check after FileClose sees only failures from opening, writing
        ' or closing the file.
        Err.Clear()
        FileOpen(1, WorkDir & "User\Textbausteine.ls", OpenMode.Output)
        ' This header must match the text Load compares against, or the next load reads nothing.
        PrintLine(1, "#Operation Center Platform -- Editor")
        For ctr As Integer = 0 To ListView1.Items.Count - 1
            ' The raw second column is written, so the "\n" markers survive and Load can split the
            ' snippet again.
            PrintLine(1, ListView1.Items.Item(ctr).SubItems(1).Text)
        Next ctr
        FileClose(1)
        If Err.Number <> 0 Then MsgBox("Die Textbausteine konnten nicht gespeichert werden.", MsgBoxStyle.Critical, Me.Text)
5:
        Timer1.Enabled = False
        If otherInstance = 1 Then
        Else
            ' Deleting the timestamp lets a new window start within the same minute instead of
            ' quitting.
            DeleteSetting("Operation Center Platform", "timestamp", "textbausteine")
        End If

        ' Closing this window ends the whole application.
        Application.Exit()
    End Sub

    Private Sub Form13_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        On Error Resume Next
        ' Bounds are not saved while minimized, since they are not the restored ones, nor by a
        ' window that quit at load.
        If Me.WindowState = FormWindowState.Minimized Or otherInstance = 1 Then Exit Sub
        ' These four keys are read back in Load; there, a missing width or height falls back to
        ' -99, which keeps the current size.
        SaveSetting("Operation Center Platform", "settings", "textbausteine_l", Me.Left)
        SaveSetting("Operation Center Platform", "settings", "textbausteine_t", Me.Top)
        SaveSetting("Operation Center Platform", "settings", "textbausteine_w", Me.Width)
        SaveSetting("Operation Center Platform", "settings", "textbausteine_h", Me.Height)
    End Sub

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' A timestamp equal to the current minute means a running snippet window is still
        ' refreshing it through Timer1, so this one quits at once; otherInstance = 1 then keeps
        ' FormClosed from deleting that timestamp.
        If GetSetting("Operation Center Platform", "timestamp", "textbausteine", "") = Microsoft.VisualBasic.Left(TimeString, 5) Then otherInstance = 1 : Application.Exit() : Exit Sub
        Me.Icon = Form1.Icon
        ' fontart 1 selects size 10, anything else size 8; Timer1_Tick repeats this test to follow
        ' later changes.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
        Else
            ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
        End If

        WorkDir = GetSetting("Operation Center Platform", "boot", "workdir", "")
        ' End stops the process at once, so without a working directory no file is opened and no
        ' setting is written.
        If WorkDir = "" Then End

        ListView1.Items.Clear()
        FileOpen(1, WorkDir & "User\Textbausteine.ls", OpenMode.Input)
        Dim C As String
        ' The first line is read as a header and never becomes a snippet.
        C = LineInput(1)
        ' A file whose first line is not this header is read no further and the list stays empty;
        ' such a file, unless missing or empty, is kept.
        If C = "#Operation Center Platform -- Editor" Then
        Else
            keepFile = FileLen(WorkDir & "User\Textbausteine.ls") > 0
            GoTo 10
        End If

        Do While EOF(1) = False
            C = LineInput(1)
            Dim C1 As String
            ' The display text, e.g. "Hallo\nWelt" shows as "Hallo  Welt".
            C1 = C.Replace("\n", "  ")
            Dim listitem As ListViewItem
            listitem = ListView1.Items.Add(C1)
            ' Subitem 1 keeps the line unchanged for saving, editing and copying.
            listitem.SubItems.Add(C)
        Loop
10:
        ' Both the header-mismatch jump and the normal end of the loop arrive here, so file number
        ' 1 is freed either way.
        FileClose(1)

        ' The default places the window at the right edge of the working area, centred vertically;
        ' e.g. working width 1920 and form width 300 give Left 1620.
        Me.Left = GetSetting("Operation Center Platform", "settings", "textbausteine_l", My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width - Me.Width)
        Me.Top = GetSetting("Operation Center Platform", "settings", "textbausteine_t", My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height / 2 - Me.Height / 2)
        If GetSetting("Operation Center Platform", "settings", "textbausteine_w", -99) = -99 Then
        Else
            Me.Width = GetSetting("Operation Center Platform", "settings", "textbausteine_w", -99)
        End If
        If GetSetting("Operation Center Platform", "settings", "textbausteine_h", -99) = -99 Then
        Else
            Me.Height = GetSetting("Operation Center Platform", "settings", "textbausteine_h", -99)
        End If


        ' The window counts as lost to the left when less than a tenth of its width stays on
        ' screen: width 400 and Left -370 give a right edge of 30, below 40.
        If Me.Left + Me.Width < Me.Width / 10 Then
            DeleteSetting("Operation Center Platform", "settings", "textbausteine_l")
            DeleteSetting("Operation Center Platform", "settings", "textbausteine_w")
        End If
        If Me.Top + Me.Height < Me.Height / 10 Then
            DeleteSetting("Operation Center Platform", "settings", "textbausteine_t")
            DeleteSetting("Operation Center Platform", "settings", "textbausteine_h")
        End If
        ' Likewise to the right: screen width 1920 and form width 400 delete the keys once Left
        ' exceeds 1880.
        If Me.Left > My.Computer.Screen.Bounds.Width - Me.Width / 10 Then

            DeleteSetting("Operation Center Platform", "settings", "textbausteine_l")
            DeleteSetting("Operation Center Platform", "settings", "textbausteine_w")
        End If
        If Me.Top > My.Computer.Screen.Bounds.Height - Me.Height / 10 Then
            DeleteSetting("Operation Center Platform", "settings", "textbausteine_t")
            DeleteSetting("Operation Center Platform", "settings", "textbausteine_h")
        End If
        ' Bounds are read again so any deleted keys fall back to the default position.
        Me.Left = GetSetting("Operation Center Platform", "settings", "textbausteine_l", My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width - Me.Width)
        Me.Top = GetSetting("Operation Center Platform", "settings", "textbausteine_t", My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height / 2 - Me.Height / 2)
        If GetSetting("Operation Center Platform", "settings", "textbausteine_w", -99) = -99 Then
        Else
            Me.Width = GetSetting("Operation Center Platform", "settings", "textbausteine_w", -99)
        End If
        If GetSetting("Operation Center Platform", "settings", "textbausteine_h", -99) = -99 Then
        Else
            Me.Height = GetSetting("Operation Center Platform", "settings", "textbausteine_h", -99)
        End If

        Timer1.Enabled = True
        ' Ticking at once writes the timestamp now, not only after the first timer interval.
        Timer1_Tick(Me, e)
        ' The buttons are sized for the restored bounds, and Opacity is raised to 1 only after the
        ' window is placed.
        Form13_Resize(Me, e)
        Me.Opacity = 1
    End Sub





    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        Form14.Close()

        Form14.ShowDialog()
    End Sub

 
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' An item with empty display text is not passed to Form14.
        If ListView1.SelectedItems.Item(0).Text = "" Then Exit Sub
        Form14.Close()

        Dim S As String

        ' SelectedIndices(0) takes the first selected item; its raw text has "\n" turned back into
        ' real line breaks for the text box.
        S = ListView1.Items.Item(ListView1.SelectedIndices(0)).SubItems(1).Text
        S = S.Replace("\n", vbNewLine)
        Form14.TextBox1.Text = S

        Form14.Text = "Textbaustein bearbeiten"
        Form14.ShowDialog()
        
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        If ListView1.SelectedItems.Item(0).Text = "" Then Exit Sub
        ' Removal changes only the list; the file follows when FormClosed rewrites it.
        ListView1.Items.RemoveAt(ListView1.SelectedIndices(0))
    End Sub

    Private Sub Form13_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        On Error Resume Next
        ' Each button gets half the panel width minus a quarter of the panel's left offset, e.g.
        ' width 400 and Left 8 give 198.
        Button2.Width = Panel1.Width / 2 - Panel1.Left / 4
        Button3.Width = Panel1.Width / 2 - Panel1.Left / 4
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        ' The help program is started from the application folder with the argument "8S"; the wait
        ' cursor shows only while Shell starts it.
        Shell(My.Application.Info.DirectoryPath & "\ochelp.exe 8S", AppWinStyle.NormalFocus)
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        On Error Resume Next
        Me.Cursor = Cursors.WaitCursor
        Clipboard.Clear()
        Dim S As String
        ' The same raw text as for editing, with "\n" restored as line breaks, so the pasted
        ' snippet keeps its lines.
        S = ListView1.Items.Item(ListView1.SelectedIndices(0)).SubItems(1).Text
        S = S.Replace("\n", vbNewLine)
        Clipboard.SetText(S)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' lastFontArt holds the last font choice applied (0 or 1); otherInstance is set to 1 when Load
    ''' quits because the timestamp was already current.
    ''' </summary>
    Dim lastFontArt, otherInstance As Object
    ''' <summary>
    ''' The minute last written to the registry timestamp, so the setting is saved only once per
    ''' minute.
    ''' </summary>
    Dim lastTS As String


    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' The font is rebuilt only when the registry choice differs from the one last applied, so
        ' a change made elsewhere reaches a running window.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = lastFontArt Then
        Else
            If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
                ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
                lastFontArt = 1
            Else
                ListView1.Font = New System.Drawing.Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
                lastFontArt = 0
            End If
        End If
20:     If lastTS = Microsoft.VisualBasic.Left(TimeString, 5) Then Exit Sub
        ' Refreshing the timestamp each new minute is what makes a window started later quit in
        ' Load.
        lastTS = Microsoft.VisualBasic.Left(TimeString, 5)
        SaveSetting("Operation Center Platform", "timestamp", "textbausteine", lastTS)
    End Sub

End Class
