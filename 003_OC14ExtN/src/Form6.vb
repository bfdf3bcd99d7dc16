' Dispatches a job chosen by the registry value md5_param under "Operation Center Platform", then
' either ends the process or hands control to another form. Value 1 hashes the single file named
' in md5_file and stores the hex digest in the md5 setting. Value 2 checks that the job's
' md5_verify_<jobname>.tmp list in workdir is not empty, then starts Form7's timer to compare the
' listed files. Values 3 and 4 pass to Form8 printing, and the registry settings serve as the
' state shared between these steps.
Imports System.Windows.Forms.Form
Imports System.Security.Cryptography
Imports System.IO

Public Class Form6

    Public Sub MD5SubArea()
        ' Errors are skipped, so each later statement still runs when the one before it failed.
        On Error Resume Next
        Me.Hide()

        '1 = OCDoku, Kat. I, 7 =  Verifikation aller Files (CRC, 1)
        '2 = OCDoku, Kat. I, 7 =  Verifikation aller Files (CRC, 5)
        '3 = Drucken der Folder mit PostIt-Bemerkungen
        '4 = Drucken der Folder mit Cover images

        Select Case GetSetting("Operation Center Platform", "OC_Acc", "md5_param", "")
            Case 1                  'OCDoku, Kat. I, 7, Schritt 5
                GoTo 20
            Case 2                  'OCDoku, Kat. I, 7, Schritt 9
                'Aufruf Form7, Abschnitt MD5_Check_All, Ende bei "_Exit"
                GoTo 10

            Case 3                  'Drucken aller Subfolder mit .note-Datei
                Form8.Drucken()
                Exit Sub
            Case 4                  'Drucken aller Subfolder als reine images
                Form8.DruckenImg()
                Exit Sub

            ' Any other value terminates the whole application at once.
            Case Else
                End
        End Select

10:
        ' The job name forms the middle of the list file name; for example, job "A" gives workdir
        ' + "md5_verify_A.tmp", so workdir has to end with its own separator.
        Dim jobname As String = GetSetting("Operation Center Platform", "OC_Acc", "md5_param2", "")
        DeleteSetting("Operation Center Platform", "OC_Acc", "md5_param")
        Dim workdir As String = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If workdir = "" Then End

        Dim jobFileLength As Object = FileLen(workdir + "md5_verify_" + jobname + ".tmp")
        ' An empty list means nothing was recorded to compare, so the job is abandoned and
        ' md5_param2 is cleared before exiting.
        If jobFileLength = 0 Then
            DeleteSetting("Operation Center Platform", "OC_Acc", "md5_param2")
            Me.Hide()
            MsgBox("Fehler bei der Verifikation der kopierten Dateien.", MsgBoxStyle.SystemModal + MsgBoxStyle.Critical, "Kopieren")
            End
        End If
        ' Form7 does its work in the timer tick, so the timer is enabled before the form is shown.
        Form7.Timer1.Enabled = True
        Form7.Show()
        Exit Sub

20:
        DeleteSetting("Operation Center Platform", "OC_Acc", "md5_param")
        DeleteSetting("Operation Center Platform", "OC_Acc", "md5_param2")
        workdir = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If workdir = "" Then End

        ' md5 is blanked first, so a reader sees an empty value if hashing does not complete.
        SaveSetting("Operation Center Platform", "OC_Acc", "md5", "")
        Dim md5_file As String = GetSetting("Operation Center Platform", "OC_Acc", "md5_file", "")

        Dim md5Obj As New MD5CryptoServiceProvider()
        Dim inStream As New FileStream(md5_file, FileMode.Open, FileAccess.Read, FileShare.Read)
        md5Obj.ComputeHash(inStream)
        inStream.Close()
        Dim hash As Byte() = md5Obj.Hash
        Dim strBuilder As New Text.StringBuilder()
        Dim aByte As Byte
        ' Each of the 16 digest bytes becomes two uppercase hex digits (byte 10 gives "0A"), for a
        ' 32-character string.
        For Each aByte In hash
            strBuilder.Append(String.Format("{0:X2}", aByte))
        Next
        SaveSetting("Operation Center Platform", "OC_Acc", "md5", strBuilder.ToString())
        End
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
