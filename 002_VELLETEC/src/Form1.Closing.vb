' Handles closing of this form by shutting down the whole application, after telling Form3 to quit
' and removing the per-user startup entry unless CheckBox1 is ticked.
Imports System.Drawing.Imaging
Imports System.Windows
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim quitting = 0

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors are skipped, so a missing Run value still leads on to Application.Exit.
        On Error Resume Next
        ' Mono's Application.Exit below asks this form again; that second call ends here.
        If quitting = 1 Then Exit Sub
        quitting = 1
        Form3.quitForm()
        If CheckBox1.Checked = False Then
            Dim registry As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run")
            registry.DeleteValue("Operation Center Schnellzugriff")
            registry.Close()
        End If
        Application.Exit()
    End Sub
End Class
