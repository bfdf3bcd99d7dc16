<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Me.mapCalc = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'mapCalc
        '
        Me.mapCalc.Location = New System.Drawing.Point(0, 40)
        Me.mapCalc.Name = "mapCalc"
        Me.mapCalc.Size = New System.Drawing.Size(460, 260)
        Me.mapCalc.TabIndex = 0
        '
        'Form8
        '
        Me.ClientSize = New System.Drawing.Size(460, 300)
        Me.Controls.Add(Me.mapCalc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form8"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mapCalc As System.Windows.Forms.Panel
End Class
