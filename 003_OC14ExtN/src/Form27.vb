''' <summary>
''' Shows an in-app feedback web page and keeps a minute-resolution timestamp in the registry
''' settings as a heartbeat, so a copy started in the same minute as a running one quits at once.
''' The timer refreshes the stamp, the page is shown only if it contains a marker, and closing
''' removes the stamp unless this copy is the duplicate.
''' </summary>
Public Class Form27

    Dim URLtoCall As String = "https://www.feedback-portal.example/operationcenter/in_app_feedback/?version=2017"

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        On Error Resume Next

        ' The page itself, not a frame of it, has loaded, wherever it was redirected.
        If e.Url.ToString = WebBrowser1.Url.ToString Then
            ' InStr returns 0 when the marker is absent, so any page without it counts as a failed
            ' connection.
            Dim markerPos As Integer = InStr(WebBrowser1.DocumentText, "#OC_Platform", vbTextCompare)
            If markerPos > 0 Then ' Verbindung erfolgreich
                WebBrowser1.Visible = True
            Else
                MsgBox("Herstellen einer Verbindung mit dem Internet fehlgeschlagen.", vbInformation, Me.Text)
                Application.Exit()
            End If
        End If

    End Sub

    Private Sub Form27_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        Timer1.Enabled = False

        ' A duplicate leaves the stamp alone because it belongs to the copy still running.
        If otherInstance = 1 Then ' beschleunigt beenden
        Else
            DeleteSetting("Operation Center Platform", "timestamp", "feedback")
        End If

        Application.Exit()
    End Sub

    Private Sub Form27_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' At 14:07:33, Left(TimeString, 5) gives "14:07"; a match means another copy wrote the
        ' stamp this minute.
        If GetSetting("Operation Center Platform", "timestamp", "feedback", "") = Strings.Left(TimeString, 5) Then
            otherInstance = 1

            Application.Exit()

            Exit Sub
        End If

        Me.Icon = Form1.Icon

        WebBrowser1.Navigate(URLtoCall)

        Me.Opacity = 1
        Timer1.Enabled = True

        ' Called directly so the stamp is written now, not after the first interval.
        Timer1_Tick(Me, e)

    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Application.Exit()
    End Sub

    Dim lastTS As String, otherInstance
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next

        ' Writes only when the minute changes.
        If lastTS = Strings.Left(TimeString, 5) Then Exit Sub
        lastTS = Strings.Left(TimeString, 5)

        SaveSetting("Operation Center Platform", "timestamp", "feedback", lastTS)
    End Sub
End Class
