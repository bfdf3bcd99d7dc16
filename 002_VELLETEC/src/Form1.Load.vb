Option Strict Off
Imports Microsoft.Win32
Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Disable Warning BC42105 ' Funktionsende ohne Wertrückgabe
    ''' <summary>
    ''' Sets up the main window at start. After a pause of about six to seven seconds, it restores
    ''' the layout, the autostart entry and the saved position, and it exits if the license file is
    ''' missing. Unless internet use is blocked, it fetches a data file once a month, along with a
    ''' world map and a package image, and stores lines of the data file in settings. It then
    ''' colours the window by the saved design and fills the world clocks, the analog clock and the
    ''' system figures by calling the timer handlers directly before clearing onStartup and starting
    ''' the timers. Every step runs under On Error Resume Next, so a failing download, file or
    ''' registry call is skipped and loading goes on. Except on the first run, it ends by starting
    ''' either the cleanup tool with Timer9 polling its result, or Timer12, and then Timer11.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Programm Start

        On Error Resume Next

        DeleteSetting("Operation Center Platform", "settings", "VELLETEC_Restart")

        checkRun()

        ' Waits for seven changes of the clock's second: the rest of the current second plus six
        ' full ones, so 6 to 7 seconds. DoEvents keeps messages flowing meanwhile, and 59 to 0
        ' also counts as a change.
        Dim secondCount As Integer
        secondCount = 1

        While secondCount <= 7
            Dim startSecond As Integer
            startSecond = Now.Second

            While startSecond = Now.Second
                My.Application.DoEvents()
            End While
            secondCount = secondCount + 1
        End While

        Form3.initForm()

        ' The designer positions are captured before loadSettings, because loadSettings puts Uhr
        ' and Panel6 back at these values whenever either part is on, which undoes centring from
        ' an earlier call.
        copyUhrPos = Uhr.Left
        copyFreePos = Panel6.Left

        loadSettings()

        ' A VELLETEC_zero value of 1 is consumed once: the autostart box is unticked, and
        ' FormClosing then deletes the Run entry. Otherwise the Run entry is rewritten at each
        ' start.
        If GetSetting("Operation Center Platform", "settings", "VELLETEC_zero", 0) = 1 Then
            CheckBox1.Checked = False
            DeleteSetting("Operation Center Platform", "settings", "VELLETEC_zero")
        Else
            Dim autoRUNkey As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            ' The path is wrapped in quotation marks (Chr(34)) so a folder with spaces still
            ' starts as one command.
            autoRUNkey.SetValue("Operation Center Schnellzugriff", Chr(34) + System.Reflection.Assembly.GetEntryAssembly.Location + Chr(34))
            autoRUNkey.Close()
        End If

        ' A saved position is dropped when the form would reach past the primary screen's bounds
        ' or start at a negative coordinate. Both keys are deleted, so Left and Top fall back
        ' together. The defaults centre the form in the working area and put its bottom on the
        ' working area's bottom: with a 1920 px working area at 0 and a 600 px form, Left is 0 +
        ' 960 - 300 = 660.
        If GetSetting("Operation Center Platform", "settings", "VELLETEC_Left", My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width / 2 - Me.Width / 2) + Me.Width > My.Computer.Screen.Bounds.Width Or _
            GetSetting("Operation Center Platform", "settings", "VELLETEC_Top", My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height - Me.Height) + Me.Height > My.Computer.Screen.Bounds.Height Or _
            GetSetting("Operation Center Platform", "settings", "VELLETEC_Left", My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width / 2 - Me.Width / 2) < 0 Or _
            GetSetting("Operation Center Platform", "settings", "VELLETEC_Top", My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height - Me.Height) < 0 Then
            DeleteSetting("Operation Center Platform", "settings", "VELLETEC_Left")
            DeleteSetting("Operation Center Platform", "settings", "VELLETEC_Top")
        End If

        Me.Left = GetSetting("Operation Center Platform", "settings", "VELLETEC_Left", My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width / 2 - Me.Width / 2)
        Me.Top = GetSetting("Operation Center Platform", "settings", "VELLETEC_Top", My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height - Me.Height)
        ' formMoved holds the position as text, for example "660 480".
        Me.formMoved = Me.Left.ToString + " " + Me.Top.ToString

        ' Starting minimized would make the timer handlers throttle, which is why the direct
        ' refresh calls below come before onStartup is cleared.
        Me.WindowState = FormWindowState.Minimized

        ' Both folders get a trailing backslash because every later path is built by plain
        ' concatenation; an empty setting becomes a single backslash.
        HomeDir = GetSetting("Operation Center Platform", "boot", "dir", "")
        If Microsoft.VisualBasic.Right(HomeDir, 1) <> "\" Then HomeDir = HomeDir + "\"

        WorkDir = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If Microsoft.VisualBasic.Right(WorkDir, 1) <> "\" Then WorkDir = WorkDir + "\"

        ' The built-in picture stays as the map when internet use is blocked or the download
        ' fails.
        Panel4.BackgroundImage = PictureBox1.Image

        If Not File.Exists(HomeDir + "Platform\App\license.inf") Then

            Application.Exit()
            Exit Sub

        End If

        If GetSetting("Operation Center Platform", "settings", "inet_blocked", 0) <> 1 Then

            ' The stored month starts at -1, so the first start always deletes the data file.
            ' After that, it is deleted and fetched again whenever the month number changes. Kill
            ' on a missing file raises an error that the handler skips.
            If GetSetting("Operation Center Platform", "settings", "OC64_Data_Month", -1) <> Now.Month Then ' Update auf Monatsbasis
                Kill(WorkDir + "VELLETEC.data")
                SaveSetting("Operation Center Platform", "settings", "OC64_Data_Month", Now.Month)
            End If

            If My.Computer.FileSystem.FileExists(WorkDir + "VELLETEC.data") = False Then

                ' The data file is fetched with a 30000 ms timeout and no progress UI, and it
                ' overwrites any leftover copy.
                My.Computer.Network.DownloadFile("http://downloads.example/data/OC64_data_file", WorkDir + "OC64_data_file", "", "", False, 30000, True)

                Dim input As String

                ' File number 1 is used. The first line must equal the header exactly; otherwise
                ' nothing is read and no map is downloaded.
                FileOpen(1, WorkDir + "OC64_data_file", OpenMode.Input)
                input = LineInput(1)

                If input = "#Operation Center x64 Platform - Data File" Then

                    input = LineInput(1)

                    input = LineInput(1)
                    If input = "RSS_BLOCKED" Then SaveSetting("Operation Center Platform", "settings", "RSS_BLOCKED", 1) Else DeleteSetting("Operation Center Platform", "settings", "RSS_BLOCKED")

                    input = LineInput(1)
                    input = LineInput(1)
                    input = LineInput(1)
                    input = LineInput(1)
                    input = LineInput(1)
                    input = LineInput(1)
                    input = LineInput(1)

                    SaveSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapCopyright", input)

                    input = LineInput(1)
                    SaveSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapLicense", input)

                    input = LineInput(1)
                    SaveSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapLicenseURL", input)

                    ' The map is downloaded only after a valid header and only while VELLETEC.data
                    ' is missing, so at most once a month.
                    My.Computer.Network.DownloadFile("http://downloads.example/data/VELLETEC_Worldmap", WorkDir + "VELLETEC.data", "", "", False, 30000, True)

                End If

                ' The file is closed on both paths, which frees file number 1, and then the
                ' temporary file is deleted.
                FileClose(1)

                Kill(WorkDir + "OC64_data_file")

            End If

            ' System.Drawing hands its paths to the native image library, which under Mono takes no
            ' "\" (MONO_IOMAP does not reach it): the image paths use the system's separator.
            Panel4.BackgroundImage = Image.FromFile(Replace(WorkDir + "VELLETEC.data", "\", IO.Path.DirectorySeparatorChar))

            ' These texts come from settings, so they persist through months when no data file is
            ' read.
            Label2.Text = GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapCopyright", "")
            LinkLabel15.Text = GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapLicense", "")

            ' New_Package starts at 0, so the package file is deleted and fetched again exactly
            ' once; after that the existing copy is kept.
            If GetSetting("Operation Center Platform", "settings", "New_Package", 0) = 0 Then
                SaveSetting("Operation Center Platform", "settings", "New_Package", 1)
                Kill(WorkDir + "OC2017_Package.data")
            End If

            If My.Computer.FileSystem.FileExists(WorkDir + "OC2017_Package.data") = False Then
                My.Computer.Network.DownloadFile("http://downloads.example/data/OC2017_Package", WorkDir + "OC2017_Package.data", "", "", False, 30000, True)
            End If

            ' The package image is scaled to the size of Size_Measure and saved as a bitmap under
            ' a second name, leaving the downloaded file as it is.
            Dim packageBitmap As New Bitmap(Image.FromFile(Replace(WorkDir + "OC2017_Package.data", "\", IO.Path.DirectorySeparatorChar)), Size_Measure.Width, Size_Measure.Height)
            packageBitmap.Save(Replace(WorkDir + "OC2017_Package0.data", "\", IO.Path.DirectorySeparatorChar), System.Drawing.Imaging.ImageFormat.Bmp)

        End If

        ' This value is read now but applied to Timer2 further down: 5 seconds by default, which
        ' becomes 5000 ms.
        Dim nextSeconds As Integer = GetSetting("Operation Center Platform", "settings", "RSS_next", 5)

        ' Absent colour settings give 248, 248, 248.
        gcR = GetSetting("Operation Center Platform", "settings", "gui_colorR", 248)
        gcG = GetSetting("Operation Center Platform", "settings", "gui_colorG", 248)
        gcB = GetSetting("Operation Center Platform", "settings", "gui_colorB", 248)

        Me.BackColor = Color.FromArgb(gcR, gcG, gcB)

        ' DarkDesign set here makes Timer7 draw the small clock in white.
        If GetSetting("Operation Center Platform", "settings", "reg8", "Dunkelgrau") = "Dunkelgrau" Or GetSetting("Operation Center Platform", "settings", "reg8", "Dunkelgrau") = "Blau" Then
            DarkDesign = 1

            ' Under Option Strict Off the Double results are rounded to Integer: 248 / 1.2 =
            ' 206.67 becomes 207, a darker shade than the form.
            Panel1.BackColor = Color.FromArgb(gcR / 1.2, gcG / 1.2, gcB / 1.2)
            Panel7.BackColor = Me.BackColor

            Label5.BackColor = Color.FromArgb(gcR / 1.2, gcG / 1.2, gcB / 1.2)
            Label6.BackColor = Color.FromArgb(gcR / 1.2, gcG / 1.2, gcB / 1.2)

            Label3.ForeColor = Color.White
            Label4.ForeColor = Color.White
            Label5.ForeColor = Color.White
            Label6.ForeColor = Color.White

            LinkLabel1.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel2.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel3.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel4.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel5.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel6.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel7.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel8.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel9.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel10.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel11.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel12.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel13.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel14.LinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel15.LinkColor = Color.FromArgb(128, 128, 136)

            LinkLabel1.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel2.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel3.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel4.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel5.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel6.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel7.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel8.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel9.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel10.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel11.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel12.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel13.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel14.ActiveLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel15.ActiveLinkColor = Color.FromArgb(128, 128, 136)

            LinkLabel1.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel2.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel3.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel4.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel5.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel6.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel7.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel8.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel9.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel10.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel11.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel12.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel13.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel14.VisitedLinkColor = Color.FromArgb(224, 224, 255)
            LinkLabel15.VisitedLinkColor = Color.FromArgb(128, 128, 136)

            CheckBox1.ForeColor = Color.White

            Panel1.BackgroundImage = Verlauf.Image
        Else

            ' The light design darkens less: 248 / 1.05 = 236.19 gives 236.
            Panel1.BackColor = Color.FromArgb(gcR / 1.05, gcG / 1.05, gcB / 1.05)
            Panel7.BackColor = Me.BackColor

            Label5.BackColor = Color.FromArgb(gcR / 1.05, gcG / 1.05, gcB / 1.05)
            Label6.BackColor = Color.FromArgb(gcR / 1.05, gcG / 1.05, gcB / 1.05)

        End If

        ' These calls run before onStartup is cleared, so the handlers skip the minimized
        ' countdown that the window state set above would trigger. Timer6 fills its labels even
        ' while they are hidden, but Timer7 and Timer8 still return if their control is hidden.
        Timer6_Tick(Me, e)
        Timer7_Tick(Me, e)
        Timer8_Tick(Me, e)

        ' onStartup is cleared before the timers start, so from now on their ticks obey the
        ' visibility and minimized checks.
        onStartup = 0

        Timer6.Enabled = True : Timer7.Enabled = True : Timer8.Enabled = True


        ' Panel1's colour is replaced by design: Dunkelgrau keeps the /1.2 shade, Hellblau gets a
        ' fixed dark colour, and any other value gets a fifth of the GUI colour (248 / 5 = 49.6
        ' gives 50).
        If GetSetting("Operation Center Platform", "settings", "reg8", "Dunkelgrau") = "Dunkelgrau" Then


        ElseIf GetSetting("Operation Center Platform", "settings", "reg8", "Dunkelgrau") = "Blau" Then
            Panel1.BackColor = Color.FromArgb(Label5.BackColor.R / 1.05, Label5.BackColor.G / 1.05, Label5.BackColor.B / 1.05)
            ' For Blau, 248 / 1.8 = 137.8 gives 138.
            Panel1.BackColor = Color.FromArgb(gcR / 1.8, gcG / 1.8, gcB / 1.8)
        ElseIf GetSetting("Operation Center Platform", "settings", "reg8", "Dunkelgrau") = "Hellblau" Then
            Panel1.BackColor = Color.FromArgb(34, 39, 43)
        Else
            Panel1.BackColor = Color.FromArgb(gcR / 5, gcG / 5, gcB / 5)
        End If

        ' Both picture boxes get a shade 1.4 times lighter than Panel1, capped at 255 per channel:
        ' 50 becomes 70, and 207 would give 289.8, so it becomes 255.
        PictureBox2.BackColor = Color.FromArgb(Math.Min(255, Panel1.BackColor.R * 1.4), Math.Min(255, Panel1.BackColor.G * 1.4), Math.Min(255, Panel1.BackColor.B * 1.4))
        PictureBox3.BackColor = Color.FromArgb(Math.Min(255, Panel1.BackColor.R * 1.4), Math.Min(255, Panel1.BackColor.G * 1.4), Math.Min(255, Panel1.BackColor.B * 1.4))


        ' FontArt records the choice, and the fonts are copied from the mirror and mirror2
        ' controls.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            FontArt = 1
            Label1.Font = mirror2.Font
            CheckBox1.Font = mirror.Font
            LinkLabel1.Font = mirror.Font
            LinkLabel2.Font = mirror.Font
            LinkLabel3.Font = mirror.Font
            LinkLabel4.Font = mirror.Font
            LinkLabel5.Font = mirror.Font
            LinkLabel6.Font = mirror.Font
            LinkLabel7.Font = mirror.Font
            LinkLabel8.Font = mirror.Font
            LinkLabel9.Font = mirror.Font
            LinkLabel10.Font = mirror.Font
            LinkLabel11.Font = mirror.Font
            LinkLabel12.Font = mirror.Font
            LinkLabel13.Font = mirror.Font
            LinkLabel14.Font = mirror.Font

            CheckBox1.Top = CheckBox1.Top - CheckBox1.Height
            ' LinkLabel1 is placed from LinkLabel13's Top before the next line moves it, so both
            ' end on the same row, a tenth of the checkbox height lower: with a 20 px checkbox, 2
            ' px lower.
            LinkLabel1.Top = LinkLabel13.Top + CheckBox1.Height / 10
            LinkLabel13.Top = LinkLabel13.Top + CheckBox1.Height / 10

        End If

        ' The nine links are disabled only when the boot value still equals its default and the
        ' day setting exceeds 22. An absent day setting reads as 22 and does not count.
        If GetSetting("Operation Center Platform", "boot", "$$$", "84238959864329051743581987328592315") = "84238959864329051743581987328592315" And _
            GetSetting("Operation Center Platform", "settings", "day", 22) > 22 Then

            LinkLabel2.Enabled = False
            LinkLabel3.Enabled = False
            LinkLabel4.Enabled = False
            LinkLabel5.Enabled = False
            LinkLabel7.Enabled = False
            LinkLabel8.Enabled = False
            LinkLabel9.Enabled = False
            LinkLabel12.Enabled = False
            LinkLabel14.Enabled = False

        End If

        Label2.Text = GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapCopyright", "")
        LinkLabel15.Text = GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapLicense", "")

        ' Empty values, as on a machine that never read a data file, hide the labels instead of
        ' showing blank text.
        If GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapCopyright", "") = "" Then Label2.Visible = False
        If GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapLicense", "") = "" Then LinkLabel15.Visible = False

        ' PictureBox3's Top becomes one less than Panel1's height, for example 59 for a 60 px
        ' panel.
        PictureBox3.Top = Panel1.Height - 1

        ' Timer2 gets its interval here but is not started in this method.
        Timer2.Interval = nextSeconds * 1000
        Timer1.Enabled = True : Timer4.Enabled = True


        Timer5.Enabled = True

        Dim toolTip1 As New ToolTip()

        toolTip1.SetToolTip(Me.WeltzeitANC, "Anchorage")
        toolTip1.SetToolTip(Me.WeltzeitKAP, "Kapstadt")
        toolTip1.SetToolTip(Me.WeltzeitLAN, "Los Angeles")
        toolTip1.SetToolTip(Me.WeltzeitLND, "London")
        toolTip1.SetToolTip(Me.WeltzeitMOS, "Moskau")
        toolTip1.SetToolTip(Me.WeltzeitNYC, "New York")
        toolTip1.SetToolTip(Me.WeltzeitPEK, "Peking")
        toolTip1.SetToolTip(Me.WeltzeitRIO, "Rio")
        toolTip1.SetToolTip(Me.WeltzeitSYD, "Sydney")
        toolTip1.SetToolTip(Me.Label3, "Systemlaufwerk C:")
        toolTip1.SetToolTip(Me.Label4, "Physikalischer Arbeitsspeicher")
        toolTip1.SetToolTip(Me.Uhr, "Aktuelle Zeit")


        ' With internet use blocked, the world clocks are switched off, since no map can be
        ' fetched.
        If GetSetting("Operation Center Platform", "settings", "inet_blocked", 0) = 1 Then DeleteSetting("Operation Center Platform", "settings", "Weltzeit")

        ' World clocks appear only when they are switched on and the map file exists. The labels
        ' already got their text from the first Timer6 call above, which fills even hidden labels.
        If GetSetting("Operation Center Platform", "settings", "Weltzeit", 0) = 1 And My.Computer.FileSystem.FileExists(WorkDir + "VELLETEC.data") = True Then

            WeltzeitANC.Visible = True : WeltzeitKAP.Visible = True : WeltzeitLAN.Visible = True : WeltzeitLND.Visible = True : WeltzeitMOS.Visible = True : WeltzeitNYC.Visible = True : WeltzeitPEK.Visible = True : WeltzeitRIO.Visible = True : WeltzeitSYD.Visible = True

            Timer6_Tick(Me, e)

        End If

        ' If LinkLabel13 overlaps LinkLabel1, it moves left so that a gap of a tenth of its width
        ' remains: with LinkLabel1 at 300 and a 100 px label, Left becomes 190, ending at 290.
        If LinkLabel13.Left + LinkLabel13.Width > LinkLabel1.Left Then LinkLabel13.Left = LinkLabel1.Left - LinkLabel13.Width * 1.1

        If GetSetting("Operation Center Platform", "boot", "$$$", "84238959864329051743581987328592315") = "84238959864329051743081987328492315" Then LinkLabel7.Enabled = False : LinkLabel14.Enabled = False

        Timer8_Tick(Me, e)

        ' On the first run, the flag is cleared and loading ends here, so neither the cleanup tool
        ' nor Timer9, Timer12 or Timer11 starts until the next launch.
        If GetSetting("Operation Center Platform", "settings", "VELLETEC1st_run", 1) = 1 Then

            SaveSetting("Operation Center Platform", "settings", "VELLETEC1st_run", 0)

            Exit Sub

        End If

        ' Can_Clean and Check_Clean are deleted before the tool starts, so Timer9 sees Check_Clean
        ' only after this run's tool has written it. Until then Timer9 counts polls and, after 18,
        ' turns to orderNotice.
        If GetSetting("Operation Center Platform", "settings", "Bereinigung", 1) = 1 Then
            DeleteSetting("Operation Center Platform", "OC_Acc", "Can_Clean")
            DeleteSetting("Operation Center Platform", "OC_Acc", "Check_Clean")
            ' The tool is taken from the application's own folder, not HomeDir, and is started
            ' quoted and hidden.
            Shell(Chr(34) + My.Application.Info.DirectoryPath & "\oc14ext.exe" + Chr(34) + " /sysclean0", vbHide)
            Timer9.Enabled = True
        Else
            Timer12.Enabled = True
        End If

        ' Timer11 starts in both branches.
        Timer11.Enabled = True

    End Sub

#Enable Warning BC42105 ' Funktionsende ohne Wertrückgabe

End Class
