''' <summary>
''' The hidden start form: it opens the tool that the command-line switch names and keeps the
''' program alive until that tool ends it.
''' </summary>
Public Class Form1

    Friend Switch As String = LCase(Command())

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case Switch
            Case "/ascii"
                Form10.Show()
            Case "/textbausteine"
                Form13.Show()
            Case "/notizzettel"
                Form15.Show()
            Case "/download"
                Form16.Show()
            Case "/sysclean"
                Form4.Show()
            Case "/sysclean0"
                Form4.initFormSysClean0()
                Form4.Analysieren()
            Case "/datenrettung"
                Form9.Show()
            Case "/feedback"
                Form27.Show()
            Case "/md5"
                Form6.MD5SubArea()
            Case Else
                Application.Exit()
        End Select
    End Sub

    Dim exiting As Boolean

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The tools call Application.Exit from their own FormClosing, and Mono's Application.Exit
        ' asks that form again, without end. The first call closes each tool (its FormClosing
        ' deletes its timestamp), then this start form, which ends the program; the nested calls
        ' are only cancelled.
        If e.CloseReason = CloseReason.ApplicationExitCall Then
            e.Cancel = True
            If exiting Then Exit Sub
            exiting = True
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If f IsNot Me Then f.Close()
            Next
            Me.Close()
        End If
    End Sub

    Sub PlaySoundOk()
        PlaySound("Sound_Ok")
    End Sub

    Sub PlaySoundFehler()
        PlaySound("Sound_Fehler")
    End Sub

    Private Sub PlaySound(ByVal name As String)
        On Error Resume Next
        If GetSetting("Operation Center Platform", "settings", "reg4", 1) = 1 Then
            Dim HomeDir As String = GetSetting("Operation Center Platform", "boot", "dir", "")
            If Strings.Right(HomeDir, 1) <> "\" Then HomeDir = HomeDir + "\"
            Dim snd As New System.Media.SoundPlayer(HomeDir & "Platform\Ressourcen\" & name)
            snd.Load()
            snd.Play()
        End If
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' A one-shot marker: the tools play their end sound only after it has run out.
        Timer3.Enabled = False
    End Sub

End Class
