' VELLETEC: the quick-access window, loaded behind its licence check.
Public Class VelletecTests

    ''' <summary>
    ''' Home is stored as boot\dir and holds the installation's App folder; Work is the work folder.
    ''' Both end in a slash for concatenation.
    ''' </summary>
    Protected ReadOnly Home As String = NewDir() & "/"
    Protected ReadOnly Work As String = NewDir() & "/"

    Public Sub New()
        ' A licensed installation has this file; the test makes its own empty one.
        Directory.CreateDirectory(Home & "Platform/App")
        File.WriteAllText(Home & "Platform/App/license.inf", "")
        SaveSetting(App, "boot", "dir", Home)
        SaveSetting(App, "boot", "workdir", Work)
        For Each key In {"RSS_URL", "Weltzeit", "VELLETEC_zero", "VELLETEC_Restart", "lwprf", "OC64_Data_Month", "VELLETEC_WorldMapCopyright"}
            ' Saving before deleting makes sure the value exists, as DeleteSetting raises an error
            ' for a missing one. Each test then starts with these settings unset.
            SaveSetting(App, "settings", key, "") : DeleteSetting(App, "settings", key)
        Next
        SaveSetting(App, "temporary", "RSS_failed", "0")
        ' Internet access is blocked by default. The tests that fetch anything set inet_blocked to
        ' 0 themselves.
        SaveSetting(App, "settings", "inet_blocked", "1")
        SaveSetting(App, "settings", "VELLETEC1st_run", "0")
        SaveSetting(App, "settings", "Bereinigung", "0")
        ' Trial state (boot\$$$ unset), on a day without order notice.
        SaveSetting(App, "boot", "$$$", "") : DeleteSetting(App, "boot", "$$$")
        SaveSetting(App, "settings", "day", "3")
        SaveSetting(App, "settings", "lastuse", DateString)
        SaveSetting(App, "settings", "reg4", "0")
    End Sub

    ' Starts the window as the program does (Form1_Load), runs the test and closes the window.
    Protected Sub Loaded(test As Action(Of VELLETEC.Form1))
        ' Show runs Form1_Load on the test's own thread, and the test body and the closing run on
        ' that same thread.
        OnOwnThread(Sub()
                        Dim f = VELLETEC.My.MyProject.Forms.Form1
                        f.Show()
                        test(f)
                        f.Close()
                        ' The recent-documents watcher on the home folder stops with the test.
                        VELLETEC.My.MyProject.Forms.Form3.Dispose()
                    End Sub)
    End Sub

    <Fact>
    Sub RssTickerListsTheItemsAndShowsItsStates()
        Dim url As String = Nothing
        ' The second title is escaped twice. The XML parser turns &amp;auml; into &auml;, and the
        ' ticker must still show ä.
        Dim feed = "<rss><channel><title>Kanal</title><copyright>Test</copyright><item><title>Erste Meldung</title><link>http://127.0.0.1/eins</link></item>" &
                   "<item><title>Zweite &amp;auml; Meldung</title><link>http://127.0.0.1/zwei</link></item></channel></rss>"
        Using server = Serve(New Dictionary(Of String, String) From {{"/feed.xml", feed}, {"/robots.txt", "User-agent: *"}}, url)
            Loaded(Sub(f)
                       SaveSetting(App, "settings", "inet_blocked", "0")
                       f.readRSSFeed(url & "feed.xml")
                       ' Each item is stored as its title, five hashes and its link. The label
                       ' shows the first title with its place among the two.
                       Assert.Equal({"Erste Meldung#####http://127.0.0.1/eins", "Zweite ä Meldung#####http://127.0.0.1/zwei"}, f.Meldungen.Items.Cast(Of String)())
                       Assert.Equal("Erste Meldung (1/2)", f.Label1.Text)
                       ' A port the test server does not use makes the read fail, and the label
                       ' reports the error. An empty address gives the text for no subscribed
                       ' feed.
                       f.readRSSFeed("http://127.0.0.1:1/feed.xml")
                       Assert.Equal("Fehler beim Abruf des RSS-Feeds", f.Label1.Text)
                       f.readRSSFeed("")
                       Assert.Equal("Noch kein RSS-Feed abonniert", f.Label1.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Sub RobotsTxtOptOutListsNothing()
        Dim url As String = Nothing
        ' The robots.txt served here carries the opt-out marker, so nothing of the feed may be
        ' listed.
        Using server = Serve(New Dictionary(Of String, String) From {{"/robots.txt", "#disallow_oc_rss_agent"}, {"/feed.xml", "<rss><item><title>A</title></item></rss>"}}, url)
            Loaded(Sub(f)
                       SaveSetting(App, "settings", "inet_blocked", "0")
                       ' A message titled with the form's text appears during the read and is
                       ' closed as soon as it appears.
                       Dim title = OnNextDialog(Sub(d) d.Close())
                       f.readRSSFeed(url & "feed.xml")
                       Assert.Equal(f.Text, title())
                       Assert.Empty(f.Meldungen.Items)
                       ' That read is over: it counts as no failure, and the next one runs.
                       Assert.Equal("0", GetSetting(App, "temporary", "RSS_failed", "0"))
                       f.readRSSFeed("")
                       Assert.Equal("Noch kein RSS-Feed abonniert", f.Label1.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Sub ClocksAndSystemValuesAreFilled()
        Loaded(Sub(f)
                   Assert.Matches("^\d\d:\d\d$", f.WeltzeitNYC.Text)
                   ' The two world clocks must show different times.
                   Assert.NotEqual(f.WeltzeitNYC.Text, f.WeltzeitPEK.Text)
                   Assert.StartsWith("HDD: ", f.Label3.Text)
                   Assert.DoesNotContain("(0.0 GB)", f.Label3.Text)
                   Assert.StartsWith("RAM: ", f.Label4.Text)
                   Assert.NotNull(f.Uhr.Image)
                   ' Each tick's new clock image replaces the old one, which is freed.
                   Dim old = f.Uhr.Image
                   f.WindowState = Windows.Forms.FormWindowState.Normal
                   ' Calling Timer7_Tick directly draws a new clock image. The old one must be
                   ' disposed, and a disposed System.Drawing image throws ArgumentException when
                   ' its Width is read.
                   f.Timer7_Tick(f, EventArgs.Empty)
                   Assert.NotSame(old, f.Uhr.Image)
                   Assert.Throws(Of ArgumentException)(Function() old.Width)
               End Sub)
    End Sub

    <Fact>
    Sub MapOpensTheEnlargedViewSizedFromTheTemplate()
        Using bmp As New Drawing.Bitmap(40, 20)
            bmp.Save(Work & "VELLETEC.data", Drawing.Imaging.ImageFormat.Png)
        End Using
        Loaded(Sub(f)
                   f.WindowState = Windows.Forms.FormWindowState.Normal
                   Dim height As Integer
                   ' maximizeWindow opens the enlarged view modally, so its height is read from
                   ' inside its message loop before it is closed.
                   OnNextDialog(Sub(d)
                                    height = d.Height
                                    d.Close()
                                End Sub)
                   f.maximizeWindow()
                   Dim template = VELLETEC.My.MyProject.Forms.Form8
                   ' Expected height is the main window's height less the template's height
                   ' outside mapCalc. For a 600 high window and a 400 high template with a 300
                   ' high mapCalc, that is 600 - 100 = 500.
                   Assert.Equal(f.Height - (template.Height - template.mapCalc.Height), height)
               End Sub)
    End Sub

    <Fact>
    Sub RecentDocumentsOpenOneAfterTheOther()
        ' The folder lies in the user's home folder, which the recent-documents watcher follows,
        ' and has a unique name.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "octest_docs_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ShellOnPath()
        Try
            Loaded(Sub(f)
                       f.WindowState = Windows.Forms.FormWindowState.Normal
                       Dim docs = VELLETEC.My.MyProject.Forms.Form3
                       Dim press = New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, 5, 5, 0)
                       ' Each document is changed after the list was last open, then opened from it.
                       For Each name In {"eins.docx", "zwei.docx"}
                           Dim doc = Path.Combine(folder, name)
                           ' Each poll appends another byte, so changes keep arriving until the
                           ' watcher has listed the document in ListView2.
                           WaitFor(Function()
                                       File.AppendAllText(doc, "x")
                                       Return docs.ListView2.Items.Cast(Of Windows.Forms.ListViewItem)().Any(Function(i) i.SubItems(1).Text = doc)
                                   End Function)
                           Dim listed As String() = Nothing
                           ' Label5 opens the document list modally. The handler records its
                           ' entries, selects this document and presses on the list to open it.
                           OnNextDialog(Sub(d)
                                            listed = docs.ListView1.Items.Cast(Of Windows.Forms.ListViewItem)().Select(Function(i) i.Text).ToArray()
                                            If listed.Contains(doc) Then docs.ListView1.Items(Array.IndexOf(listed, doc)).Selected = True
                                            Raise(docs.ListView1, "OnMouseDown", press)
                                        End Sub)
                           Raise(f.Label5, "OnMouseDown", press)
                           Assert.Contains(doc, listed)
                           ' After opening, the main window is enabled again, and the explorer.exe
                           ' on PATH logs the document.
                           Assert.True(f.Enabled)
                           WaitFor(Function() Launched().Contains("explorer.exe " & doc))
                       Next
                   End Sub)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Sub ClosingWithoutAutostartRemovesTheRunValue()
        ' The value an earlier start wrote (under the test runner the program cannot name its exe).
        Dim run = "Software\Microsoft\Windows\CurrentVersion\Run"
        ' Writes the Run value under the current user's key as an earlier start would. Unchecking
        ' CheckBox1 and closing the window must remove it.
        My.Computer.Registry.CurrentUser.CreateSubKey(run).SetValue("Operation Center Schnellzugriff", """VELLETEC.exe""")
        Loaded(Sub(f) f.CheckBox1.Checked = False)
        Assert.Null(My.Computer.Registry.CurrentUser.OpenSubKey(run).GetValue("Operation Center Schnellzugriff"))
    End Sub

    <Fact>
    Sub StartFetchesTheMonthlyDataAndTheMap()
        SaveSetting(App, "settings", "inet_blocked", "0")
        Loaded(Sub(f)
                   Assert.True(File.Exists(Work & "VELLETEC.data"))
                   Assert.Equal("Weltkarte: Platzhalter", GetSetting(App, "settings", "VELLETEC_WorldMapCopyright"))
                   Assert.Equal("Weltkarte: Platzhalter", f.Label2.Text)
                   ' The download server's map (426 x 200), and the package image made from its download.
                   Assert.Equal(New Drawing.Size(426, 200), f.Panel4.BackgroundImage.Size)
                   Assert.True(File.Exists(Work & "OC2017_Package0.data"))
               End Sub)
    End Sub

    <Fact>
    Sub SettingsPickAFeedFromTheListForTheTicker()
        SaveSetting(App, "settings", "inet_blocked", "0")
        Loaded(Sub(f)
                   f.WindowState = Windows.Forms.FormWindowState.Normal
                   Dim titles As String() = Nothing
                   Dim settings = VELLETEC.My.MyProject.Forms.Form2
                   ' Three modal windows nest here: LinkLabel13 opens the settings, and Button1
                   ' there opens the feed picker. Each handler arms the next one before the action
                   ' that opens it.
                   OnNextDialog(Sub(d)
                                    OnNextDialog(Sub(p)
                                                     Dim picker = VELLETEC.My.MyProject.Forms.Form5
                                                     titles = picker.ListBox1.Items.Cast(Of String)().ToArray()
                                                     ' Index 1 picks the second title, whose address is
                                                     ' stored as RSS_URL and then read by the ticker.
                                                     picker.ListBox1.SelectedIndex = 1
                                                     picker.Button1.PerformClick()
                                                     p.Close()
                                                 End Sub)
                                    settings.ComboBox2.SelectedItem = "Interessante RSS-Feeds..."
                                    settings.Button1.PerformClick()
                                End Sub)
                   ClickLink(f.LinkLabel13)
                   Assert.Equal({"Beispiel-Nachrichten", "Beispiel-Technik"}, titles)
                   Assert.Equal("http://127.0.0.1/feeds/technik.xml", GetSetting(App, "settings", "RSS_URL"))
                   ' The ticker reads the new feed on its own; WaitFor pumps the form's events
                   ' until its first item shows.
                   WaitFor(Function() f.Label1.Text = "Technik: erste Meldung (1/2)")
               End Sub)
    End Sub

    <Fact>
    Sub SettingsKeepTheFeedWhenThePlaceholderStaysPicked()
        SaveSetting(App, "settings", "RSS_URL", "http://127.0.0.1/feeds/technik.xml")
        Loaded(Sub(f)
                   f.WindowState = Windows.Forms.FormWindowState.Normal
                   Dim settings = VELLETEC.My.MyProject.Forms.Form2
                   ' Internet access is blocked: selecting an entry, the stored feed on opening too,
                   ' gives a notice, and there is no list to pick from.
                   OnNextDialog(Sub(notice)
                                    OnNextDialog(Sub(d)
                                                     OnNextDialog(Sub(m) m.Close())
                                                     settings.ComboBox2.SelectedItem = "Interessante RSS-Feeds..."
                                                     settings.Button1.PerformClick()
                                                 End Sub)
                                    notice.Close()
                                End Sub)
                   ClickLink(f.LinkLabel13)
                   ' Picking the list entry gives only a message, so the stored address is kept.
                   Assert.Equal("http://127.0.0.1/feeds/technik.xml", GetSetting(App, "settings", "RSS_URL"))
               End Sub)
    End Sub

    <Fact>
    Sub DiskSpaceNoticeFromFiftyMegabytes()
        Loaded(Sub(f)
                   Dim notice = VELLETEC.My.MyProject.Forms.Form4
                   SaveSetting(App, "OC_Acc", "Check_Clean", "1")
                   SaveSetting(App, "OC_Acc", "Can_Clean_Msg", "")
                   ' 52428799 bytes is one byte under 50 MB (50 × 1,048,576 = 52,428,800), so no
                   ' notice appears. 104857600 is exactly 100 × 1,048,576 and is shown as 100.0
                   ' MB.
                   SaveSetting(App, "OC_Acc", "Can_Clean", "52428799")
                   Raise(f.Timer9, "OnTick", EventArgs.Empty)
                   Assert.False(notice.Visible)
                   SaveSetting(App, "OC_Acc", "Can_Clean", "104857600")
                   Raise(f.Timer9, "OnTick", EventArgs.Empty)
                   Assert.True(notice.Visible)
                   Assert.Equal("Sie können 100.0 MB Speicherplatz auf dem Systemlaufwerk freigeben.", notice.Label13.Text)
                   ' Showing the notice records today's date in Can_Clean_Msg.
                   Assert.Equal(DateString, GetSetting(App, "OC_Acc", "Can_Clean_Msg"))
                   notice.Close()
               End Sub)
    End Sub

    <Fact>
    Sub OrderNoticeOnceADayOnItsDays()
        Loaded(Sub(f)
                   SaveSetting(App, "OC_Acc", "Order_Msg", "")
                   SaveSetting(App, "settings", "day", "5")
                   ' On day 5 the first call shows Form7, and a second call the same day does not.
                   ' With Order_Msg cleared again, day 6 shows nothing, so the notice depends on
                   ' the day.
                   f.orderNotice()
                   Assert.True(VELLETEC.My.MyProject.Forms.Form7.Visible)
                   VELLETEC.My.MyProject.Forms.Form7.Close()
                   f.orderNotice()
                   Assert.False(VELLETEC.My.MyProject.Forms.Form7.Visible)
                   SaveSetting(App, "OC_Acc", "Order_Msg", "")
                   SaveSetting(App, "settings", "day", "6")
                   f.orderNotice()
                   Assert.False(VELLETEC.My.MyProject.Forms.Form7.Visible)
               End Sub)
    End Sub

    ' The suite's programs as stand-ins that record their start in WorkDir\launched.log.
    Private Function Launched() As String
        ' Returns an empty text while nothing has started yet, so Contains checks simply keep
        ' failing until the first entry.
        Dim log = Work & "launched.log"
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    Private Sub InstallStandIns()
        For Each name In {"oc", "editor", "oc14ext"}
            ' Copies of the suite program named oc, editor and oc14ext in the installation's App
            ' folder record their starts in launched.log.
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "suiteapp.exe"), Home & "Platform/App/" & name & ".exe")
        Next
        ShellOnPath()
    End Sub

    <Fact>
    Sub LinksStartTheSuitesProgramsWithTheirSwitches()
        InstallStandIns()
        Loaded(Sub(f)
                   f.WindowState = Windows.Forms.FormWindowState.Normal
                   Dim title = OnNextDialog(Sub(d) d.Close())
                   ' A timestamp of today and the current minute makes oc.exe count as already
                   ' started. The link then shows a message titled with the form's text, and
                   ' oc.exe must never appear in the log.
                   SaveSetting(App, "timestamp", "oc.exe", DateString & Left(TimeString, 5))
                   ClickLink(f.LinkLabel11)
                   Assert.Equal(f.Text, title())
                   f.Meldungen.Items.Add("Meldung#####http://127.0.0.1/eins")
                   f.Meldungen.SelectedIndex = 0
                   ' Pressing the ticker label opens the selected item's link, the part after the
                   ' five hashes, through explorer.exe.
                   Raise(f.Label1, "OnMouseDown", New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, 5, 5, 0))
                   WaitFor(Function() Launched().Contains("explorer.exe http://127.0.0.1/eins"))
                   ClickLink(f.LinkLabel2)
                   WaitFor(Function() Launched().Contains("editor.exe /l"))
                   f.WindowState = Windows.Forms.FormWindowState.Normal
                   ClickLink(f.LinkLabel4)
                   WaitFor(Function() Launched().Contains("oc14ext.exe /ascii"))
               End Sub)
        Assert.DoesNotContain("oc.exe", Launched().Replace("oc14ext.exe", ""))
    End Sub

    <Fact>
    Sub TrialPastDay22DisablesTheLinks()
        SaveSetting(App, "settings", "day", "23")
        ' Past day 22 of the trial, the links are disabled as soon as the window loads.
        Loaded(Sub(f) Assert.False(f.LinkLabel2.Enabled))
    End Sub

End Class
