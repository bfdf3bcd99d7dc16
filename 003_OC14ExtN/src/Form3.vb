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
        For Each datei As String In IO.Directory.GetFiles(folder)
            If Matches(datei) Then
                Select Case Action.Text
                    Case "2", "5", "6", "7"
                        Form4.CheckedListBox2.Items.Add(datei, True)
                    Case "3"
                        PrintLine(9, datei)
                End Select
            End If
        Next
        For Each ordner As String In IO.Directory.GetDirectories(folder)
            If CancelSearch.Text = "1" Then Exit Sub
            SearchFolder(ordner)
        Next
    End Sub

    Private Function Matches(ByVal datei As String) As Boolean
        ' SecurityField, when set, keeps the search inside that folder.
        If SecurityField.Text <> "" And LCase(Strings.Left(datei, Len(SecurityField.Text))) <> LCase(SecurityField.Text) Then Return False
        ' Form4's CheckBox2: only files older than three days.
        If Action.Text <> "3" And Form4.CheckBox2.Checked And IO.File.GetLastWriteTime(datei) > Now.AddDays(-3) Then Return False
        For Each muster As String In Split(txtSearchSpec.Text, ";")
            If muster <> "" And LCase(IO.Path.GetFileName(datei)) Like LCase(muster) Then Return True
        Next
        Return False
    End Function

End Class
