' Keeps the bottom area of the main window current and shows the daily notices. Three timers
' refresh nine world-clock labels, draw an analog clock bitmap and show system-drive and memory
' figures; each of them runs only every few ticks while the window is minimized. When windowMax is
' 1 the clocks are mirrored into Form6. onStartup forces one immediate refresh, and
' DrawMaxClockOnce skips one small-clock redraw. loadSettings shows, hides or centers the clock
' and system panels from stored settings. Timer9 polls stored clean-up values, fades in Form4, and
' then hands over to orderNotice, which fades in Form7 at most once per date.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prefix for the program's own paths. It is joined directly to "Platform\..." strings, so it
    ''' must end with a path separator.
    ''' </summary>
    Dim HomeDir As Object

    ''' <summary>
    ''' Left positions of the clock and the system panel when both are shown side by side.
    ''' loadSettings restores them before it decides whether to center a single panel.
    ''' </summary>
    Dim copyUhrPos As Object
    Dim copyFreePos As Object

    ''' <summary>
    ''' Refreshes the world clocks. A hidden WeltzeitNYC label is taken to mean that the world-clock
    ''' panel is off. onStartup = 1 bypasses both the visibility check and the minimized throttle.
    ''' </summary>
    Sub Timer6_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer6.Tick
        ' A statement that fails is skipped, for example a time zone that cannot be found, and the
        ' affected label keeps its previous text.
        On Error Resume Next
        If onStartup = 1 Then GoTo doit
        If WeltzeitNYC.Visible = False Then Exit Sub

        ' While minimized, only one tick in five does any work. From 0 the counter is set to 4 and
        ' the tick exits. Each later tick lowers it by one and exits, until the step from 1 to 0
        ' falls through to the update. The counter keeps its value when the window is restored.
        If Me.WindowState = FormWindowState.Minimized Then 'min

            'until every 5 mins
            If minSlower = 1 Then
                minSlower = 0
            ElseIf minSlower = 2 Then
                minSlower = 1
                Exit Sub
            ElseIf minSlower = 3 Then
                minSlower = 2
                Exit Sub
            ElseIf minSlower = 4 Then
                minSlower = 3
                Exit Sub
            Else
                minSlower = 4
                Exit Sub
            End If
        Else

        End If

