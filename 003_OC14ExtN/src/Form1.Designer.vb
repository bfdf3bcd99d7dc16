<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Timer3
        '
        Me.Timer3.Interval = 7000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(217, 92)
        ' The icon is kept as its bytes: a resource of that kind needs no resource-reader redirect
        ' from oc14ext.exe.config, which Mono does not find when VELLETEC starts this program by
        ' a path with "\".
        Me.Icon = New System.Drawing.Icon(New System.IO.MemoryStream(CType(resources.GetObject("$this.Icon"), Byte())))
        Me.Name = "Form1"
        Me.Opacity = 0.0R
        Me.ShowInTaskbar = False
        Me.Text = "Operation Center"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class
