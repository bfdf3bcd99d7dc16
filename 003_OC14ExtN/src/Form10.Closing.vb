Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    Private Sub Form10_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors are ignored so Application.Exit still runs if DeleteSetting throws, as it does
        ' when the key is absent.
        On Error Resume Next
        Timer2.Enabled = False
        ' Only the value 1 keeps the stored timestamp; any other value, including an unset
        ' otherInstance, deletes it.
        If otherInstance = 1 Then
        Else
            DeleteSetting("Operation Center Platform", "timestamp", "ascii")
        End If
        ' Ends the whole application, not just this window.
        Application.Exit()
    End Sub

End Class
