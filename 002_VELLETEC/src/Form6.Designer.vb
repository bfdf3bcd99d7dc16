<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.weltzeitCopy = New System.Windows.Forms.Label
        Me.LabelSYD = New System.Windows.Forms.Label
        Me.LabelPEK = New System.Windows.Forms.Label
        Me.LabelMOS = New System.Windows.Forms.Label
        Me.LabelKAP = New System.Windows.Forms.Label
        Me.LabelLND = New System.Windows.Forms.Label
        Me.LabelRIO = New System.Windows.Forms.Label
        Me.LabelNYC = New System.Windows.Forms.Label
        Me.LabelLAN = New System.Windows.Forms.Label
        Me.LabelANC = New System.Windows.Forms.Label
        Me.WeltzeitLAN = New System.Windows.Forms.Label
        Me.WeltzeitPEK = New System.Windows.Forms.Label
        Me.WeltzeitKAP = New System.Windows.Forms.Label
        Me.WeltzeitLND = New System.Windows.Forms.Label
        Me.WeltzeitNYC = New System.Windows.Forms.Label
        Me.WeltzeitRIO = New System.Windows.Forms.Label
        Me.WeltzeitMOS = New System.Windows.Forms.Label
        Me.WeltzeitANC = New System.Windows.Forms.Label
        Me.WeltzeitSYD = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Uhr = New System.Windows.Forms.PictureBox
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4.SuspendLayout()
        CType(Me.Uhr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.weltzeitCopy)
        Me.Panel4.Controls.Add(Me.LabelSYD)
        Me.Panel4.Controls.Add(Me.LabelPEK)
        Me.Panel4.Controls.Add(Me.LabelMOS)
        Me.Panel4.Controls.Add(Me.LabelKAP)
        Me.Panel4.Controls.Add(Me.LabelLND)
        Me.Panel4.Controls.Add(Me.LabelRIO)
        Me.Panel4.Controls.Add(Me.LabelNYC)
        Me.Panel4.Controls.Add(Me.LabelLAN)
        Me.Panel4.Controls.Add(Me.LabelANC)
        Me.Panel4.Controls.Add(Me.WeltzeitLAN)
        Me.Panel4.Controls.Add(Me.WeltzeitPEK)
        Me.Panel4.Controls.Add(Me.WeltzeitKAP)
        Me.Panel4.Controls.Add(Me.WeltzeitLND)
        Me.Panel4.Controls.Add(Me.WeltzeitNYC)
        Me.Panel4.Controls.Add(Me.WeltzeitRIO)
        Me.Panel4.Controls.Add(Me.WeltzeitMOS)
        Me.Panel4.Controls.Add(Me.WeltzeitANC)
        Me.Panel4.Controls.Add(Me.WeltzeitSYD)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(80, 48)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1116, 544)
        Me.Panel4.TabIndex = 5
        '
        'weltzeitCopy
        '
        Me.weltzeitCopy.AutoSize = True
        Me.weltzeitCopy.BackColor = System.Drawing.Color.Transparent
        Me.weltzeitCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.weltzeitCopy.ForeColor = System.Drawing.Color.White
        Me.weltzeitCopy.Location = New System.Drawing.Point(781, 193)
        Me.weltzeitCopy.Name = "weltzeitCopy"
        Me.weltzeitCopy.Size = New System.Drawing.Size(20, 24)
        Me.weltzeitCopy.TabIndex = 21
        Me.weltzeitCopy.Text = "0"
        Me.weltzeitCopy.Visible = False
        '
        'LabelSYD
        '
        Me.LabelSYD.AutoSize = True
        Me.LabelSYD.BackColor = System.Drawing.Color.Transparent
        Me.LabelSYD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSYD.ForeColor = System.Drawing.Color.White
        Me.LabelSYD.Location = New System.Drawing.Point(645, 360)
        Me.LabelSYD.Name = "LabelSYD"
        Me.LabelSYD.Size = New System.Drawing.Size(42, 13)
        Me.LabelSYD.TabIndex = 28
        Me.LabelSYD.Text = "Sydney"
        Me.LabelSYD.Visible = False
        '
        'LabelPEK
        '
        Me.LabelPEK.AutoSize = True
        Me.LabelPEK.BackColor = System.Drawing.Color.Transparent
        Me.LabelPEK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPEK.ForeColor = System.Drawing.Color.White
        Me.LabelPEK.Location = New System.Drawing.Point(645, 343)
        Me.LabelPEK.Name = "LabelPEK"
        Me.LabelPEK.Size = New System.Drawing.Size(40, 13)
        Me.LabelPEK.TabIndex = 27
        Me.LabelPEK.Text = "Peking"
        Me.LabelPEK.Visible = False
        '
        'LabelMOS
        '
        Me.LabelMOS.AutoSize = True
        Me.LabelMOS.BackColor = System.Drawing.Color.Transparent
        Me.LabelMOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMOS.ForeColor = System.Drawing.Color.White
        Me.LabelMOS.Location = New System.Drawing.Point(645, 328)
        Me.LabelMOS.Name = "LabelMOS"
        Me.LabelMOS.Size = New System.Drawing.Size(45, 13)
        Me.LabelMOS.TabIndex = 26
        Me.LabelMOS.Text = "Moskau"
        Me.LabelMOS.Visible = False
        '
        'LabelKAP
        '
        Me.LabelKAP.AutoSize = True
        Me.LabelKAP.BackColor = System.Drawing.Color.Transparent
        Me.LabelKAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKAP.ForeColor = System.Drawing.Color.White
        Me.LabelKAP.Location = New System.Drawing.Point(643, 310)
        Me.LabelKAP.Name = "LabelKAP"
        Me.LabelKAP.Size = New System.Drawing.Size(49, 13)
        Me.LabelKAP.TabIndex = 25
        Me.LabelKAP.Text = "Kapstadt"
        Me.LabelKAP.Visible = False
        '
        'LabelLND
        '
        Me.LabelLND.AutoSize = True
        Me.LabelLND.BackColor = System.Drawing.Color.Transparent
        Me.LabelLND.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLND.ForeColor = System.Drawing.Color.White
        Me.LabelLND.Location = New System.Drawing.Point(645, 293)
        Me.LabelLND.Name = "LabelLND"
        Me.LabelLND.Size = New System.Drawing.Size(43, 13)
        Me.LabelLND.TabIndex = 24
        Me.LabelLND.Text = "London"
        Me.LabelLND.Visible = False
        '
        'LabelRIO
        '
        Me.LabelRIO.AutoSize = True
        Me.LabelRIO.BackColor = System.Drawing.Color.Transparent
        Me.LabelRIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRIO.ForeColor = System.Drawing.Color.White
        Me.LabelRIO.Location = New System.Drawing.Point(578, 341)
        Me.LabelRIO.Name = "LabelRIO"
        Me.LabelRIO.Size = New System.Drawing.Size(75, 13)
        Me.LabelRIO.TabIndex = 23
        Me.LabelRIO.Text = "Rio de Janiero"
        Me.LabelRIO.Visible = False
        '
        'LabelNYC
        '
        Me.LabelNYC.AutoSize = True
        Me.LabelNYC.BackColor = System.Drawing.Color.Transparent
        Me.LabelNYC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNYC.ForeColor = System.Drawing.Color.White
        Me.LabelNYC.Location = New System.Drawing.Point(578, 322)
        Me.LabelNYC.Name = "LabelNYC"
        Me.LabelNYC.Size = New System.Drawing.Size(74, 13)
        Me.LabelNYC.TabIndex = 22
        Me.LabelNYC.Text = "New York City"
        Me.LabelNYC.Visible = False
        '
        'LabelLAN
        '
        Me.LabelLAN.AutoSize = True
        Me.LabelLAN.BackColor = System.Drawing.Color.Transparent
        Me.LabelLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLAN.ForeColor = System.Drawing.Color.White
        Me.LabelLAN.Location = New System.Drawing.Point(578, 305)
        Me.LabelLAN.Name = "LabelLAN"
        Me.LabelLAN.Size = New System.Drawing.Size(65, 13)
        Me.LabelLAN.TabIndex = 21
        Me.LabelLAN.Text = "Los Angeles"
        Me.LabelLAN.Visible = False
        '
        'LabelANC
        '
        Me.LabelANC.AutoSize = True
        Me.LabelANC.BackColor = System.Drawing.Color.Transparent
        Me.LabelANC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelANC.ForeColor = System.Drawing.Color.White
        Me.LabelANC.Location = New System.Drawing.Point(580, 287)
        Me.LabelANC.Name = "LabelANC"
        Me.LabelANC.Size = New System.Drawing.Size(59, 13)
        Me.LabelANC.TabIndex = 20
        Me.LabelANC.Text = "Anchorage"
        Me.LabelANC.Visible = False
        '
        'WeltzeitLAN
        '
        Me.WeltzeitLAN.AutoSize = True
        Me.WeltzeitLAN.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitLAN.ForeColor = System.Drawing.Color.White
        Me.WeltzeitLAN.Location = New System.Drawing.Point(52, 74)
        Me.WeltzeitLAN.Name = "WeltzeitLAN"
        Me.WeltzeitLAN.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitLAN.TabIndex = 8
        Me.WeltzeitLAN.Text = "00:00"
        Me.WeltzeitLAN.Visible = False
        '
        'WeltzeitPEK
        '
        Me.WeltzeitPEK.AutoSize = True
        Me.WeltzeitPEK.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitPEK.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitPEK.ForeColor = System.Drawing.Color.White
        Me.WeltzeitPEK.Location = New System.Drawing.Point(296, 92)
        Me.WeltzeitPEK.Name = "WeltzeitPEK"
        Me.WeltzeitPEK.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitPEK.TabIndex = 7
        Me.WeltzeitPEK.Text = "00:00"
        Me.WeltzeitPEK.Visible = False
        '
        'WeltzeitKAP
        '
        Me.WeltzeitKAP.AutoSize = True
        Me.WeltzeitKAP.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitKAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitKAP.ForeColor = System.Drawing.Color.White
        Me.WeltzeitKAP.Location = New System.Drawing.Point(216, 134)
        Me.WeltzeitKAP.Name = "WeltzeitKAP"
        Me.WeltzeitKAP.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitKAP.TabIndex = 6
        Me.WeltzeitKAP.Text = "00:00"
        Me.WeltzeitKAP.Visible = False
        '
        'WeltzeitLND
        '
        Me.WeltzeitLND.AutoSize = True
        Me.WeltzeitLND.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitLND.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitLND.ForeColor = System.Drawing.Color.White
        Me.WeltzeitLND.Location = New System.Drawing.Point(188, 63)
        Me.WeltzeitLND.Name = "WeltzeitLND"
        Me.WeltzeitLND.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitLND.TabIndex = 5
        Me.WeltzeitLND.Text = "00:00"
        Me.WeltzeitLND.Visible = False
        '
        'WeltzeitNYC
        '
        Me.WeltzeitNYC.AutoSize = True
        Me.WeltzeitNYC.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitNYC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitNYC.ForeColor = System.Drawing.Color.White
        Me.WeltzeitNYC.Location = New System.Drawing.Point(115, 65)
        Me.WeltzeitNYC.Name = "WeltzeitNYC"
        Me.WeltzeitNYC.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitNYC.TabIndex = 4
        Me.WeltzeitNYC.Text = "00:00"
        Me.WeltzeitNYC.Visible = False
        '
        'WeltzeitRIO
        '
        Me.WeltzeitRIO.AutoSize = True
        Me.WeltzeitRIO.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitRIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitRIO.ForeColor = System.Drawing.Color.White
        Me.WeltzeitRIO.Location = New System.Drawing.Point(125, 125)
        Me.WeltzeitRIO.Name = "WeltzeitRIO"
        Me.WeltzeitRIO.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitRIO.TabIndex = 3
        Me.WeltzeitRIO.Text = "00:00"
        Me.WeltzeitRIO.Visible = False
        '
        'WeltzeitMOS
        '
        Me.WeltzeitMOS.AutoSize = True
        Me.WeltzeitMOS.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitMOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitMOS.ForeColor = System.Drawing.Color.White
        Me.WeltzeitMOS.Location = New System.Drawing.Point(245, 60)
        Me.WeltzeitMOS.Name = "WeltzeitMOS"
        Me.WeltzeitMOS.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitMOS.TabIndex = 2
        Me.WeltzeitMOS.Text = "00:00"
        Me.WeltzeitMOS.Visible = False
        '
        'WeltzeitANC
        '
        Me.WeltzeitANC.AutoSize = True
        Me.WeltzeitANC.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitANC.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitANC.ForeColor = System.Drawing.Color.White
        Me.WeltzeitANC.Location = New System.Drawing.Point(13, 44)
        Me.WeltzeitANC.Name = "WeltzeitANC"
        Me.WeltzeitANC.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitANC.TabIndex = 1
        Me.WeltzeitANC.Text = "00:00"
        Me.WeltzeitANC.Visible = False
        '
        'WeltzeitSYD
        '
        Me.WeltzeitSYD.AutoSize = True
        Me.WeltzeitSYD.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitSYD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeltzeitSYD.ForeColor = System.Drawing.Color.White
        Me.WeltzeitSYD.Location = New System.Drawing.Point(372, 125)
        Me.WeltzeitSYD.Name = "WeltzeitSYD"
        Me.WeltzeitSYD.Size = New System.Drawing.Size(55, 24)
        Me.WeltzeitSYD.TabIndex = 0
        Me.WeltzeitSYD.Text = "00:00"
        Me.WeltzeitSYD.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(150, 577)
        Me.Label1.MaximumSize = New System.Drawing.Size(984, 72)
        Me.Label1.MinimumSize = New System.Drawing.Size(984, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(984, 70)
        Me.Label1.TabIndex = 6
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(438, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 11)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "(c)"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.LinkLabel15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.LinkLabel15.Location = New System.Drawing.Point(497, 2)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(21, 11)
        Me.LinkLabel15.TabIndex = 17
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "Link"
        Me.LinkLabel15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(160, Byte), Integer))
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(580, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 11)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "#"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(-1000, -500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 30)
        Me.Button1.TabIndex = 19
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 35
        '
        'Uhr
        '
        Me.Uhr.Location = New System.Drawing.Point(5, 5)
        Me.Uhr.Name = "Uhr"
        Me.Uhr.Size = New System.Drawing.Size(66, 66)
        Me.Uhr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Uhr.TabIndex = 20
        Me.Uhr.TabStop = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(1276, 652)
        Me.ControlBox = False
        Me.Controls.Add(Me.Uhr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel15)
        Me.Controls.Add(Me.Panel4)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form6"
        Me.Opacity = 0.9
        Me.Padding = New System.Windows.Forms.Padding(80, 48, 80, 60)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.Uhr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents WeltzeitLAN As System.Windows.Forms.Label
    Friend WithEvents WeltzeitPEK As System.Windows.Forms.Label
    Friend WithEvents WeltzeitKAP As System.Windows.Forms.Label
    Friend WithEvents WeltzeitLND As System.Windows.Forms.Label
    Friend WithEvents WeltzeitNYC As System.Windows.Forms.Label
    Friend WithEvents WeltzeitRIO As System.Windows.Forms.Label
    Friend WithEvents WeltzeitMOS As System.Windows.Forms.Label
    Friend WithEvents WeltzeitANC As System.Windows.Forms.Label
    Friend WithEvents WeltzeitSYD As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents LabelSYD As System.Windows.Forms.Label
    Friend WithEvents LabelPEK As System.Windows.Forms.Label
    Friend WithEvents LabelMOS As System.Windows.Forms.Label
    Friend WithEvents LabelKAP As System.Windows.Forms.Label
    Friend WithEvents LabelLND As System.Windows.Forms.Label
    Friend WithEvents LabelRIO As System.Windows.Forms.Label
    Friend WithEvents LabelNYC As System.Windows.Forms.Label
    Friend WithEvents LabelLAN As System.Windows.Forms.Label
    Friend WithEvents LabelANC As System.Windows.Forms.Label
    Friend WithEvents Uhr As System.Windows.Forms.PictureBox
    Friend WithEvents weltzeitCopy As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class
