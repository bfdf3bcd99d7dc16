' Stand-in for the suite's other programs (oc.exe, editor.exe, ocfv.exe, ocext.exe,
' maintenance.exe, ochelp.exe) and for the Windows shell (explorer.exe, rundll32.exe): none of
' them is rebuilt. A copy under one of those names only records that it was started: it appends
' its own name and its arguments to WorkDir\launched.log. As explorer.exe it also starts a program
' (*.exe) that it is handed, as the shell would.
Module Program

    Sub Main(args As String())
        Dim name As String = IO.Path.GetFileNameWithoutExtension(Environment.GetCommandLineArgs()(0)) & ".exe"
        Dim WorkDir As String = GetSetting("Operation Center Platform", "boot", "workdir", "")
        If Right(WorkDir, 1) <> "\" And Right(WorkDir, 1) <> "/" Then WorkDir &= "\"
        IO.File.AppendAllText(WorkDir & "launched.log", Trim(name & " " & String.Join(" ", args)) & vbLf)
        If LCase(name) = "explorer.exe" And args.Length > 0 AndAlso LCase(args(0)).EndsWith(".exe") Then
            Process.Start(args(0))
        End If
    End Sub

End Module
