' Stand-in for acccln.exe, the suite's cleaner (not part of this repo): deletes every file listed
' in WorkDir\~cleaning.tmp, one path a line, then sets OC_Acc\cleaning to "1" for the drive cleaner
' that waits for it.
Module Program

    Sub Main()
        Dim WorkDir As String = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If Right(WorkDir, 1) <> "\" And Right(WorkDir, 1) <> "/" Then WorkDir &= "\"
        For Each datei As String In IO.File.ReadAllLines(WorkDir & "~cleaning.tmp")
            If IO.File.Exists(datei) Then IO.File.Delete(datei)
        Next
        SaveSetting("Operation Center Platform", "OC_Acc", "cleaning", "1")
    End Sub

End Module
