' Builds a plain-text preview of a zipped office document. The work folder and the archive path
' come from saved application settings. The archive is unpacked into the Preview subfolder, and
' either word/document.xml or content.xml is read, capped at 32000 characters. Tags are stripped
' one character at a time, paragraph starts become line breaks, and the text is written to
' ~preview.tmp. Afterwards the Preview folder and the temporary setting are cleared and the
' application exits.
Imports System.IO.Compression

Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim XmlText As String
        Dim XmlLine As String
        Dim Folder As String
        Dim Strich As Integer
        Dim LoadFromTemp As String
        Dim RemoveTags As Integer
        Dim LenVon As Integer
        Dim OrgTxt As String
        Dim Start As Double
        Dim Dauer As Double
        Dim FileName As String

        ' Any failing statement is skipped rather than raised, so a missing ~preview.tmp or
        ' Preview folder just lets the next step run.
        On Error Resume Next

        ' Runs only when the whole command line is /xmldoc_preview, in any letter case; otherwise
        ' it quits at once.
        If LCase(Command()) <> "/xmldoc_preview" Then
            Application.Exit()
            Exit Sub
        End If

        Folder = GetSetting("Operation Center Platform", "boot", "workdir", "")
        ' A trailing backslash is added, so an empty setting becomes "\" and is rejected next.
        If Strings.Right(Folder, 1) = "\" Then
        Else
            Folder = Folder & "\"
        End If
        If Folder = "" Or Folder = "\" Then
            Application.Exit()
            Exit Sub
        End If

        LoadFromTemp = GetSetting("Operation Center Platform", "temporary", "xmldoc_preview", "")

        ' Empties the Preview folder left by an earlier run, subfolders included, because
        ' ExtractToDirectory fails on files that already exist.
        FileName = Dir(Folder & "Preview\" & vbNullString, FileAttribute.Directory Or FileAttribute.Hidden Or FileAttribute.ReadOnly Or FileAttribute.System)
        Do While FileName <> ""
            If My.Computer.FileSystem.DirectoryExists(Folder & "Preview\" & FileName) Then
                My.Computer.FileSystem.DeleteDirectory(Folder & "Preview\" & FileName, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
            If My.Computer.FileSystem.FileExists(Folder & "Preview\" & FileName) Then
                SetAttr(Folder & "Preview\" & FileName, vbNormal)
                My.Computer.FileSystem.DeleteFile(Folder & "Preview\" & FileName)

            End If
            FileName = Dir()
        Loop
        SetAttr(Folder & "~preview.tmp", vbNormal)
        My.Computer.FileSystem.DeleteFile(Folder & "~preview.tmp")
        ZipFile.ExtractToDirectory(LoadFromTemp, Folder & "Preview")

        ' The Word layout is tried first, then the OpenDocument layout; if neither file exists,
        ' nothing is written and only cleanup runs.
        LoadFromTemp = "Preview\word\document.xml"
        If My.Computer.FileSystem.FileExists(Folder & LoadFromTemp) Then
        Else
            LoadFromTemp = "Preview\content.xml"
            If My.Computer.FileSystem.FileExists(Folder & LoadFromTemp) Then
            Else
                GoTo clean_up
            End If
        End If


        ' Lesen der Datei (XmlLine -> XmlText)
        XmlLine = ""
        ' Lines are joined with CRLF between them but not after the last one.
        FileOpen(1, Folder & LoadFromTemp, OpenMode.Input)
        If EOF(1) Then    ' Prüfen auf Ende der Datei.

        Else
            Do While Not EOF(1)
                ' Eine ganze Zeile an Variable XmlLine
                XmlLine = LineInput(1)
                ' Datensatz anhängen.
                XmlText = XmlText & XmlLine
                If EOF(1) Then
                Else
                    XmlText = XmlText & vbCrLf
                End If

            Loop
        End If
5:
        FileClose(1)

        ' Only the first 32000 characters are parsed; the file-size check below adds the end
        ' marker when the file was longer.
        XmlText = Strings.Left(XmlText, 32000)
        ' A [break] marker is placed before each paragraph-properties tag and text:p tag. The
        ' marker lies outside angle brackets, so it survives tag stripping and later becomes a new
        ' line. Example: <w:pPr/><w:t>Hi</w:t> yields [break]Hi.
        XmlText = XmlText.Replace("<w:pPr", "[break]<")
        XmlText = XmlText.Replace("<text:p", "[break]<")
        ' The space keeps words from adjacent spans apart.
        XmlText = XmlText.Replace("<text:span", " <text:span")

        RemoveTags = 0

        ' Milliseconds since a fixed base date; the loop stops once 2500 ms more have passed.
        Start = (Date.UtcNow - New Date(2016, 1, 1, 0, 0, 0)).TotalMilliseconds

        ' Set to 1 once an end marker or notice is in the text, so the size check later does not
        ' add a second one.
        Strich = 0

        OrgTxt = ""
        For LenVon = 1 To Len(XmlText)
            ' The current character is the last of the first LenVon characters. A < starts
            ' skipping and a > ends it; only characters outside tags are kept, never the brackets.
            If Strings.Right(Strings.Left(XmlText, LenVon), 1) = "<" Then
                RemoveTags = 1
            Else
                If Strings.Right(Strings.Left(XmlText, LenVon), 1) = ">" Then
                    RemoveTags = 0
                Else
                    If RemoveTags = 0 Then
                        OrgTxt = OrgTxt & Strings.Right(Strings.Left(XmlText, LenVon), 1)
                    End If
                End If
            End If
7:
            Dauer = Start + 2500
            If (Date.UtcNow - New Date(2016, 1, 1, 0, 0, 0)).TotalMilliseconds > Dauer Then
                If OrgTxt = "" Then
                Else
                    OrgTxt = OrgTxt & "..." & vbNewLine & "[Vorschau endet hier]"
                    Strich = 1
                End If
                Exit For
            End If
            ' Output is capped at 6144 characters; the end marker is added only when the parsed
            ' text was longer than that.
            If Len(OrgTxt) >= (2048 * 3) Then
                If Len(XmlText) > (2048 * 3) Then
                    OrgTxt = OrgTxt & "..." & vbNewLine & "[Vorschau endet hier]"
                    Strich = 1
                End If

                Exit For
            End If
        Next LenVon

        If OrgTxt = "" Then
            OrgTxt = "[Vorschau bei diesem Dokument nicht möglich]"
            Strich = 1
        End If

        If FileLen(Folder & LoadFromTemp) > 32000 Then
            If Strich = 0 Then
                OrgTxt = OrgTxt & "..." & vbNewLine & "[Vorschau endet hier]"
            End If
        End If

        ' Drops a leading [break] so the preview does not open with an empty line.
        If Strings.Left(OrgTxt, 7) = "[break]" Then
            OrgTxt = Strings.Right(OrgTxt, Len(OrgTxt) - 7)
        End If

        OrgTxt = OrgTxt.Replace("â€" & Chr(147), "–")


        ' Turns umlaut and ß byte pairs that arrive as two single-byte characters back into the
        ' intended letters.
        OrgTxt = OrgTxt.Replace("Ã„", "Ä")
        OrgTxt = OrgTxt.Replace("Ã–", "Ö")
        OrgTxt = OrgTxt.Replace("Ãœ", "Ü")
        OrgTxt = OrgTxt.Replace("Ã¤", "ä")
        OrgTxt = OrgTxt.Replace("Ã¶", "ö")
        OrgTxt = OrgTxt.Replace("Ã¼", "ü")
        OrgTxt = OrgTxt.Replace("ÃŸ", "ß")

        OrgTxt = OrgTxt.Replace("[break]", vbNewLine)

        OrgTxt = Replace(OrgTxt, "HYPERLINK """, "Link: """)
        ' Output mode creates or overwrites ~preview.tmp in the work folder.
        FileOpen(2, Folder & "~preview.tmp", OpenMode.Output)

        PrintLine(2, OrgTxt)


        ' Datei schließen
        FileClose(2)
' Reached after writing and also when no known document XML exists; the Preview folder is emptied
' the same way as before extraction.
clean_up:
10:
        FileName = Dir(Folder & "Preview\" & vbNullString, FileAttribute.Directory Or FileAttribute.Hidden Or FileAttribute.ReadOnly Or FileAttribute.System)
        Do While FileName <> ""
            If My.Computer.FileSystem.DirectoryExists(Folder & "Preview\" & FileName) Then
                My.Computer.FileSystem.DeleteDirectory(Folder & "Preview\" & FileName, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If

            If My.Computer.FileSystem.FileExists(Folder & "Preview\" & FileName) Then
                SetAttr(Folder & "Preview\" & FileName, vbNormal)
                My.Computer.FileSystem.DeleteFile(Folder & "Preview\" & FileName)
            End If
            FileName = Dir()


        Loop
        ' Removes the setting that held the archive path.
        DeleteSetting("Operation Center Platform", "temporary", "xmldoc_preview")

        Application.Exit()


    End Sub

End Class
