''' <summary>
''' Shows a full-window overlay that enlarges Form1's map panel and cross-fades between itself and
''' Form1. Timer1 runs once to size Panel4, place the nine Weltzeit controls and their optional name
''' labels in proportion to Form1's layout, copy colours and images, and fade in. Quit fades out and
''' closes the form. Both fades pace each step by enabling Timer2 and pumping messages until its
''' Tick turns it off. The quitting flag links them: it keeps Quit from running twice and ends the
''' fade-in early when a click starts Quit during it.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Untyped, so it holds an Object; 0 means the form may still fade in, 1 means Quit has
    ''' started. Clicks are handled inside the DoEvents loops, so this flag is what keeps the fades
    ''' from overlapping.
    ''' </summary>
    Private quitting = 0
    Private Sub Form6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        On Error Resume Next

        ' Empty branches let only left or right presses through; middle and extra buttons leave at
        ' the Else. Every MouseDown handler below uses the same filter.
        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        ' A click on the bare form background starts the fade-out.
        Call Quit()
    End Sub

    Private Sub Panel4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDown
        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles Timer1.Tick

        On Error Resume Next

        ' Turning the timer off at once makes this a one-shot layout and fade-in, even though the
        ' fade loop below takes several Timer2 intervals.
        Timer1.Enabled = False

        ' Quit leaves the flag at 1, so it is cleared here to let a later Quit run for this
        ' showing.
        quitting = 0

        Dim hVal As Integer, nameOffset As Double


        Me.Panel4.Visible = True

        Me.Panel4.Left = 0
        Me.Panel4.Width = Me.Width
        ' The height follows from the width through a fixed divisor, which keeps the panel's shape
        ' at any window size. For example, a width of 1000 gives about 469.9, stored as 470.
        Me.Panel4.Height = Me.Panel4.Width / 2.12807881773399
        ' The panel is centred vertically. If the window is shorter than the panel, Top goes
        ' negative and the panel is clipped equally at top and bottom.
        Me.Panel4.Top = Me.Height / 2 - Me.Panel4.Height / 2


        ' Label1 is centred along the bottom edge, using its width as it is at this moment.
        Me.Label1.Top = Me.Height - Me.Label1.Height
        Me.Label1.Left = Me.Width / 2 - Me.Label1.Width / 2

        ' LinkLabel15 sits 2 pixels from the right edge and Label2 touches its left side, so
        ' Label2 must be placed after it. Label7 is flush right with no margin.
        Me.LinkLabel15.Left = Me.Width - Me.LinkLabel15.Width - 2
        Me.Label2.Left = Me.LinkLabel15.Left - Me.Label2.Width
        Me.Label7.Left = Me.Width - Me.Label7.Width

        ' Colours are copied from Form1 on every run, so any colour change made there shows here
        ' the next time Timer1 fires.
        Me.Label1.ForeColor = Form1.Label1.ForeColor
        Me.Label2.ForeColor = Form1.Label2.ForeColor
        Me.Label7.ForeColor = Form1.Label7.ForeColor

        Me.WeltzeitANC.ForeColor = Form1.WeltzeitANC.ForeColor
        Me.WeltzeitKAP.ForeColor = Form1.WeltzeitKAP.ForeColor
        Me.WeltzeitLAN.ForeColor = Form1.WeltzeitLAN.ForeColor
        Me.WeltzeitLND.ForeColor = Form1.WeltzeitLND.ForeColor
        Me.WeltzeitMOS.ForeColor = Form1.WeltzeitMOS.ForeColor
        Me.WeltzeitNYC.ForeColor = Form1.WeltzeitNYC.ForeColor
        Me.WeltzeitPEK.ForeColor = Form1.WeltzeitPEK.ForeColor
        Me.WeltzeitRIO.ForeColor = Form1.WeltzeitRIO.ForeColor
        Me.WeltzeitSYD.ForeColor = Form1.WeltzeitSYD.ForeColor

        ' Each control's centre on Form1's panel is scaled by the panel size ratio, then half of
        ' this control's own size is taken off so the centre lands on the scaled point. For
        ' example, with a ratio of 2, Left 100 and width 40 give centre 120, then 240; with its
        ' own width 60, Left becomes 210.
        Me.WeltzeitANC.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitANC.Left + (Form1.WeltzeitANC.Width / 2)) - (Me.WeltzeitANC.Width / 2)
        ' Vertical placement uses the height ratio separately. If Form1's panel has zero width or
        ' height, the Double result cannot convert to Integer, and On Error Resume Next leaves the
        ' old position in place.
        Me.WeltzeitANC.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitANC.Top + (Form1.WeltzeitANC.Height / 2)) - (Me.WeltzeitANC.Height / 2)

        Me.WeltzeitKAP.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitKAP.Left + (Form1.WeltzeitKAP.Width / 2)) - (Me.WeltzeitKAP.Width / 2)
        Me.WeltzeitKAP.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitKAP.Top + (Form1.WeltzeitKAP.Height / 2)) - (Me.WeltzeitKAP.Height / 2)

        Me.WeltzeitLAN.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitLAN.Left + (Form1.WeltzeitLAN.Width / 2)) - (Me.WeltzeitLAN.Width / 2)
        Me.WeltzeitLAN.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitLAN.Top + (Form1.WeltzeitLAN.Height / 2)) - (Me.WeltzeitLAN.Height / 2)

        Me.WeltzeitLND.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitLND.Left + (Form1.WeltzeitLND.Width / 2)) - (Me.WeltzeitLND.Width / 2)
        Me.WeltzeitLND.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitLND.Top + (Form1.WeltzeitLND.Height / 2)) - (Me.WeltzeitLND.Height / 2)

        Me.WeltzeitMOS.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitMOS.Left + (Form1.WeltzeitMOS.Width / 2)) - (Me.WeltzeitMOS.Width / 2)
        Me.WeltzeitMOS.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitMOS.Top + (Form1.WeltzeitMOS.Height / 2)) - (Me.WeltzeitMOS.Height / 2)

        ' No parentheses here, yet the result is the same: / and * have equal precedence and are
        ' evaluated left to right.
        Me.WeltzeitNYC.Left = Me.Panel4.Width / Form1.Panel4.Width * (Form1.WeltzeitNYC.Left + (Form1.WeltzeitNYC.Width / 2)) - (Me.WeltzeitNYC.Width / 2)
        Me.WeltzeitNYC.Top = Me.Panel4.Height / Form1.Panel4.Height * (Form1.WeltzeitNYC.Top + (Form1.WeltzeitNYC.Height / 2)) - (Me.WeltzeitNYC.Height / 2)

        Me.WeltzeitPEK.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitPEK.Left + (Form1.WeltzeitPEK.Width / 2)) - (Me.WeltzeitPEK.Width / 2)
        Me.WeltzeitPEK.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitPEK.Top + (Form1.WeltzeitPEK.Height / 2)) - (Me.WeltzeitPEK.Height / 2)

        Me.WeltzeitRIO.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitRIO.Left + (Form1.WeltzeitRIO.Width / 2)) - (Me.WeltzeitRIO.Width / 2)
        Me.WeltzeitRIO.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitRIO.Top + (Form1.WeltzeitRIO.Height / 2)) - (Me.WeltzeitRIO.Height / 2)

        Me.WeltzeitSYD.Left = (Me.Panel4.Width / Form1.Panel4.Width) * (Form1.WeltzeitSYD.Left + (Form1.WeltzeitSYD.Width / 2)) - (Me.WeltzeitSYD.Width / 2)
        Me.WeltzeitSYD.Top = (Me.Panel4.Height / Form1.Panel4.Height) * (Form1.WeltzeitSYD.Top + (Form1.WeltzeitSYD.Height / 2)) - (Me.WeltzeitSYD.Height / 2)

        ' The default of 1 shows the name labels when nothing has been stored. The stored string
        ' is compared with the number 1 by implicit conversion.
        If GetSetting("Operation Center Platform", "Settings", "Cities", 1) = 1 Then
            ' Fix truncates toward zero. A weltzeitCopy width of 100 gives 100 / 6.25 = 16, so
            ' each name starts 16 pixels right of its control's left edge.
            nameOffset = Fix(Me.weltzeitCopy.Width / 6.25)

            ' Each name label copies its control's Top before that control moves down below.
            ' Reordering these blocks would misplace the names.
            Me.LabelANC.Left = Me.WeltzeitANC.Left + nameOffset
            Me.LabelANC.Top = Me.WeltzeitANC.Top

            Me.LabelKAP.Left = Me.WeltzeitKAP.Left + nameOffset
            Me.LabelKAP.Top = Me.WeltzeitKAP.Top

            Me.LabelLAN.Left = Me.WeltzeitLAN.Left + nameOffset
            Me.LabelLAN.Top = Me.WeltzeitLAN.Top

            Me.LabelLND.Left = Me.WeltzeitLND.Left + nameOffset
            Me.LabelLND.Top = Me.WeltzeitLND.Top

            Me.LabelMOS.Left = Me.WeltzeitMOS.Left + nameOffset
            Me.LabelMOS.Top = Me.WeltzeitMOS.Top

            Me.LabelNYC.Left = Me.WeltzeitNYC.Left + nameOffset
            Me.LabelNYC.Top = Me.WeltzeitNYC.Top

            Me.LabelPEK.Left = Me.WeltzeitPEK.Left + nameOffset
            Me.LabelPEK.Top = Me.WeltzeitPEK.Top

            Me.LabelRIO.Left = Me.WeltzeitRIO.Left + nameOffset
            Me.LabelRIO.Top = Me.WeltzeitRIO.Top

            Me.LabelSYD.Left = Me.WeltzeitSYD.Left + nameOffset
            Me.LabelSYD.Top = Me.WeltzeitSYD.Top

            ' The control moves down by its label's height, so the name sits directly above it and
            ' the pair's top stays at the scaled point.
            Me.WeltzeitANC.Top = Me.WeltzeitANC.Top + Me.LabelANC.Height
            Me.LabelANC.Visible = True

            Me.WeltzeitKAP.Top = Me.WeltzeitKAP.Top + Me.LabelKAP.Height
            Me.LabelKAP.Visible = True

            Me.WeltzeitLAN.Top = Me.WeltzeitLAN.Top + Me.LabelLAN.Height
            Me.LabelLAN.Visible = True

            Me.WeltzeitLND.Top = Me.WeltzeitLND.Top + Me.LabelLND.Height
            Me.LabelLND.Visible = True

            Me.WeltzeitMOS.Top = Me.WeltzeitMOS.Top + Me.LabelMOS.Height
            Me.LabelMOS.Visible = True

            Me.WeltzeitNYC.Top = Me.WeltzeitNYC.Top + Me.LabelNYC.Height
            Me.LabelNYC.Visible = True

            Me.WeltzeitPEK.Top = Me.WeltzeitPEK.Top + Me.LabelPEK.Height
            Me.LabelPEK.Visible = True

            Me.WeltzeitRIO.Top = Me.WeltzeitRIO.Top + Me.LabelRIO.Height
            Me.LabelRIO.Visible = True

            Me.WeltzeitSYD.Top = Me.WeltzeitSYD.Top + Me.LabelSYD.Height
            Me.LabelSYD.Visible = True

        Else
            ' Without names the controls keep their scaled centres. Labels left visible by an
            ' earlier run are hidden here.
            Me.LabelANC.Visible = False
            Me.LabelKAP.Visible = False
            Me.LabelLAN.Visible = False
            Me.LabelLND.Visible = False
            Me.LabelMOS.Visible = False
            Me.LabelNYC.Visible = False
            Me.LabelPEK.Visible = False
            Me.LabelRIO.Visible = False
            Me.LabelSYD.Visible = False

        End If

        'Uhr
        Static tt As New ToolTip()
        ' One ToolTip serves every Timer1 run.
        tt.SetToolTip(Me.Uhr, "Aktuelle Zeit")

        ' Form1's Panel1 image becomes this form's background, and the map image is shared with
        ' Panel4. Quit clears both references before closing.
        Me.BackgroundImage = Form1.Panel1.BackgroundImage
        Me.Panel4.BackgroundImage = Form1.Panel4.BackgroundImage

        ' hVal takes the values 0, 20, 40, 60, 80 and 100, which is six steps. This form goes from
        ' transparent to opaque while Form1 goes from 1 to 0.
        For hVal = 0 To 100 Step 20
            Me.Opacity = hVal / 100
            Form1.Opacity = 1 - (hVal / 100)
            ' Timer2 acts as a delay: the loop below waits until Timer2_Tick disables it, so each
            ' step lasts about one Timer2 interval.
            Timer2.Enabled = True
            ' DoEvents keeps input flowing during the wait. A click here can start Quit before the
            ' fade-in finishes, because quitting was reset above; the fade-in then stops.
            Do
                My.Application.DoEvents()
            Loop Until Timer2.Enabled = False
            ' Quit runs nested inside the DoEvents call above and closes the form before
            ' returning. This check stops the loop from raising the opacity again afterwards.
            If quitting = 1 Then Exit Sub
        Next

    End Sub



    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        ' A hand cursor on Label1 means the press is forwarded to Form1's handler, with this form
        ' as the sender. Any other cursor closes the overlay.
        If Me.Label1.Cursor = Cursors.Hand Then
            Call Form1.Label1_MouseDown(Me, e)
        Else
            Call Quit()
        End If
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                        Handles LinkLabel15.LinkClicked
        On Error Resume Next

        Dim CopyLicence As String

        ' An empty or missing setting ends the handler, so nothing is launched.
        CopyLicence = GetSetting("Operation Center Platform", "settings", "VELLETEC_WorldMapLicenseURL", "")

        If CopyLicence = "" Then Exit Sub
        ' Quotes inside the stored value are stripped before the value is wrapped in quotes. This
        ' keeps the whole value a single argument to explorer.
        CopyLicence = Replace(CopyLicence, Chr(34), "")
        Me.Cursor = Cursors.WaitCursor
        ' Shell returns without waiting for explorer, so the wait cursor shows only briefly.
        Shell("explorer " & Chr(34) & CopyLicence & Chr(34), AppWinStyle.NormalFocus)
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles Button1.Click

        On Error Resume Next

        Call Quit()
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles Timer2.Tick

        On Error Resume Next

        ' Disabling the timer is the signal that the wait loops in Timer1_Tick and Quit poll for.
        ' Each enable therefore yields exactly one tick.
        Timer2.Enabled = False
    End Sub
    Sub Quit()

        On Error Resume Next

        ' A second call, from another click during the fade-out's DoEvents loop, returns here
        ' instead of starting a second fade.
        If quitting = 1 Then Exit Sub
        quitting = 1

        Dim hVal As Integer

        ' Panel4 is hidden and the window repainted before fading, so only the background fades.
        Me.Panel4.Visible = False
        My.Application.DoEvents()

        ' hVal takes the values 100, 80, 60, 40 and 20. The next value, 0, is below 10, so the
        ' loop ends. On the last step Form1.Opacity is set to 0.8.
        For hVal = 100 To 10 Step -20
            Me.Opacity = hVal / 100
            Form1.Opacity = 1 - (hVal / 100)
            ' Each step uses the same Timer2 wait as the fade-in.
            Timer2.Enabled = True
            Do
                My.Application.DoEvents()
            Loop Until Timer2.Enabled = False
        Next

        ' The form is made fully transparent after the loop, and the shared images are released
        ' before Close.
        Me.Opacity = 0
        Me.BackgroundImage = Nothing
        Me.Panel4.BackgroundImage = Nothing
        Me.Close()
    End Sub
    Private Sub WeltzeitANC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitANC.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitLAN_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitLAN.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitNYC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitNYC.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitRIO_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitRIO.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitLND_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitLND.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitKAP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitKAP.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitMOS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitMOS.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitPEK_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitPEK.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub WeltzeitSYD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WeltzeitSYD.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub Label7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub Uhr_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhr.DoubleClick
        On Error Resume Next
        ' A double-click follows a MouseDown that armed Timer3. Disabling Timer3 here cancels that
        ' pending close, so the overlay stays open.
        Timer3.Enabled = False

        Me.Cursor = Cursors.WaitCursor
        ' Opens the Windows date and time settings through the Control Panel applet. Shell does
        ' not wait for it to close.
        Shell("rundll32.exe shell32.dll,Control_RunDLL timedate.cpl", AppWinStyle.NormalFocus)
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub Uhr_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Uhr.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        ' Toggling Timer3 off and on restarts its interval. The form closes only if no
        ' double-click arrives before the tick.
        Timer3.Enabled = False
        Timer3.Enabled = True
    End Sub
    Private Sub LabelANC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelANC.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub LabelLAN_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelLAN.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub LabelNYC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelNYC.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub LabelRIO_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelRIO.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub LabelLND_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelLND.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub LabelKAP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelKAP.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub LabelMOS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelMOS.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub LabelPEK_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelPEK.MouseDown

        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    ''' <summary>
    ''' Like every name label, a left or right press here starts the fade-out.
    ''' </summary>
    Private Sub LabelSYD_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelSYD.MouseDown
        On Error Resume Next

        If e.Button = Windows.Forms.MouseButtons.Left Then
        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            Exit Sub
        End If

        Call Quit()
    End Sub
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Uhr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhr.Click

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        ' One-shot: the timer disables itself before Quit, so a held or repeated tick cannot call
        ' Quit again. The quitting flag also guards against that.
        Timer3.Enabled = False
        Quit()
    End Sub
End Class
