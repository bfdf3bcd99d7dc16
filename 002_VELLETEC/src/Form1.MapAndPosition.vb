' Handles mouse and timer events of the main form. A left-button press on Panel1, Panel4, Label2,
' Label7 or any of the nine world-clock labels goes to maximizeWindow, which sizes and positions
' Form6 over this form, copies texts, colors, fonts and the clock image into it, and shows it
' modally. Timer11 keeps the form inside the screen and stores its position in the registry, while
' Timer12 and Timer13 each fire once and call orderNotice. The link label starts a maintenance
' program and a double-click on the clock opens the date-and-time control panel. Every handler
' uses On Error Resume Next, so a failing statement is skipped and the next one runs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Directory prefix that maintainers must keep ending in a path separator, because
    ''' maximizeWindow appends the data file name to it directly.
    ''' </summary>
    Private WorkDir As Object

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        On Error Resume Next

        ' The empty Then branch with Else Exit Sub lets only the left button through; the same
        ' pattern guards every MouseDown handler below.
        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        ' The form is minimized before launching below, so this check also stops a second click
        ' from starting another copy until the form is restored.
        If WindowState = FormWindowState.Minimized Then
            Exit Sub
        End If

        ' The stored stamp is compared with DateString followed by the first five characters of
        ' TimeString, the hh:mm part, so only a stamp written within the current clock minute
        ' counts as a running instance.
        Dim startime As String = GetSetting("Operation Center Platform", "timestamp", "oc.exe", "")

        If startime = (DateString & Strings.Left(TimeString, 5)) Then

            MsgBox("Es läuft bereits eine Instanz von Operation Center." & vbNewLine & vbNewLine & "Bitte schließen Sie das Operation Center-Programmfenster und versuchen Sie es erneut.", MsgBoxStyle.Critical, Text)

            Exit Sub

        End If

        WindowState = FormWindowState.Minimized

        Cursor = Cursors.WaitCursor

        ' Shell returns without waiting for the program to exit, so the wait cursor is shown only
        ' while the process is being started; HomeDir must end in a path separator for this
        ' concatenation.
        Shell(HomeDir + "Platform\App\maintenance.exe", AppWinStyle.NormalFocus)

        Cursor = Cursors.Arrow

    End Sub


    Private Sub Timer10_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer10.Tick

        On Error Resume Next

        ' An error inside checkRun that it does not handle itself comes back to this handler and
        ' is skipped, so the timer keeps firing.
        checkRun()

    End Sub

    Public Sub setCleanRepeats()
        CleanRepeats = 0
    End Sub


    ''' <summary>
    ''' Left-button presses here and on Panel1, Label2, Label7 and the world-clock labels all open
    ''' the enlarged view.
    ''' </summary>
    Private Sub Panel4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    ''' <summary>
    ''' Builds Form6 from this form's current state and shows it modally; the call blocks until
    ''' Form6 closes, after which windowMax is reset and this form's opacity set back to 1.
    ''' </summary>
    Public Sub maximizeWindow()

        On Error Resume Next

        ' The enlarged view opens only when VELLETEC.data exists in WorkDir; without that file, clicks
        ' do nothing.
        If My.Computer.FileSystem.FileExists(WorkDir + "VELLETEC.data") = False Then Exit Sub

        ' Shared flag that stays 1 for as long as the modal dialog is open and returns to 0 when
        ' ShowDialog returns.
        windowMax = 1

        ' Form6 takes this form's height minus the part of Form8 not used by mapCalc, and a width
        ' of 1.931 times this form's height truncated by Fix. Example: Height 300, Form8.Height
        ' 400, mapCalc.Height 350 gives Form6.Height 250 and Form6.Width Fix(579.3) = 579.
        Form6.Height = Height - (Form8.Height - Form8.mapCalc.Height)
        Form6.Width = Fix(Height * 1.931)

        ' The expression simplifies to Top plus (Form8.Height - Form8.mapCalc.Height), so with Top
        ' 600 and the numbers above Form6.Top is 650; Left centers Form6 horizontally over this
        ' form.
        Form6.Top = Top + Height - (Height - (Form8.Height - Form8.mapCalc.Height))
        Form6.Left = Left + (Width / 2) - (Form6.Width / 2)

        ' Clamping into the working area runs left edge first, then right edge, so a Form6 wider
        ' than the working area ends up aligned to the right edge; vertically the top check runs
        ' last, so a too-tall Form6 is aligned to the top.
        If Form6.Left < My.Computer.Screen.WorkingArea.Left Then
            Form6.Left = My.Computer.Screen.WorkingArea.Left
        End If

        If Form6.Left + Form6.Width > My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width Then
            Form6.Left = My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width - Form6.Width
        End If

        If Form6.Top + Form6.Height > My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height Then
            Form6.Top = My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height - Form6.Height
        End If

        If Form6.Top < My.Computer.Screen.WorkingArea.Top Then
            Form6.Top = My.Computer.Screen.WorkingArea.Top
        End If

        Form6.Opacity = 0

        ' Colors and texts are copied once, at the moment of opening; later changes on this form
        ' are not pushed to Form6 by this method.
        Form6.BackColor = Panel1.BackColor
        Form6.Label1.Text = Label1.Text
        Form6.Label1.ForeColor = Label1.ForeColor

        Form6.Label2.Text = Label2.Text
        Form6.Label7.Text = Label7.Text
        Form6.LinkLabel15.Text = LinkLabel15.Text

        ' Registry values come back as strings and are compared with 1 by implicit conversion; a
        ' missing setting yields the default 0 and hides all nine clocks.
        If GetSetting("Operation Center Platform", "settings", "Weltzeit", 0) = 1 Then
            Form6.WeltzeitANC.Visible = True
            Form6.WeltzeitKAP.Visible = True
            Form6.WeltzeitLAN.Visible = True
            Form6.WeltzeitLND.Visible = True
            Form6.WeltzeitMOS.Visible = True
            Form6.WeltzeitNYC.Visible = True
            Form6.WeltzeitPEK.Visible = True
            Form6.WeltzeitRIO.Visible = True
            Form6.WeltzeitSYD.Visible = True
            ' Runs Timer6_Tick directly instead of waiting for its next tick.
            Timer6_Tick(Me, EventArgs.Empty)
        Else
            Form6.WeltzeitANC.Visible = False
            Form6.WeltzeitKAP.Visible = False
            Form6.WeltzeitLAN.Visible = False
            Form6.WeltzeitLND.Visible = False
            Form6.WeltzeitMOS.Visible = False
            Form6.WeltzeitNYC.Visible = False
            Form6.WeltzeitPEK.Visible = False
            Form6.WeltzeitRIO.Visible = False
            Form6.WeltzeitSYD.Visible = False
        End If

        ' Tooltips are attached only on the first opening; without this guard each opening would
        ' create another ToolTip for the same nine controls.
        If windowMaxInit = 0 Then

            Dim WeltzeitTip As ToolTip

            WeltzeitTip = New ToolTip()

            WeltzeitTip.SetToolTip(Form6.WeltzeitANC, "Anchorage")
            WeltzeitTip.SetToolTip(Form6.WeltzeitKAP, "Kapstadt")
            WeltzeitTip.SetToolTip(Form6.WeltzeitLAN, "Los Angeles")
            WeltzeitTip.SetToolTip(Form6.WeltzeitLND, "London")
            WeltzeitTip.SetToolTip(Form6.WeltzeitMOS, "Moskau")
            WeltzeitTip.SetToolTip(Form6.WeltzeitNYC, "New York")
            WeltzeitTip.SetToolTip(Form6.WeltzeitPEK, "Peking")
            WeltzeitTip.SetToolTip(Form6.WeltzeitRIO, "Rio")
            WeltzeitTip.SetToolTip(Form6.WeltzeitSYD, "Sydney")

            windowMaxInit = 1

        End If

        ' When this setting is not 1, fonts are not reset here, so Form6 keeps whatever fonts it
        ' already has.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            Form6.Label1.Font = mirror3.Font
            Form6.LabelANC.Font = mirror4.Font
            Form6.LabelKAP.Font = mirror4.Font
            Form6.LabelLAN.Font = mirror4.Font
            Form6.LabelLND.Font = mirror4.Font
            Form6.LabelMOS.Font = mirror4.Font
            Form6.LabelNYC.Font = mirror4.Font
            Form6.LabelPEK.Font = mirror4.Font
            Form6.LabelRIO.Font = mirror4.Font
            Form6.LabelSYD.Font = mirror4.Font

            Form6.WeltzeitANC.Font = mirror5.Font
            Form6.WeltzeitKAP.Font = mirror5.Font
            Form6.WeltzeitLAN.Font = mirror5.Font
            Form6.WeltzeitLND.Font = mirror5.Font
            Form6.WeltzeitMOS.Font = mirror5.Font
            Form6.WeltzeitNYC.Font = mirror5.Font
            Form6.WeltzeitPEK.Font = mirror5.Font
            Form6.WeltzeitRIO.Font = mirror5.Font
            Form6.WeltzeitSYD.Font = mirror5.Font
            Form6.weltzeitCopy.Font = mirror5.Font
        End If

        ' The default of 1 means the clock image is copied unless the setting is stored with
        ' another value.
        If GetSetting("Operation Center Platform", "settings", "Analoguhr", 1) = 1 Then
            Form6.Uhr.Image = Uhr.Image
        Else
            Form6.Uhr.Image = Nothing
        End If

        ' The flag is set before Timer7_Tick is called directly, so that call already sees it.
        DrawMaxClockOnce = 1

        Timer7_Tick(Me, EventArgs.Empty)

        Form6.Label1.Cursor = Label1.Cursor

        ' Form6's timer must be enabled before ShowDialog, because this method does not continue
        ' until the dialog closes.
        Form6.Timer1.Enabled = True

        Form6.ShowDialog()

        windowMax = 0

        Opacity = 1

    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitPEK_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitPEK.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitSYD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitSYD.Click

    End Sub

    Private Sub WeltzeitSYD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitSYD.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitMOS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitMOS.Click

    End Sub

    Private Sub WeltzeitMOS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitMOS.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitKAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitKAP.Click

    End Sub

    Private Sub WeltzeitKAP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitKAP.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitLND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitLND.Click

    End Sub

    Private Sub WeltzeitLND_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitLND.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitRIO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitRIO.Click

    End Sub

    Private Sub WeltzeitRIO_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitRIO.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitNYC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitNYC.Click

    End Sub

    Private Sub WeltzeitNYC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitNYC.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitLAN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitLAN.Click

    End Sub

    Private Sub WeltzeitLAN_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitLAN.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub WeltzeitANC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeltzeitANC.Click

    End Sub

    Private Sub WeltzeitANC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitANC.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub Label7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        Else
            Exit Sub
        End If

        maximizeWindow()

    End Sub

    Private Sub Timer11_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer11.Tick

        On Error Resume Next

        ' Nothing is checked or saved while formMoved is empty; once a position is saved it holds
        ' "Left Top", for example "1520 680".
        If formMoved = "" Then Exit Sub

        If WindowState = FormWindowState.Minimized Then Exit Sub

        ' The bounds checks test the saved registry position, defaulting to centered horizontally
        ' and bottom of the working area, against the full screen bounds, and then move the
        ' current form. Example: screen width 1920, Width 400, saved Left 1700 gives 2100 > 1920,
        ' so Left becomes the working area's right edge minus 400.
        If GetSetting("Operation Center Platform", "settings", "VELLETEC_Left", My.Computer.Screen.WorkingArea.Left + (My.Computer.Screen.WorkingArea.Width / 2) - (Width / 2)) + Width > My.Computer.Screen.Bounds.Width Then
            Left = My.Computer.Screen.WorkingArea.Left + My.Computer.Screen.WorkingArea.Width - Width
        End If

        If GetSetting("Operation Center Platform", "settings", "VELLETEC_Left", My.Computer.Screen.WorkingArea.Left + (My.Computer.Screen.WorkingArea.Width / 2) - (Width / 2)) < 0 Then
            Left = My.Computer.Screen.WorkingArea.Left
        End If

        If GetSetting("Operation Center Platform", "settings", "VELLETEC_Top", My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height - Height) + Height > My.Computer.Screen.Bounds.Height Then
            Top = My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height - Height
            ' A form pushed to the bottom whose center lies between 45% and 55% of the screen
            ' width (864 to 1056 on a 1920-pixel screen) is snapped exactly to the horizontal
            ' center.
            If Left + Width / 2 > My.Computer.Screen.Bounds.Width * 0.45 And Left + Width / 2 < My.Computer.Screen.Bounds.Width * 0.55 Then
                Left = My.Computer.Screen.Bounds.Width / 2 - Width / 2
            End If
        End If

        If GetSetting("Operation Center Platform", "settings", "VELLETEC_Top", My.Computer.Screen.WorkingArea.Top + My.Computer.Screen.WorkingArea.Height - Height) < 0 Then
            Top = My.Computer.Screen.WorkingArea.Top
        End If

        ' Only a normal-state position is stored, and only when it differs from the last saved
        ' "Left Top" string, so an unmoved form causes no registry writes.
        If WindowState = FormWindowState.Normal Then

            If formMoved = Left.ToString & " " & Top.ToString Then Exit Sub

            SaveSetting("Operation Center Platform", "settings", "VELLETEC_Left", Left)
            SaveSetting("Operation Center Platform", "settings", "VELLETEC_Top", Top)

            formMoved = Left.ToString & " " & Top.ToString

        End If

    End Sub

    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick

        On Error Resume Next

        ' Disabling itself before calling orderNotice makes this timer a one-shot delay each time
        ' it is enabled; Timer13 below works the same way.
        Timer12.Enabled = False

        orderNotice()

    End Sub

    Private Sub Timer13_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer13.Tick

        On Error Resume Next

        Timer13.Enabled = False

        orderNotice()

    End Sub

    Private Sub Uhr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhr.Click

    End Sub

    Private Sub Uhr_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Uhr.DoubleClick

        On Error Resume Next

        Cursor = Cursors.WaitCursor

        ' Opens the Windows date-and-time control panel applet through rundll32; Shell does not
        ' wait, so the wait cursor appears only briefly.
        Shell("rundll32.exe shell32.dll,Control_RunDLL timedate.cpl", AppWinStyle.NormalFocus)

        Cursor = Cursors.Arrow

    End Sub

End Class
