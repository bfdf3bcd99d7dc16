' Shows the result of comparing MD5 digests of source and target files listed in the job file
' md5_verify_<jobname>.tmp. Form6 enables Timer1 and shows the form. The single tick reads the
' list two lines at a time, hashes each path through Calculate_MD5 and appends an OK or error
' entry per pair to TextBox1. Calculate_MD5 exchanges the path and the result with its caller
' through the MD5_Path and MD5_Return fields. Closing the form deletes the job file and the
' md5_param2 setting and ends the process, and the button also ends it.
Imports System.Windows.Forms.Form
Imports System.Security.Cryptography
Imports System.IO

Public Class Form7

    ''' <summary>
    ''' Input and output of Calculate_MD5, set by the caller before each call and read after it.
    ''' </summary>
    Dim MD5_Path As String
    Dim MD5_Return As String

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        On Error Resume Next

        ' F1 opens the help program with argument 03, appending a backslash to the base dir when
        ' it lacks one.
        If e.KeyCode = Keys.F1 Then
            Dim path As String = GetSetting("Operation Center Platform", "boot", "dir", "")
            If Strings.Right(path, 1) = "\" Then
            Else
                path = path + "\"
            End If
            Shell(path + "Platform\App\ochelp.exe 03", AppWinStyle.NormalFocus, False)
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    ''' <summary>
    ''' End stops the application immediately.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        End
    End Sub

    Private Sub Form7_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        On Error Resume Next
        Dim workdir As String = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If workdir = "" Then End

        Dim jobname As String = GetSetting("Operation Center Platform", "OC_Acc", "md5_param2", "")
        ' The list file is removed and the job name cleared, so a later job does not find them.
        Kill(workdir + "md5_verify_" + jobname + ".tmp")
        DeleteSetting("Operation Center Platform", "OC_Acc", "md5_param2")
        End

    End Sub

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        Me.Icon = Form1.Icon

        ' Font size is 10 when fontart is 1 and 8 otherwise.
        If GetSetting("Operation Center Platform", "settings", "fontart", 0) = 1 Then
            Me.TextBox1.Font = New Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 10)
        Else
            Me.TextBox1.Font = New Font(GetSetting("Operation Center Platform", "settings", "usefont1", ""), 8)
        End If

        Form7_Resize(Me, e)

    End Sub

    Private Sub Form7_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        On Error Resume Next
        ' Keeps the button's right margin equal to its top offset; for example, panel width 400,
        ' button width 80 and top 8 give Left 312.
        Button1.Left = Panel1.Width - Button1.Width - Button1.Top
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next

        '1 = Verifikation aller Files (CRC, 1)
        '2 = Verifikation aller Files (CRC, 5)

        Timer1.Enabled = False
        ' The timer is disabled just above so the comparison runs once per enable, and the window
        ' stops staying on top.
        Me.TopMost = False
        Dim workdir As String = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If workdir = "" Then End

        Dim jobname As String = GetSetting("Operation Center Platform", "OC_Acc", "md5_param2", "")
        Dim fehler As Integer = 0
        ' The job file holds pairs of lines, a source path followed by a target path, read through
        ' file number 1.
        FileOpen(1, workdir + "md5_verify_" + jobname + ".tmp", OpenMode.Input)
        Do While (Not EOF(1))

            Me.MD5_Path = LineInput(1)
            Me.MD5_Return = ""
            ' Hashed before the check below, which ends the loop at the first empty source line.
            Calculate_MD5()

            Select Case Me.MD5_Path
                Case vbNullString
                    Exit Do
            End Select

            ' Copied out because the next call overwrites MD5_Return.
            Dim md5_1 As String = Me.MD5_Return

            Me.MD5_Path = LineInput(1)
            Calculate_MD5()
            Dim dateiname As String = Me.MD5_Path
            Dim md5_2 As String = Me.MD5_Return

            If md5_1 = md5_2 Then
                ' A failed hash leaves an empty result, so two equal results shorter than 5
                ' characters mean a file could not be read, not a match.
                If Len(md5_2) < 5 Then
                    fehler = 1
                    Me.TextBox1.Text = Me.TextBox1.Text + dateiname + " [FEHLER]" + vbNewLine + "    Auf die Datei konnte nicht zugegriffen werden" + vbNewLine
                Else
                    ' A value of "00" is shown as a dash.
                    If md5_2 = "00" Then md5_2 = "–"
                    Me.TextBox1.Text = Me.TextBox1.Text + dateiname + " [OK], MD5: " + md5_2 + vbNewLine
                End If
            Else
                ' Any mismatch, including one where only one side was readable, sets the flag that
                ' chooses the final summary line.
                fehler = 1
                If md5_1 = "00" Then md5_1 = "–"
                If md5_2 = "00" Then md5_2 = "–"
                Me.TextBox1.Text = Me.TextBox1.Text + dateiname + " [FEHLER]" + vbNewLine + "    MD5 (Quelle):" + md5_1 + ", MD5 (Ziel): " + md5_2 + vbNewLine

            End If
            Me.TextBox1.SelectionStart = Len(Me.TextBox1.Text)
            Me.TextBox1.ScrollToCaret()
            ' Lets the text box repaint and scroll between pairs while large files are hashed.
            Application.DoEvents()

        Loop
        FileClose(1)
        Me.TextBox1.Text = Me.TextBox1.Text + vbNewLine
        If fehler = 1 Then
            Me.TextBox1.Text = Me.TextBox1.Text + "ACHTUNG: Es wurden mögliche Unterschiede festgestellt. Bitte überprüfen Sie die Liste!"
        Else
            Me.TextBox1.Text = Me.TextBox1.Text + "Es wurden keine Unterschiede festgestellt."
        End If
        Me.TextBox1.SelectionStart = Len(Me.TextBox1.Text)
        Me.TextBox1.ScrollToCaret()
        ' The caption changes once the list is complete; clicking the button still ends the
        ' process.
        Me.Button1.Text = "Schließen"

    End Sub

    Public Sub Calculate_MD5()
        On Error Resume Next

        Dim md5Obj As New MD5CryptoServiceProvider()
        ' A failure opening or hashing the file is skipped, and MD5_Return then becomes an empty
        ' string because the digest loop appends nothing.
        Dim inStream As New FileStream(Me.MD5_Path, FileMode.Open, FileAccess.Read, FileShare.Read)
        md5Obj.ComputeHash(inStream)
        inStream.Close()
        Dim hash As Byte() = md5Obj.Hash
        Dim strBuilder As New Text.StringBuilder()
        Dim aByte As Byte
        For Each aByte In hash
            strBuilder.Append(String.Format("{0:X2}", aByte))
        Next
        Me.MD5_Return = strBuilder.ToString()

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.F1 Then
            Dim path As String = GetSetting("Operation Center Platform", "boot", "dir", "")
            If Strings.Right(path, 1) = "\" Then
            Else
                path = path + "\"
            End If
            Shell(path + "Platform\App\ochelp.exe 03", AppWinStyle.NormalFocus, False)
        End If

    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