doit:

        ' A single UTC instant is used for all nine zones, so the labels cannot differ by a tick.
        ' Its Kind is Utc, which ConvertTimeFromUtc requires.
        Dim utcTime As DateTime = Now.ToUniversalTime()

        Dim tziRIO As TimeZoneInfo
        Dim tziNYC As TimeZoneInfo
        Dim tziLAN As TimeZoneInfo
        Dim tziANC As TimeZoneInfo
        Dim tziLND As TimeZoneInfo
        Dim tziKAP As TimeZoneInfo
        Dim tziMOS As TimeZoneInfo
        Dim tziSYD As TimeZoneInfo
        Dim tziPEK As TimeZoneInfo

        ' Windows time zone IDs, not city names; TZConvert finds them under Mono too.
        ' ConvertTimeFromUtc applies each zone's own daylight saving rules, so the offsets need no
        ' manual seasonal changes.
        tziRIO = TimeZoneConverter.TZConvert.GetTimeZoneInfo("E. South America Standard Time")
        tziNYC = TimeZoneConverter.TZConvert.GetTimeZoneInfo("Eastern Standard Time")
        tziLAN = TimeZoneConverter.TZConvert.GetTimeZoneInfo("Pacific Standard Time")
        tziANC = TimeZoneConverter.TZConvert.GetTimeZoneInfo("Alaskan Standard Time")
        tziLND = TimeZoneConverter.TZConvert.GetTimeZoneInfo("GMT Standard Time")
        tziMOS = TimeZoneConverter.TZConvert.GetTimeZoneInfo("Russian Standard Time")
        tziKAP = TimeZoneConverter.TZConvert.GetTimeZoneInfo("South Africa Standard Time")
        tziSYD = TimeZoneConverter.TZConvert.GetTimeZoneInfo("AUS Eastern Standard Time")
        tziPEK = TimeZoneConverter.TZConvert.GetTimeZoneInfo("China Standard Time")

        ' ToShortTimeString follows the current culture, for example "14:05" or "2:05 PM".
        WeltzeitANC.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziANC).ToShortTimeString
        WeltzeitKAP.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziKAP).ToShortTimeString
        WeltzeitLAN.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziLAN).ToShortTimeString
        WeltzeitLND.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziLND).ToShortTimeString
        WeltzeitMOS.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziMOS).ToShortTimeString
        WeltzeitNYC.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziNYC).ToShortTimeString
        WeltzeitPEK.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziPEK).ToShortTimeString
        WeltzeitRIO.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziRIO).ToShortTimeString
        WeltzeitSYD.Text = TimeZoneInfo.ConvertTimeFromUtc(utcTime, tziSYD).ToShortTimeString

        ' Form6 copies the labels that were just set instead of converting again, so both views
        ' show identical text.
        If windowMax = 1 Then

            Form6.WeltzeitANC.Text = WeltzeitANC.Text
            Form6.WeltzeitKAP.Text = WeltzeitKAP.Text
            Form6.WeltzeitLAN.Text = WeltzeitLAN.Text
            Form6.WeltzeitLND.Text = WeltzeitLND.Text
            Form6.WeltzeitMOS.Text = WeltzeitMOS.Text
            Form6.WeltzeitNYC.Text = WeltzeitNYC.Text
            Form6.WeltzeitPEK.Text = WeltzeitPEK.Text
            Form6.WeltzeitRIO.Text = WeltzeitRIO.Text
            Form6.WeltzeitSYD.Text = WeltzeitSYD.Text

        End If

    End Sub

    ''' <summary>
    ''' Draws the analog clock. The visibility check comes before the onStartup jump, so a hidden
    ''' clock is not drawn even at startup. The minimized throttle below runs one tick in five, the
    ''' same way as in Timer6.
    ''' </summary>
    Sub Timer7_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer7.Tick
        On Error Resume Next

        If Uhr.Visible = False Then Exit Sub
        If onStartup = 1 Then GoTo doit

        If WindowState = FormWindowState.Minimized Then 'min

            'until every 5 mins
            If minSlower3 = 1 Then
                minSlower3 = 0
            ElseIf minSlower3 = 2 Then
                minSlower3 = 1
                Exit Sub
            ElseIf minSlower3 = 3 Then
                minSlower3 = 2
                Exit Sub
            ElseIf minSlower3 = 4 Then
                minSlower3 = 3
                Exit Sub
            Else
                minSlower3 = 4
                Exit Sub
            End If
        Else

        End If

doit:

        ' Each picture box gets its own bitmap, because the image a picture box replaces is
        ' disposed below.
        Dim b As Bitmap = New Bitmap(440, 440)
        Dim b2 As Bitmap = New Bitmap(440, 440)

        Dim ClockColor As Color = Color.Black
        Dim ClockColor2 As Color = Color.White
        ' Only the small clock follows the dark design. The enlarged clock in Form6 is always
        ' drawn in white.
        If DarkDesign = 1 Then ClockColor = Color.White

        Dim PI As Double = 3.14159 'ZifferPI, ganz einfach!
        Dim MPx As Integer = 220 'Mittelpunkt der Uhr
        Dim MPy As Integer = 220
        Dim Radius As Integer = 95 'Radius der Uhr bitte nicht größer als die halbe Seitenlänge des Quadrats plus 20!!
        Dim Massstab As Integer = 2 'Grösse der Uhr

        ' The angle comes from sin for x and cos for y, so 0 points to 12 o'clock and the angle
        ' grows clockwise. 0.016 is roughly 1/60. At 3:30 the hour angle is (3 + 0.48) × 30° ≈
        ' 104°, just past 3. Hour() returns 0–23 and the period is 12 hours, so 15:30 gives the
        ' same angle. The hand length is 95 × 1.2 = 114 px.
        Dim xh As Double = Radius * (0.6 * Massstab) * Math.Sin((Hour(Now) + Minute(Now) * 0.016) * PI / 6)
        Dim yh As Double = Radius * (0.6 * Massstab) * Math.Cos((Hour(Now) + Minute(Now) * 0.016) * PI / 6)
        ' 6° per minute, with seconds added in. The minute hand is 95 × 1.7 ≈ 161 px and the
        ' second hand 95 × 1.9 ≈ 180 px. Both stay inside the dial of radius 200.
        Dim xm As Double = Radius * (0.85 * Massstab) * Math.Sin((Minute(Now) + Second(Now) * 0.016) * PI / 30)
        Dim ym As Double = Radius * (0.85 * Massstab) * Math.Cos((Minute(Now) + Second(Now) * 0.016) * PI / 30)
        Dim xs As Double = Radius * (0.95 * Massstab) * Math.Sin(Second(Now) * PI / 30)
        Dim ys As Double = Radius * (0.95 * Massstab) * Math.Cos(Second(Now) * PI / 30)

        If DrawMaxClockOnce = 0 Then
            Using g As Graphics = Graphics.FromImage(b), p8 As New Pen(ClockColor, 8.0F), p6 As New Pen(ClockColor, 6.0F), p4 As New Pen(ClockColor, 4.0F)
                g.Clear(Color.Transparent)
                ' A 400 px circle at offset 20 is centered on (220, 220). This leaves a 20 px
                ' margin in the 440 px bitmap for the 8 px pen.
                g.DrawEllipse(p8, New Rectangle(20, 20, 400, 400))
                ' Screen y grows downward, so the vertical component is subtracted from the
                ' center.
                g.DrawLine(p8, MPx, MPy, CInt(MPx + xh), CInt(MPy - yh))
                g.DrawLine(p6, MPx, MPy, CInt(MPx + xm), CInt(MPy - ym))
                g.DrawLine(p4, MPx, MPy, CInt(MPx + xs), CInt(MPy - ys))
            End Using

        End If

        If windowMax = 1 Then

            Using g As Graphics = Graphics.FromImage(b2), p8 As New Pen(ClockColor2, 8.0F), p6 As New Pen(ClockColor2, 6.0F), p4 As New Pen(ClockColor2, 4.0F)
                g.Clear(Color.Transparent)
                g.DrawEllipse(p8, New Rectangle(20, 20, 400, 400))
                g.DrawLine(p8, MPx, MPy, CInt(MPx + xh), CInt(MPy - yh))
                g.DrawLine(p6, MPx, MPy, CInt(MPx + xm), CInt(MPy - ym))
                g.DrawLine(p4, MPx, MPy, CInt(MPx + xs), CInt(MPy - ys))
            End Using

        End If

        ' When DrawMaxClockOnce is nonzero, the small clock keeps its old image for one tick, and
        ' the flag is cleared so the next tick draws again. A replaced image is disposed, unless
        ' the small clock still shows it (the enlarged view starts with the small clock's image).
        Dim oldImage As Image
        If DrawMaxClockOnce = 0 Then
            oldImage = Uhr.Image
            Uhr.Image = b
            If Not oldImage Is Nothing Then oldImage.Dispose()
        Else
            DrawMaxClockOnce = 0
            b.Dispose()
        End If

        If windowMax = 1 Then
            oldImage = Form6.Uhr.Image
            Form6.Uhr.Image = b2
            If Not oldImage Is Nothing And Not oldImage Is Uhr.Image Then oldImage.Dispose()
        Else
            ' b2 is only drawn when Form6 shows the enlarged clock; otherwise it is disposed
            ' unused.
            b2.Dispose()
        End If

    End Sub 'Uhr

    ''' <summary>
    ''' Shows free and total space on the system drive and physical memory. The visibility check
    ''' comes first, so a hidden panel is not updated even at startup.
    ''' </summary>
    Sub Timer8_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer8.Tick
        On Error Resume Next
        If Panel6.Visible = False Then Exit Sub
        If onStartup = 1 Then GoTo doit

        ' This throttle has one step fewer than the clock timers. From 0 the counter goes to 3,
        ' then 2 and 1, each time exiting, and the step from 1 to 0 updates. That is one tick in
        ' four.
        If WindowState = FormWindowState.Minimized Then 'min

            'until every 5 mins
            If minSlower2 = 1 Then
                minSlower2 = 0
            ElseIf minSlower2 = 2 Then
                minSlower2 = 1
                Exit Sub
            ElseIf minSlower2 = 3 Then
                minSlower2 = 2
                Exit Sub
            Else
                minSlower2 = 3
                Exit Sub
            End If
        Else

            'nothing
        End If

doit:

        Dim freeW32 As Long = 0
        Dim totW32 As Long = 0

        ' Only the system drive counts: "c:" (case-insensitive), or "/" under Mono. If none exists,
        ' both values stay 0 and the label shows 0.0 GB.
        For i As Integer = 0 To My.Computer.FileSystem.Drives.Count - 1
            ' The loop does not stop at a match, so if several drives match, the last one wins.
            If LCase(Strings.Left(My.Computer.FileSystem.Drives.Item(i).Name, 2)) = "c:" Or My.Computer.FileSystem.Drives.Item(i).Name = "/" Then
                freeW32 = My.Computer.FileSystem.Drives.Item(i).TotalFreeSpace
                totW32 = My.Computer.FileSystem.Drives.Item(i).TotalSize
            End If
        Next

        ' 1073741824 is 2^30, so "GB" here means binary gigabytes. For example, 53687091200 bytes
        ' shows as "50.0". The decimal separator follows the current culture.
        Label3.Text = "HDD: " & Format(freeW32 / 1073741824, "0.0") & " GB frei (" & Format(totW32 / 1073741824, "0.0") & " GB)"
        Label4.Text = "RAM: " & Format(My.Computer.Info.AvailablePhysicalMemory / 1073741824, "0.0") & " GB frei (" & Format(My.Computer.Info.TotalPhysicalMemory / 1073741824, "0.0") & " GB)"

    End Sub 'Sysparameter

    Sub loadSettings()
        On Error Resume Next
        ' Missing settings default to 1, so both features count as on. Panel5 is shown when either
        ' feature is on. The window grows upward by Panel5's height (Height up, Top down by the
        ' same amount), so its bottom edge stays in place. The Visible check stops repeated calls
        ' from growing the window twice.
        If GetSetting("Operation Center Platform", "settings", "Analoguhr", 1) = 1 Or GetSetting("Operation Center Platform", "settings", "Systemparameter", 1) = 1 Then

            ' The side-by-side positions are restored first. If both features are on, the method
            ' exits below and keeps this layout with left-aligned labels.
            Uhr.Left = copyUhrPos
            Panel6.Left = copyFreePos

            Label3.TextAlign = ContentAlignment.MiddleLeft
            Label4.TextAlign = ContentAlignment.MiddleLeft

            If Panel5.Visible = False Then
                Panel5.Visible = True
                Me.Height += Panel5.Height
                Me.Top -= Panel5.Height
            End If
        End If 'Analoguhr=1 or Systemparameter=1

        ' Shrinking is the exact inverse of the growth above, and it is guarded by Visible in the
        ' same way.
        If GetSetting("Operation Center Platform", "settings", "Analoguhr", 1) = 0 And GetSetting("Operation Center Platform", "settings", "Systemparameter", 1) = 0 Then

            If Panel5.Visible = True Then
                Me.Height -= Panel5.Height
                Me.Top += Panel5.Height
                Panel5.Visible = False
            End If
        End If 'Analoguhr=0 and Systemparameter=0


        If GetSetting("Operation Center Platform", "settings", "Analoguhr", 1) = 1 Then
            Uhr.Visible = True
        Else
            Uhr.Visible = False
        End If 'Analoguhr=1

        If GetSetting("Operation Center Platform", "settings", "Systemparameter", 1) = 1 Then 'Systemparameter ein
            Panel6.Visible = True
        Else
            Panel6.Visible = False
        End If 'Systemparameter=1

        If GetSetting("Operation Center Platform", "settings", "Analoguhr", 1) = 1 And GetSetting("Operation Center Platform", "settings", "Systemparameter", 1) = 1 Then Exit Sub

        If GetSetting("Operation Center Platform", "settings", "Analoguhr", 1) = 1 Then
            ' When only one feature is on, it is centered in Panel5. With Panel5 600 px wide and
            ' the clock 200 px wide, Left = 300 − 100 = 200.
            Uhr.Left = Panel5.Width / 2 - Uhr.Width / 2
        End If

        If GetSetting("Operation Center Platform", "settings", "Systemparameter", 1) = 1 Then 'Systemparameter ein
            Panel6.Left = Panel5.Width / 2 - Panel6.Width / 2
            Label3.TextAlign = ContentAlignment.MiddleCenter
            Label4.TextAlign = ContentAlignment.MiddleCenter
        End If

    End Sub 'Reg VL reload

    ''' <summary>
    ''' A left click opens Form3 as a modal dialog. Clicks while minimized are ignored.
    ''' </summary>
    Private Sub Label5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label5.MouseDown
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub


        If Me.WindowState = FormWindowState.Minimized Then
            Exit Sub
        End If

        'open me
        Form3.showDocs()

        ' Form3 starts fully transparent. Turning Timer3 off and on restarts its interval from
        ' zero before the dialog appears.
        Form3.Opacity = 0
        Form3.Timer3.Enabled = False
        Form3.Timer3.Enabled = True

        Form3.ShowDialog()
        ' Form3 ends the dialog by hiding itself. Mono then leaves this window disabled (it enables
        ' it only when a dialog is closed) and destroys Form3's window, which the watcher hands its
        ' events to: both are restored.
        Me.Enabled = True
        Form3.initForm()

    End Sub

    Private Sub Label6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label6.MouseDown
        On Error Resume Next
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        If Me.WindowState = FormWindowState.Minimized Then Exit Sub

        ' The stored timestamp is DateString followed by the hours and minutes of TimeString. A
        ' match therefore blocks a new search only within the same calendar minute; an older value
        ' allows a new start.
        If GetSetting("Operation Center Platform", "timestamp", "search", "") = DateString & Strings.Left(TimeString, 5) Then
            MsgBox("Es läuft bereits eine Instanz der Dateisuche." & vbNewLine & vbNewLine & "Bitte schließen Sie das Dateisuche-Fenster und versuchen Sie es erneut.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If

        Me.WindowState = FormWindowState.Minimized

        Me.Cursor = Cursors.WaitCursor

        ' DeleteSetting raises an error when the value does not exist, and On Error Resume Next
        ' skips that error.
        DeleteSetting("Operation Center Platform", "timestamp", "quitall_soft")

        ' Shell starts the helper and returns immediately without waiting for it, so the wait
        ' cursor is shown only briefly.
        Shell(HomeDir + "Platform\App\ocext.exe /search0", AppWinStyle.NormalFocus)

        Me.Cursor = Cursors.Arrow

    End Sub 'search

    ''' <summary>
    ''' Runs as a one-shot timer. It turns itself off first and is turned back on only in the
    ''' waiting branch, so it polls until Check_Clean becomes 1 or it has been re-armed 18 times.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        On Error Resume Next
        Timer9.Enabled = False

        If GetSetting("Operation Center Platform", "OC_Acc", "Can_Clean_Msg", "") = DateString Then
            '... schon angezeigt
            orderNotice()
            Exit Sub
        End If

        If GetSetting("Operation Center Platform", "OC_Acc", "Check_Clean", 0) = 1 Then 'warten bis OC_Acc oder ocext.exe fertig
            ' Can_Clean is a byte count. 52428800 is 50 × 1048576.
            Dim canClean As Long = GetSetting("Operation Center Platform", "OC_Acc", "Can_Clean", 0)

            If canClean < 52428800 Then 'weniger als 50 MB
                ' Timer13 is enabled only when boot/$$$ reads as this literal default, that is,
                ' when the value is absent or stored with this exact text. Below 50 MB no notice
                ' is shown, polling ends, and orderNotice is not called on this path.
                If GetSetting("Operation Center Platform", "boot", "$$$", "84238959864329051743581987328592315") = "84238959864329051743581987328592315" Then
                    Timer13.Enabled = True
                End If
                Exit Sub 'nicht genug
            End If

            ' The date is saved before the form is shown, so even a later failure counts as shown
            ' for today.
            SaveSetting("Operation Center Platform", "OC_Acc", "Can_Clean_Msg", DateString)

            Dim ToolTip As New ToolTip
            ToolTip.SetToolTip(Form4.PictureBox7, "Schließen")

            If GetSetting("Operation Center Platform", "boot", "$$$", "84238959864329051743581987328592315") = "84238959864329051743581987328592315" Then
                Timer13.Enabled = True
            End If
            ' Dividing by 1048576 converts bytes to MB. For example, 104857600 becomes "100.0 MB".
            Form4.Label13.Text = "Sie können " & Format(canClean / 1048576, "0.0") & " MB Speicherplatz auf dem Systemlaufwerk freigeben."

            Form4.Timer2.Enabled = True
            Form4.Opacity = 0
            Form4.Show()

            'Systemp 1 = sound on
            If GetSetting("Operation Center Platform", "settings", "reg4", 1) = 1 Then
                ' Load reads the file synchronously, and Play then returns while the sound
                ' continues.
                Dim snd As New System.Media.SoundPlayer(HomeDir.ToString & "Platform\Ressourcen\Sound_Notice")
                snd.Load()
                snd.Play()
            End If

            'fadein :
            Dim opct As Double = 0
' The fade-in enables Form4's Timer1 and keeps handling messages with DoEvents until something
' turns Timer1 off. It then raises the opacity by 0.05, up to about 0.9, and finally sets exactly
' 0.9. The loop relies on Timer1 disabling itself, and this method does not return until the
' fade-in has finished.
nochmal:
            Form4.Timer1.Enabled = True
            Form4.Opacity = opct
repeat:
            My.Application.DoEvents()
            If Form4.Timer1.Enabled = True Then GoTo repeat
            opct = opct + 0.05
            If opct <= 0.9 Then GoTo nochmal
            Form4.Opacity = 0.9

        Else
            ' After 18 polls without Check_Clean the clean-up notice is dropped and orderNotice
            ' follows. Timer9 is not re-armed on that path.
            CleanRepeats = CleanRepeats + 1

            If CleanRepeats >= 18 Then
                'nach ca. 3 mins sagen, sonst nie!
                orderNotice()
                Exit Sub

            End If
            Timer9.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Fades in Form7 at most once per DateString, and only when boot/$$$ still reads as its
    ''' literal default. Any failure is skipped.
    ''' </summary>
    Public Sub orderNotice()
        On Error Resume Next

        If GetSetting("Operation Center Platform", "boot", "$$$", "84238959864329051743581987328592315") = "84238959864329051743581987328592315" Then
            'Show
        Else
            Exit Sub
        End If

        'Reg VL : Systemp: 5 (6 = WE, 0= un/lo)
        If GetSetting("Operation Center Platform", "settings", "day", 22) <= 4 Then Exit Sub
        If GetSetting("Operation Center Platform", "Settings", "day", 22) = 6 Then Exit Sub
        If GetSetting("Operation Center Platform", "Settings", "day", 22) = 8 Then Exit Sub
        If GetSetting("Operation Center Platform", "Settings", "day", 22) = 10 Then Exit Sub
        If GetSetting("Operation Center Platform", "Settings", "day", 22) = 12 Then Exit Sub
        If GetSetting("Operation Center Platform", "Settings", "day", 22) = 14 Then Exit Sub
        If GetSetting("Operation Center Platform", "Settings", "day", 22) = 16 Then Exit Sub
        If GetSetting("Operation Center Platform", "Settings", "day", 22) = 18 Then Exit Sub

        If GetSetting("Operation Center Platform", "OC_Acc", "Order_Msg", "") = DateString Then '... schon angezeigt
            Exit Sub
        End If


        ' Saved before the form appears, like Can_Clean_Msg, so a second call on the same date
        ' exits early.
        SaveSetting("Operation Center Platform", "OC_Acc", "Order_Msg", DateString)

        Form7.Timer2.Enabled = True
        Form7.Opacity = 0
        Form7.Show()

        'Systemp 1 = sound on
        If GetSetting("Operation Center Platform", "settings", "reg4", 1) = 1 Then
            Dim snd As New System.Media.SoundPlayer(HomeDir.ToString & "Platform\Ressourcen\Sound_Notice")
            snd.Load()
            snd.Play()
        End If

        'fadein :
        Dim opct As Double = 0
' The same Timer1-paced fade-in as for Form4, here applied to Form7.
nochmal:
        Form7.Timer1.Enabled = True
        Form7.Opacity = opct
repeat:
        My.Application.DoEvents()
        If Form7.Timer1.Enabled = True Then GoTo repeat
        opct = opct + 0.05
        If opct <= 0.9 Then GoTo nochmal
        Form7.Opacity = 0.9

    End Sub 'notice order newVL

    ''' <summary>
    ''' Minimizing also puts Timer6, Timer7 and Timer8 into their reduced update rates.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next

        Me.WindowState = FormWindowState.Minimized

    End Sub

End Class
