' oc14ext: each tool opened through the start form with its switch.
Public Class ToolsTests

    Private ReadOnly Work As String = NewDir() & "/"

    ''' <summary>
    ''' Clears each tool's timestamp before every test. A value left from an earlier run could make
    ''' the tool quit as a second start.
    ''' </summary>
    Public Sub New()
        SaveSetting(App, "boot", "workdir", Work)
        For Each key In {"ascii", "textbausteine", "notizen", "download"}
            SaveSetting(App, "timestamp", key, "")
        Next
    End Sub

    <Fact>
    Sub AsciiShowsTheCodeOfAClickedTile()
        OnOwnThread(Sub()
                        StartTool("/ascii")
                        Dim f = Tools.Form10
                        Assert.True(f.Visible)
                        Assert.Equal("A", f.A065.Text)
                        ' Raising OnMouseDown on the tile runs the form's private handler as a
                        ' left press at 5,5 would. The tile for A must give code 65.
                        Raise(f.A065, "OnMouseDown", New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, 5, 5, 0))
                        Assert.Equal("ASCII-Code: 65", f.Label1.Text)
                        f.Close()
                    End Sub)
    End Sub

    <Fact>
    Sub SnippetsAreAddedEditedAndSaved()
        Directory.CreateDirectory(Work & "User")
        ' The file starts with the header line, followed by one snippet per line.
        File.WriteAllText(Work & "User/Textbausteine.ls", "#Operation Center Platform -- Editor" & vbCrLf & "Alt" & vbCrLf)
        OnOwnThread(Sub()
                        StartTool("/textbausteine")
                        Dim f = Tools.Form13
                        Assert.Equal("Alt", f.ListView1.Items(0).Text)
                        ' The add dialog is answered from inside its own message loop: a two-line
                        ' text is typed into Form14 and confirmed.
                        OnNextDialog(Sub(d)
                                         Tools.Form14.TextBox1.Text = "Mit freundlichen" & vbCrLf & "Grüßen"
                                         Tools.Form14.Button1.PerformClick()
                                     End Sub)
                        f.Button4.PerformClick()
                        ' In the list, the line break shows as two spaces. In the file it is kept
                        ' as the two characters backslash and n, so each snippet stays on one
                        ' line.
                        Assert.Equal("Mit freundlichen  Grüßen", f.ListView1.Items(1).Text)
                        ' Selecting the first item makes Button2 edit it. The dialog must show the
                        ' old text, and its title is checked afterwards.
                        f.ListView1.Items(0).Selected = True
                        Dim title = OnNextDialog(Sub(d)
                                                     Assert.Equal("Alt", Tools.Form14.TextBox1.Text)
                                                     Tools.Form14.TextBox1.Text = "Neu"
                                                     Tools.Form14.Button1.PerformClick()
                                                 End Sub)
                        f.Button2.PerformClick()
                        Assert.Equal("Textbaustein bearbeiten", title())
                        f.Close()
                    End Sub)
        ' The edited snippet replaced the old one in place, so it comes before the added one.
        Assert.Equal({"#Operation Center Platform -- Editor", "Neu", "Mit freundlichen\nGrüßen"}, File.ReadAllLines(Work & "User/Textbausteine.ls"))
    End Sub

    <Fact>
    Sub SnippetFileWithoutItsHeaderIsKept()
        Directory.CreateDirectory(Work & "User")
        ' Without the header line nothing is listed, and the file keeps its two lines unchanged.
        File.WriteAllLines(Work & "User/Textbausteine.ls", {"Mit freundlichen Grüßen", "Hochachtungsvoll"})
        OnOwnThread(Sub()
                        StartTool("/textbausteine")
                        Assert.Empty(Tools.Form13.ListView1.Items)
                        Tools.Form13.Close()
                    End Sub)
        Assert.Equal({"Mit freundlichen Grüßen", "Hochachtungsvoll"}, File.ReadAllLines(Work & "User/Textbausteine.ls"))
    End Sub

    <Fact>
    Sub NotesAreSavedOnClose()
        OnOwnThread(Sub()
                        StartTool("/notizzettel")
                        Dim f = Tools.Form15
                        f.TextBox1.Text = "eins"
                        f.TextBox2.Text = "zwei"
                        f.TextBox3.Text = "drei"
                        f.Close()
                    End Sub)
        ' Each of the three note boxes is saved to its own setting when the form closes.
        Assert.Equal({"eins", "zwei", "drei"}, {GetSetting(App, "settings", "notizzettel"), GetSetting(App, "settings", "notizzettel2"), GetSetting(App, "settings", "notizzettel3")})
    End Sub

    <Fact>
    Sub DownloadsFetchTheUrlsAndRefuseFtp()
        Dim url As String = Nothing
        Dim target = NewDir() & "/"
        ' Three paths are served. The mistyped address later in the test never reaches this
        ' server.
        Using server = Serve(New Dictionary(Of String, String) From {{"/a.txt", "erste"}, {"/b.txt", "zweite"}, {"/d.txt", "vierte"}}, url)
            OnOwnThread(Sub()
                            StartTool("/download")
                            Dim f = Tools.Form16
                            f.TextBox2.Text = target
                            ' An ftp address is refused with a message titled with the form's
                            ' text, and nothing is saved.
                            f.TextBox1.Text = "ftp://127.0.0.1/c.txt"
                            Dim title = OnNextDialog(Sub(d) d.Close())
                            ClickLink(f.LinkLabel3)
                            Assert.Equal(f.Text, title())
                            Assert.Empty(Directory.GetFiles(target))
                            f.TextBox1.Text = url & "a.txt" & vbCrLf & url & "b.txt"
                            ClickLink(f.LinkLabel3)
                            Assert.Equal({"abgeschlossen", "abgeschlossen"}, {f.ListView1.Items(0).SubItems(1).Text, f.ListView1.Items(1).SubItems(1).Text})
                            ' A folder typed without its closing separator, an address with a query,
                            ' a blank line, and a mistyped address under the name of a file already
                            ' in the folder.
                            File.WriteAllText(target & "c.txt", "alt")
                            f.TextBox2.Text = target.TrimEnd("/"c)
                            ' The query is dropped from the file name, so d.txt?x=1 is saved as
                            ' d.txt. The blank line makes no row, so the list still has two
                            ' entries. Port 99999 lies above 65535, so that download fails.
                            f.TextBox1.Text = url & "d.txt?x=1" & vbCrLf & vbCrLf & "127.0.0.1:99999/c.txt"
                            Dim failed As Func(Of String) = Nothing
                            ' The question about the existing c.txt is answered Yes. The handler
                            ' for the failure message is armed before that answer, so it catches
                            ' the message that follows.
                            OnNextDialog(Sub(question)
                                             failed = OnNextDialog(Sub(d) d.Close())
                                             question.DialogResult = Windows.Forms.DialogResult.Yes
                                         End Sub)
                            ClickLink(f.LinkLabel3)
                            Assert.Equal(f.Text, failed())
                            Assert.Equal({"abgeschlossen", "fehlgeschlagen"}, {f.ListView1.Items(0).SubItems(1).Text, f.ListView1.Items(1).SubItems(1).Text})
                            f.Close()
                        End Sub)
        End Using
        Assert.Equal("erste", File.ReadAllText(target & "a.txt"))
        Assert.Equal("zweite", File.ReadAllText(target & "b.txt"))
        Assert.Equal("vierte", File.ReadAllText(target & "d.txt"))
        Assert.Equal({"a.txt", "b.txt", "c.txt", "d.txt"}, Directory.GetFiles(target).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        ' Although overwriting was allowed, the failed download left the old c.txt untouched.
        Assert.Equal("alt", File.ReadAllText(target & "c.txt"))
    End Sub

    <Fact>
    Sub FinishingTheDownloadsDeletesTheTimestampAndEnds()
        OnOwnThread(Sub()
                        StartTool("/download")
                        Dim start = Tools.Form1
                        ' The timestamp is set while the tool is open and cleared when Fertig ends
                        ' it and disposes the start form.
                        Assert.NotEqual("", GetSetting(App, "timestamp", "download"))
                        ' "Fertig" lies on the page shown after the downloads.
                        Raise(Tools.Form16.Button2, "OnClick", EventArgs.Empty)
                        Assert.True(start.IsDisposed)
                    End Sub)
        Assert.Equal("", GetSetting(App, "timestamp", "download"))
    End Sub

    <Fact>
    Sub Md5OfAFileIsWritten()
        Dim file1 = Path.Combine(NewDir(), "a.txt")
        File.WriteAllText(file1, "abc")
        SaveSetting(App, "OC_Acc", "md5_param", "1")
        SaveSetting(App, "OC_Acc", "md5_file", file1)
        RunProgram("oc14ext.exe", "/md5")
        ' The expected value is the MD5 digest of the three bytes abc, written as 32 upper-case
        ' hex digits.
        Assert.Equal("900150983CD24FB0D6963F7D28E17F72", GetSetting(App, "OC_Acc", "md5"))
    End Sub

    <Fact>
    Sub Md5VerifiesCopiedPairs()
        Dim d = NewDir() & "/"
        File.WriteAllText(d & "q1", "gleich") : File.WriteAllText(d & "z1", "gleich")
        File.WriteAllText(d & "q2", "alt") : File.WriteAllText(d & "z2", "neu")
        ' The job file lists pairs, source then copy. q1 and z1 hold the same text while q2 and z2
        ' differ, so z1 must read OK and z2 FEHLER.
        File.WriteAllLines(Work & "md5_verify_job.tmp", {d & "q1", d & "z1", d & "q2", d & "z2"})
        SaveSetting(App, "OC_Acc", "md5_param", "2")
        SaveSetting(App, "OC_Acc", "md5_param2", "job")
        OnOwnThread(Sub()
                        StartTool("/md5")
                        Dim f = Tools.Form7
                        ' The verification runs on the form's events; WaitFor pumps them until the
                        ' button reads Schließen.
                        WaitFor(Function() f.Button1.Text = "Schließen")
                        Assert.Contains(d & "z1 [OK]", f.TextBox1.Text)
                        Assert.Contains(d & "z2 [FEHLER]", f.TextBox1.Text)
                        ' Closing Form7 ends the process (End), so the test leaves it by disposing it.
                        f.Dispose()
                        Tools.Form1.Dispose()
                    End Sub)
    End Sub

    <Fact>
    Sub UnknownSwitchEnds()
        ' An unknown switch ends the program with exit code 0.
        Assert.Equal(0, RunProgram("oc14ext.exe", "/capture"))
    End Sub

    <Fact>
    Sub SecondStartInTheSameMinuteQuits()
        SaveSetting(App, "settings", "notizzettel", "Merken")
        ' Storing the current hours and minutes makes this start a repeat within the same minute.
        ' The program must quit without touching the note or the timestamp.
        SaveSetting(App, "timestamp", "notizen", Left(TimeString, 5))
        RunProgram("oc14ext.exe", "/notizzettel")
        Assert.Equal(Left(TimeString, 5), GetSetting(App, "timestamp", "notizen"))
        Assert.Equal("Merken", GetSetting(App, "settings", "notizzettel"))
    End Sub

End Class
