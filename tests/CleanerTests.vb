' oc14ext: the drive cleaner, its silent measurement and the data rescue, all
' searching through Form3.
Public Class CleanerTests

    ''' <summary>
    ''' Each test instance gets a fresh work folder. The trailing slash lets paths be built by plain
    ''' concatenation, and the workdir setting is stored with that slash.
    ''' </summary>
    Private ReadOnly Work As String = NewDir() & "/"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so these settings are reset before every test. An
    ''' empty timestamp lets each tool start. A value left from an earlier run could make the tool
    ''' quit as a repeated start, as SecondStartInTheSameMinuteQuits shows.
    ''' </summary>
    Public Sub New()
        SaveSetting(App, "boot", "workdir", Work)
        For Each key In {"bereinigen", "dguard"}
            SaveSetting(App, "timestamp", key, "")
        Next
        SaveSetting(App, "settings", "reg4", "0")
        SaveSetting(App, "settings", "Bereinigen_Op2", "1")
    End Sub

    Private Shared Sub Put(file1 As String, bytes As Long, Optional daysOld As Integer = 5)
        Directory.CreateDirectory(Path.GetDirectoryName(file1))
        ' Zero bytes of the given length (sparse, so a file of gigabytes takes no room).
        Using f = File.Create(file1)
            f.SetLength(bytes)
        End Using
        ' Age decides what is taken. Files keep the default of five days, while daysOld 0 makes a
        ' file new, and every test here expects new files to stay.
        File.SetLastWriteTime(file1, Now.AddDays(-daysOld))
    End Sub

    ' oc14ext started with a user folder and temp folder of the test's own (Mono reads both once
    ' per process); the settings stay where the test reads them.
    Private Shared Sub RunTool(switch As String, home As String, temp As String, Optional user As Action = Nothing)
        ' Mono keeps the registry that SaveSetting and GetSetting use under the .mono folder of
        ' the home folder. Linking the real one into the test's home lets the program and the test
        ' see the same settings.
        Process.Start("ln", "-s """ & Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), ".mono") & """ """ & Path.Combine(home, ".mono") & """").WaitForExit()
        RunProgram("oc14ext.exe", switch, New Dictionary(Of String, String) From {{"HOME", home}, {"TMPDIR", temp}}, user)
    End Sub

    <Fact>
    Sub SilentMeasurementWritesTheBytesThatCouldBeFreed()
        ' Expected sum: 1000 + 2000 + 300 = 3300, from the download, the browser cache file and
        ' the old temp file in a subfolder. The new neu.tmp is not counted, and neither is
        ' brief.doc in Documents.
        Dim home = NewDir(), temp = NewDir()
        Put(Path.Combine(home, "Downloads/setup.zip"), 1000)
        Put(Path.Combine(home, "AppData/Local/Google/Chrome/User Data/Default/Cache/f_0001"), 2000)
        Put(Path.Combine(temp, "sub/x.tmp"), 300)
        Put(Path.Combine(temp, "neu.tmp"), 50, 0)
        Put(Path.Combine(home, "Documents/brief.doc"), 4000)
        ' Both values are emptied first, so the asserts see only what this run writes.
        SaveSetting(App, "OC_Acc", "Can_Clean", "") : SaveSetting(App, "OC_Acc", "Check_Clean", "")
        RunTool("/sysclean0", home, temp)
        Assert.Equal("3300", GetSetting(App, "OC_Acc", "Can_Clean"))
        Assert.Equal("1", GetSetting(App, "OC_Acc", "Check_Clean"))
    End Sub

    <Fact>
    Sub CleanerCleansTheOldFilesOfTheHomeDrivesAreas()
        Dim home = NewDir(), temp = NewDir()
        ' The iso below is sized with 3L << 30, a Long. Shifting the Integer 3 by 30 would go past
        ' the Integer maximum.
        Put(Path.Combine(home, "Downloads/setup.zip"), 1000000)
        Put(Path.Combine(temp, "alt.tmp"), 500000)
        Put(Path.Combine(temp, "neu.tmp"), 50, 0)
        ' A 3 GB download: sizes past 2 GB add up.
        Put(Path.Combine(home, "Downloads/image.iso"), 3L << 30)
        ' The program's own defaults: the home drive's three areas, no extensions.
        SaveSetting(App, "settings", "Bereinigen_List0", "012")
        SaveSetting(App, "settings", "Bereinigen_List", "")
        ' Puts the explorer.exe copy of the suite program first on PATH for this run.
        ShellOnPath()
        RunTool("/sysclean", home, temp, Sub()
                                             OnScreen("^Weiter$", True)
                                             ' Shown size: 1,000,000 + 500,000 + 3 × 1,073,741,824
                                             ' = 3,222,725,472 bytes. Divided by 1,048,576 that is
                                             ' 3073.43, shown as 3073.4 MB in three files, since
                                             ' the new neu.tmp is left out.
                                             OnScreen("^3073.4 MB in 3 Dateien$")
                                             OnScreen("^Bereinigung jetzt durchf", True)
                                             OnScreen("^OK$", True)
                                         End Sub)
        ' All of Downloads goes, the 3 GB file included, while the new temp file stays. The tool's
        ' timestamp is empty again after the run.
        Assert.Empty(Directory.GetFiles(Path.Combine(home, "Downloads")))
        Assert.Equal({Path.Combine(temp, "neu.tmp")}, Directory.GetFiles(temp))
        Assert.Equal("", GetSetting(App, "timestamp", "bereinigen"))
    End Sub

    <Fact>
    Sub CleanerListsTheOldMatchingFilesAndCleansThem()
        Dim d = NewDir() & "/"
        ' a.bak and sub/b.BAK are old and match *.bak, the upper-case one too. neu.bak matches but
        ' is new, and c.log does not match.
        Put(d & "a.bak", 1000) : Put(d & "sub/b.BAK", 2000) : Put(d & "neu.bak", 10, 0) : Put(d & "c.log", 10)
        ShellOnPath()
        OnOwnThread(Sub()
                        StartTool("/sysclean")
                        Dim cleaner = Tools.Form4
                        Dim search = Tools.Form3
                        ' With CancelSearch at 1, the search stops before listing anything and
                        ' GoOn reads 1.
                        search.CancelSearch.Text = "1"
                        search.dirPath.Text = d
                        search.txtSearchSpec.Text = "*.bak;"
                        search.Action.Text = "2"
                        search.cmdSearch_Click(Nothing, Nothing)
                        Assert.Equal("1", search.GoOn.Text)
                        Assert.Empty(cleaner.CheckedListBox2.Items)
                        search.CancelSearch.Text = "0"
                        search.cmdSearch_Click(Nothing, Nothing)
                        ' The listing joins the subfolder with a backslash, although the test made
                        ' it with a slash.
                        Assert.Equal({d & "a.bak", d & "sub\b.BAK"}, cleaner.CheckedListBox2.CheckedItems.Cast(Of String)())
                        ' The cleaning ends with a message box titled with the cleaner's own text;
                        ' it is closed as soon as it appears.
                        Dim title = OnNextDialog(Sub(m) m.Close())
                        ClickLink(cleaner.LinkLabel2)
                        Assert.Equal(cleaner.Text, title())
                        ' Its Application.Exit closed the start form; the program would end here.
                        cleaner.Dispose()
                    End Sub)
        Assert.Equal({d & "c.log", d & "neu.bak"}, Directory.GetFiles(d, "*", SearchOption.AllDirectories).OrderBy(Function(f) f))
    End Sub

    <Fact>
    Sub RescueCopiesTheFilteredFilesOfADriveWithTheirFolders()
        Dim source = NewDir(), target = NewDir() & "/"
        ' Expected outcome: a.jpg and sub/b.jpg are copied with their folder, c.txt fails the
        ' *.jpg filter, and d.jpg meets the folder of its name.
        Put(Path.Combine(source, "a.jpg"), 1200) : Put(Path.Combine(source, "sub/b.jpg"), 10) : Put(Path.Combine(source, "c.txt"), 10)
        ' The target already holds a folder under the name of one file: that file cannot be saved.
        Put(Path.Combine(source, "d.jpg"), 10)
        Directory.CreateDirectory(target & "d.jpg")
        ' Under Mono a drive is a two-character root: the test's folder becomes the drive "/_".
        Process.Start("ln", "-sfn """ & source & """ /_").WaitForExit()
        Try
            OnOwnThread(Sub()
                            StartTool("/datenrettung")
                            Dim rescue = Tools.Form9
                            ' Adding /_ and selecting the index Add returns picks the linked
                            ' folder as the drive.
                            rescue.ComboBox1.SelectedIndex = rescue.ComboBox1.Items.Add("/_")
                            rescue.CheckBox1.Checked = True
                            rescue.TextBox1.Text = "*.jpg"
                            ' The folder dialog is answered first. The target is set, and the
                            ' handler for the question that follows is armed before OK closes the
                            ' dialog, so that question is answered Yes as soon as it opens.
                            OnNextDialog(Sub(dialog)
                                             rescue.FolderBrowserDialog1.SelectedPath = target
                                             OnNextDialog(Sub(question) question.DialogResult = Windows.Forms.DialogResult.Yes)
                                             dialog.DialogResult = Windows.Forms.DialogResult.OK
                                         End Sub)
                            ClickLink(rescue.LinkLabel3)
                            Assert.Equal("Sicherung abgeschlossen. Nicht alle Dateien konnten gesichert werden.", rescue.Label4.Text)
                            rescue.Close()
                        End Sub)
        Finally
            ' Deleting the link removes only /_ and leaves the source folder as it is. Finally
            ' runs it even after a failed assertion.
            File.Delete("/_")
        End Try
        ' Paths are cut to their part below the target, so the comparison holds wherever the temp
        ' folder lies. The full size of a.jpg shows that its content was copied.
        Assert.Equal({"a.jpg", "sub/b.jpg"}, Directory.GetFiles(target, "*", SearchOption.AllDirectories).Select(Function(f) f.Substring(target.Length)).OrderBy(Function(f) f))
        Assert.Equal(1200, New FileInfo(target & "a.jpg").Length)
    End Sub

    ' A drive plugged in: a small ext4 image mounted below /mnt.
    Private Shared Function Plug() As String
        Dim image = Path.Combine(NewDir(), "stick.img"), mount = "/mnt/octest_" & Guid.NewGuid().ToString("N")
        ' The mount point is unique per call. The commands are joined with &&, so a failed step
        ' skips the rest.
        Process.Start("sh", "-c ""truncate -s 8M " & image & " && mkfs.ext4 -q " & image & " && mkdir " & mount & " && mount -o loop " & image & " " & mount & """").WaitForExit()
        Return mount
    End Function

    <Fact>
    Sub RescueKeepsTheChosenDriveWhenADriveIsAdded()
        ' Every plugged drive is added to this list, so Finally unmounts each mount point and
        ' deletes it, including the one plugged during the test.
        Dim mounts As New List(Of String) From {Plug()}
        Try
            OnOwnThread(Sub()
                            StartTool("/datenrettung")
                            Dim drives = Tools.Form9.ComboBox1
                            ' The last entry is chosen. Once the new mount appears the list grows,
                            ' and the selected text must still be that drive.
                            drives.SelectedIndex = drives.Items.Count - 1
                            Dim chosen = drives.Text, count = drives.Items.Count
                            mounts.Add(Plug())
                            WaitFor(Function() drives.Items.Count > count)
                            Assert.Equal(chosen, drives.Text)
                            Tools.Form9.Close()
                        End Sub)
        Finally
            For Each m In mounts
                Process.Start("umount", m).WaitForExit()
                Directory.Delete(m)
            Next
        End Try
    End Sub

End Class
