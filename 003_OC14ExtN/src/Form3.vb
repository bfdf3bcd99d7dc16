''' <summary>
''' The file search behind the drive cleaner (Form4) and the data rescue (Form9). It is never
''' shown: the callers fill its fields, call cmdSearch_Click and wait until GoOn is "1".
''' </summary>
Public Class Form3

    Public Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        GoOn.Text = "0"
        SearchFolder(dirPath.Text)
        GoOn.Text = "1"
    End Sub

    Private Sub SearchFolder(ByVal folder As String)
        On Error Resume Next
        ' Lets the callers' cancel buttons set CancelSearch while the search runs.
        Application.DoEvents()
        If CancelSearch.Text = "1" Then Exit Sub
        ' A folder that cannot be read (or does not exist) leaves both lists empty.
        Dim dateien As String() = {}
        Dim ordner As String() = {}
        dateien = IO.Directory.GetFiles(folder)
        ordner = IO.Directory.GetDirectories(folder)
        ' Paths are built with "\" as on Windows (the callers split them there); under Mono,
        ' MONO_IOMAP lets such paths work.
        For Each datei As String In dateien
            Dim name As String = IO.Path.GetFileName(datei)
            datei = folder & name
            If Matches(datei, name) Then
                Select Case Action.Text
                    Case "2", "5", "6", "7"
                        Form4.CheckedListBox2.Items.Add(datei, True)
                    Case "3"
                        PrintLine(9, datei)
                End Select
            End If
        Next
        For Each unterordner As String In ordner
            If CancelSearch.Text = "1" Then Exit Sub
            SearchFolder(folder & IO.Path.GetFileName(unterordner) & "\")
        Next
    End Sub

    Private Function Matches(ByVal datei As String, ByVal name As String) As Boolean
        ' SecurityField, when set, keeps the search inside that folder.
        If SecurityField.Text <> "" And LCase(Strings.Left(datei, Len(SecurityField.Text))) <> LCase(SecurityField.Text) Then Return False
        ' Form4's CheckBox2: only files older than three days.
        If Action.Text <> "3" And Form4.CheckBox2.Checked And IO.File.GetLastWriteTime(datei) > Now.AddDays(-3) Then Return False
        For Each muster As String In Split(txtSearchSpec.Text, ";")
            ' As in Windows' own search, "*.*" takes files without an extension too.
            If muster = "*.*" Then muster = "*"
            If muster <> "" And LCase(name) Like LCase(muster) Then Return True
        Next
        Return False
    End Function

End Class
