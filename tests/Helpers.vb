Imports System.Diagnostics
Imports System.Xml.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What several tests share: temporary folders, settings as another process sees them, and
' starting a built program the way the Operation Center main program does.
Module Helpers

    Public Const App As String = "Operation Center Platform"

    Function NewDir() As String
        Dim d = Path.Combine(Path.GetTempPath(), "octest_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ' Mono keeps settings in memory and writes them out a few seconds later; a program started
    ' now must find them on disk.
    Sub FlushSettings(section As String)
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\VB and VBA Program Settings\" & App & "\" & section)
            k.Flush()
        End Using
    End Sub

    ' A setting as another process left it on disk (this process keeps its own copy in memory).
    Function SettingOnDisk(section As String, key As String) As String
        Dim f = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), ".mono", "registry", "CurrentUser", "software", "vb and vba program settings", LCase(App), LCase(section), "values.xml")
        If Not File.Exists(f) Then Return Nothing
        For Each v In XDocument.Load(f).Root.Elements("value")
            If v.Attribute("name").Value = key Then Return v.Value
        Next
        Return Nothing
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
