<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What several tests share: temporary folders, and starting a built program the way the
' Operation Center main program does.
Module Helpers

    Public Const App As String = "Operation Center Platform"

    Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "octest_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    Function RunProgram(exe As String, args As String) As Integer
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe) & """ " & args)
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Process.Start(psi)
            Assert.True(p.WaitForExit(60000), exe & " did not end")
            Return p.ExitCode
        End Using
    End Function

End Module
