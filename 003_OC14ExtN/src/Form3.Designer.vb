<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Action = New System.Windows.Forms.TextBox()
        Me.txtSearchSpec = New System.Windows.Forms.TextBox()
        Me.dirPath = New System.Windows.Forms.TextBox()
        Me.SecurityField = New System.Windows.Forms.TextBox()
        Me.GoOn = New System.Windows.Forms.TextBox()
        Me.CancelSearch = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Form3
        '
        Me.ClientSize = New System.Drawing.Size(300, 160)
        Me.Controls.Add(Me.Action)
        Me.Controls.Add(Me.txtSearchSpec)
        Me.Controls.Add(Me.dirPath)
        Me.Controls.Add(Me.SecurityField)
        Me.Controls.Add(Me.GoOn)
        Me.Controls.Add(Me.CancelSearch)
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.Text = "Suche"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Action As System.Windows.Forms.TextBox
    Friend WithEvents txtSearchSpec As System.Windows.Forms.TextBox
    Friend WithEvents dirPath As System.Windows.Forms.TextBox
    Friend WithEvents SecurityField As System.Windows.Forms.TextBox
    Friend WithEvents GoOn As System.Windows.Forms.TextBox
    Friend WithEvents CancelSearch As System.Windows.Forms.TextBox
End Class
