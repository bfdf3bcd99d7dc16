' oc14ext (O1, O4–O7, O10): each tool opened through the start form with its switch.
Public Class ToolsTests

    Private ReadOnly Work As String = NewDir() & "/"

    Public Sub New()
        SaveSetting(App, "boot", "workdir", Work)
        For Each key In {"ascii", "textbausteine", "notizen", "download"}
            SaveSetting(App, "timestamp", key, "")
        Next
    End Sub

    Private Function Tools() As OC14Ext_N.My.MyProject.MyForms
        Return OC14Ext_N.My.MyProject.Forms
    End Function

    ' As at start: the hidden start form reads the switch and opens the tool.
    Private Sub Start(switch As String)
        Tools.Form1.Switch = switch
        Tools.Form1.Show()
    End Sub

    <Fact>
    Sub AsciiShowsTheCodeOfAClickedTile()
        Start("/ascii")
        Dim f = Tools.Form10
        Assert.True(f.Visible)
        Assert.Equal("A", f.A065.Text)
        Raise(f.A065, "OnMouseDown", New Windows.Forms.MouseEventArgs(Windows.Forms.MouseButtons.Left, 1, 5, 5, 0))
        Assert.Equal("ASCII-Code: 65", f.Label1.Text)
        f.Close()
    End Sub

End Class
