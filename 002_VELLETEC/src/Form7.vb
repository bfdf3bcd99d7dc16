''' <summary>
''' The order notice that Form1.orderNotice shows in the trial version: the disk-space notice's
''' window with its own text.
''' </summary>
Public Class Form7
    Inherits Form4

    Public Sub New()
        MyBase.New()
        Label13.Text = "Sie verwenden eine Testversion von Operation Center. Die Vollversion können Sie jederzeit bestellen."
    End Sub

End Class
