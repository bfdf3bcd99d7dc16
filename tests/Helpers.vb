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

    ' Starts a built program the way the main program does; the user's part, if given, runs
    ' while it is open.
    Function RunProgram(exe As String, args As String, Optional env As Dictionary(Of String, String) = Nothing, Optional user As Action = Nothing) As Integer
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, exe) & """ " & args)
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        If env IsNot Nothing Then
            For Each v In env
                psi.EnvironmentVariables(v.Key) = v.Value
            Next
        End If
        Using p = Process.Start(psi)
            If user IsNot Nothing Then
                Try
                    user()
                Catch
                    p.Kill()
                    Throw
                End Try
            End If
            Assert.True(p.WaitForExit(60000), exe & " did not end")
            Return p.ExitCode
        End Using
    End Function

    ' Serves the given paths with their contents on 127.0.0.1 (any other path: 404) until disposed.
    Function Serve(files As Dictionary(Of String, String), ByRef baseUrl As String) As Net.HttpListener
        Dim port = New Random().Next(20000, 60000)
        Dim l As New Net.HttpListener()
        baseUrl = "http://127.0.0.1:" & port & "/"
        l.Prefixes.Add(baseUrl)
        l.Start()
        Dim loopServe As Action = Sub()
                                     Do While l.IsListening
                                         Dim c As Net.HttpListenerContext
                                         Try
                                             c = l.GetContext()
                                         Catch
                                             Exit Do
                                         End Try
                                         Dim body As String = Nothing
                                         If files.TryGetValue(c.Request.Url.AbsolutePath, body) Then
                                             Dim b = Text.Encoding.UTF8.GetBytes(body)
                                             c.Response.OutputStream.Write(b, 0, b.Length)
                                         Else
                                             c.Response.StatusCode = 404
                                         End If
                                         c.Response.Close()
                                     Loop
                                 End Sub
        Threading.Tasks.Task.Run(loopServe)
        Return l
    End Function

    ' oc14ext's forms (default instances), and its start as the program starts: the hidden start
    ' form reads the switch and opens the tool.
    Function Tools() As OC14Ext_N.My.MyProject.MyForms
        Return OC14Ext_N.My.MyProject.Forms
    End Function

    Sub StartTool(switch As String)
        Tools.Form1.Switch = switch
        Tools.Form1.Show()
    End Sub

    ' Waits until another program shows a control whose text fits the pattern (Mono names each
    ' control's X window after its text) and, if asked, clicks it as the user does (xdotool).
    Sub OnScreen(pattern As String, Optional click As Boolean = False)
        Dim ende = Now.AddSeconds(30)
        Do
            Using p = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name """ & pattern & """" & If(click, " mousemove --window %1 5 5 click 1", "")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
                p.WaitForExit()
                If p.ExitCode = 0 Then Exit Sub
            End Using
            Assert.True(Now < ende, pattern & " not shown")
            Threading.Thread.Sleep(200)
        Loop
    End Sub

    ' The shell's explorer.exe on PATH: the suite stand-in behind a script of that name.
    Sub ShellOnPath()
        Dim bin = NewDir()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "suiteapp.exe"), Path.Combine(bin, "explorer.bin"))
        File.WriteAllText(Path.Combine(bin, "explorer.exe"), "#!/bin/sh" & vbLf & "exec mono ""$(dirname ""$0"")/explorer.bin"" ""$@""" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "explorer.exe")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ' A click as the user makes it: the control's own protected On… method raises the event that
    ' the form's private handler listens to.
    Sub Raise(c As Object, method As String, arg As EventArgs)
        c.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {arg})
    End Sub

    Sub ClickLink(l As Windows.Forms.LinkLabel)
        Raise(l, "OnLinkClicked", New Windows.Forms.LinkLabelLinkClickedEventArgs(Nothing, Windows.Forms.MouseButtons.Left))
    End Sub

    ' Answers the next modal window (a MsgBox or a dialog; the innermost when dialogs are
    ' nested) from inside its own message loop and returns its title.
    Function OnNextDialog(answer As Action(Of Windows.Forms.Form)) As Func(Of String)
        Dim title As String = Nothing
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().LastOrDefault(Function(f) f.Modal)
                               If d Is Nothing Then Exit Sub
                               t.Stop()
                               title = d.Text
                               answer(d)
                           End Sub
        t.Start()
        Return Function() title
    End Function

    ' Runs a test's windows on a thread of their own. Mono's Application.Exit posts its quit
    ' message to the queue of the thread that first opened a window; that thread ends here, so
    ' the quit cannot end a later test's dialogs.
    Sub OnOwnThread(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              body()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' Lets the forms' timers and events run until the condition holds.
    Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20)
        Dim ende = Now.AddSeconds(seconds)
        Do Until condition()
            Assert.True(Now < ende, "timed out")
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

End Module
