Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.WeltzeitANC = New System.Windows.Forms.Label()
        Me.WeltzeitLAN = New System.Windows.Forms.Label()
        Me.WeltzeitNYC = New System.Windows.Forms.Label()
        Me.WeltzeitRIO = New System.Windows.Forms.Label()
        Me.WeltzeitLND = New System.Windows.Forms.Label()
        Me.WeltzeitKAP = New System.Windows.Forms.Label()
        Me.WeltzeitMOS = New System.Windows.Forms.Label()
        Me.WeltzeitPEK = New System.Windows.Forms.Label()
        Me.WeltzeitSYD = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Uhr = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Meldungen = New System.Windows.Forms.ListBox()
        Me.mirror = New System.Windows.Forms.LinkLabel()
        Me.mirror2 = New System.Windows.Forms.Label()
        Me.mirror3 = New System.Windows.Forms.Label()
        Me.mirror4 = New System.Windows.Forms.Label()
        Me.mirror5 = New System.Windows.Forms.Label()
        Me.Size_Measure = New System.Windows.Forms.PictureBox()
        Me.Verlauf = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tabBegin = New System.Windows.Forms.LinkLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Uhr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Size_Measure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Verlauf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LinkLabel15)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(460, 262)
        Me.Panel1.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(460, 1)
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(0, 261)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(460, 1)
        Me.PictureBox3.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular)
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(459, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 11)
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.WeltzeitANC)
        Me.Panel4.Controls.Add(Me.WeltzeitLAN)
        Me.Panel4.Controls.Add(Me.WeltzeitNYC)
        Me.Panel4.Controls.Add(Me.WeltzeitRIO)
        Me.Panel4.Controls.Add(Me.WeltzeitLND)
        Me.Panel4.Controls.Add(Me.WeltzeitKAP)
        Me.Panel4.Controls.Add(Me.WeltzeitMOS)
        Me.Panel4.Controls.Add(Me.WeltzeitPEK)
        Me.Panel4.Controls.Add(Me.WeltzeitSYD)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Location = New System.Drawing.Point(5, 15)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(450, 212)
        Me.Panel4.TabIndex = 2
        '
        'WeltzeitANC
        '
        Me.WeltzeitANC.AutoSize = True
        Me.WeltzeitANC.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitANC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitANC.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitANC.Location = New System.Drawing.Point(13, 44)
        Me.WeltzeitANC.Name = "WeltzeitANC"
        Me.WeltzeitANC.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitANC.Text = "00:00"
        Me.WeltzeitANC.Visible = False
        '
        'WeltzeitLAN
        '
        Me.WeltzeitLAN.AutoSize = True
        Me.WeltzeitLAN.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitLAN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitLAN.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitLAN.Location = New System.Drawing.Point(52, 74)
        Me.WeltzeitLAN.Name = "WeltzeitLAN"
        Me.WeltzeitLAN.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitLAN.Text = "00:00"
        Me.WeltzeitLAN.Visible = False
        '
        'WeltzeitNYC
        '
        Me.WeltzeitNYC.AutoSize = True
        Me.WeltzeitNYC.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitNYC.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitNYC.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitNYC.Location = New System.Drawing.Point(115, 65)
        Me.WeltzeitNYC.Name = "WeltzeitNYC"
        Me.WeltzeitNYC.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitNYC.Text = "00:00"
        Me.WeltzeitNYC.Visible = False
        '
        'WeltzeitRIO
        '
        Me.WeltzeitRIO.AutoSize = True
        Me.WeltzeitRIO.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitRIO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitRIO.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitRIO.Location = New System.Drawing.Point(125, 125)
        Me.WeltzeitRIO.Name = "WeltzeitRIO"
        Me.WeltzeitRIO.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitRIO.Text = "00:00"
        Me.WeltzeitRIO.Visible = False
        '
        'WeltzeitLND
        '
        Me.WeltzeitLND.AutoSize = True
        Me.WeltzeitLND.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitLND.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitLND.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitLND.Location = New System.Drawing.Point(188, 63)
        Me.WeltzeitLND.Name = "WeltzeitLND"
        Me.WeltzeitLND.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitLND.Text = "00:00"
        Me.WeltzeitLND.Visible = False
        '
        'WeltzeitKAP
        '
        Me.WeltzeitKAP.AutoSize = True
        Me.WeltzeitKAP.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitKAP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitKAP.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitKAP.Location = New System.Drawing.Point(216, 134)
        Me.WeltzeitKAP.Name = "WeltzeitKAP"
        Me.WeltzeitKAP.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitKAP.Text = "00:00"
        Me.WeltzeitKAP.Visible = False
        '
        'WeltzeitMOS
        '
        Me.WeltzeitMOS.AutoSize = True
        Me.WeltzeitMOS.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitMOS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitMOS.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitMOS.Location = New System.Drawing.Point(245, 60)
        Me.WeltzeitMOS.Name = "WeltzeitMOS"
        Me.WeltzeitMOS.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitMOS.Text = "00:00"
        Me.WeltzeitMOS.Visible = False
        '
        'WeltzeitPEK
        '
        Me.WeltzeitPEK.AutoSize = True
        Me.WeltzeitPEK.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitPEK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitPEK.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitPEK.Location = New System.Drawing.Point(296, 92)
        Me.WeltzeitPEK.Name = "WeltzeitPEK"
        Me.WeltzeitPEK.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitPEK.Text = "00:00"
        Me.WeltzeitPEK.Visible = False
        '
        'WeltzeitSYD
        '
        Me.WeltzeitSYD.AutoSize = True
        Me.WeltzeitSYD.BackColor = System.Drawing.Color.Transparent
        Me.WeltzeitSYD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.WeltzeitSYD.ForeColor = System.Drawing.Color.Yellow
        Me.WeltzeitSYD.Location = New System.Drawing.Point(372, 125)
        Me.WeltzeitSYD.Name = "WeltzeitSYD"
        Me.WeltzeitSYD.Size = New System.Drawing.Size(35, 13)
        Me.WeltzeitSYD.Text = "00:00"
        Me.WeltzeitSYD.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(420, 228)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 11)
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel15.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular)
        Me.LinkLabel15.Location = New System.Drawing.Point(459, 228)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(0, 11)
        Me.LinkLabel15.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoEllipsis = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(450, 18)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Uhr)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 262)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(460, 100)
        Me.Panel5.TabIndex = 4
        '
        'Uhr
        '
        Me.Uhr.BackColor = System.Drawing.Color.Transparent
        Me.Uhr.Location = New System.Drawing.Point(40, 5)
        Me.Uhr.Name = "Uhr"
        Me.Uhr.Size = New System.Drawing.Size(90, 90)
        Me.Uhr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Uhr.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Location = New System.Drawing.Point(170, 25)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(270, 50)
        Me.Panel6.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(270, 25)
        Me.Label3.Text = "HDD:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(0, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(270, 25)
        Me.Label4.Text = "RAM:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.CheckBox1)
        Me.Panel7.Controls.Add(Me.Panel2)
        Me.Panel7.Controls.Add(Me.Panel3)
        Me.Panel7.Controls.Add(Me.LinkLabel13)
        Me.Panel7.Controls.Add(Me.LinkLabel1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 362)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(460, 178)
        Me.Panel7.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(10, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(215, 22)
        Me.Label5.Text = "Zuletzt verwendete Dokumente"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(235, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(215, 22)
        Me.Label6.Text = "Dateisuche"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LinkLabel11)
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Controls.Add(Me.LinkLabel3)
        Me.Panel2.Controls.Add(Me.LinkLabel5)
        Me.Panel2.Controls.Add(Me.LinkLabel9)
        Me.Panel2.Controls.Add(Me.LinkLabel10)
        Me.Panel2.Location = New System.Drawing.Point(10, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(215, 108)
        Me.Panel2.TabIndex = 7
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel11.TabIndex = 0
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Operation Center"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 18)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel2.TabIndex = 1
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Editor"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(0, 36)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel3.TabIndex = 2
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Fotoverwaltung"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(0, 54)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel5.TabIndex = 3
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Zwischenablage"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Location = New System.Drawing.Point(0, 72)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel9.TabIndex = 4
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "CD-Player"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Location = New System.Drawing.Point(0, 90)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel10.TabIndex = 5
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Kartendienst"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LinkLabel4)
        Me.Panel3.Controls.Add(Me.LinkLabel6)
        Me.Panel3.Controls.Add(Me.LinkLabel7)
        Me.Panel3.Controls.Add(Me.LinkLabel8)
        Me.Panel3.Controls.Add(Me.LinkLabel12)
        Me.Panel3.Controls.Add(Me.LinkLabel14)
        Me.Panel3.Location = New System.Drawing.Point(235, 34)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(215, 108)
        Me.Panel3.TabIndex = 8
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel4.TabIndex = 0
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "ASCII-Tabelle"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(0, 18)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel6.TabIndex = 1
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Notizzettel"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(0, 36)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel7.TabIndex = 2
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Bildschirmfoto"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(0, 54)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel8.TabIndex = 3
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "Farbwähler"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Location = New System.Drawing.Point(0, 72)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel12.TabIndex = 4
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "Textbausteine"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Location = New System.Drawing.Point(0, 90)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(100, 13)
        Me.LinkLabel14.TabIndex = 5
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Download-Manager"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(10, 150)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(170, 17)
        Me.CheckBox1.TabIndex = 9
        Me.CheckBox1.Text = "Beim Systemstart ausführen"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Location = New System.Drawing.Point(290, 152)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(75, 13)
        Me.LinkLabel13.TabIndex = 10
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Einstellungen"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(390, 152)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(50, 13)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Wartung"
        '
        'Meldungen
        '
        Me.Meldungen.FormattingEnabled = True
        Me.Meldungen.Location = New System.Drawing.Point(10, 545)
        Me.Meldungen.Name = "Meldungen"
        Me.Meldungen.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.Meldungen.Size = New System.Drawing.Size(120, 30)
        Me.Meldungen.TabIndex = 12
        Me.Meldungen.Visible = False
        '
        'mirror
        '
        Me.mirror.AutoSize = True
        Me.mirror.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular)
        Me.mirror.Location = New System.Drawing.Point(140, 545)
        Me.mirror.Name = "mirror"
        Me.mirror.Size = New System.Drawing.Size(0, 16)
        Me.mirror.Visible = False
        '
        'mirror2
        '
        Me.mirror2.AutoSize = True
        Me.mirror2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.mirror2.Location = New System.Drawing.Point(140, 545)
        Me.mirror2.Name = "mirror2"
        Me.mirror2.Size = New System.Drawing.Size(0, 16)
        Me.mirror2.Visible = False
        '
        'mirror3
        '
        Me.mirror3.AutoSize = True
        Me.mirror3.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.mirror3.Location = New System.Drawing.Point(140, 545)
        Me.mirror3.Name = "mirror3"
        Me.mirror3.Size = New System.Drawing.Size(0, 25)
        Me.mirror3.Visible = False
        '
        'mirror4
        '
        Me.mirror4.AutoSize = True
        Me.mirror4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular)
        Me.mirror4.Location = New System.Drawing.Point(140, 545)
        Me.mirror4.Name = "mirror4"
        Me.mirror4.Size = New System.Drawing.Size(0, 16)
        Me.mirror4.Visible = False
        '
        'mirror5
        '
        Me.mirror5.AutoSize = True
        Me.mirror5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.mirror5.Location = New System.Drawing.Point(140, 545)
        Me.mirror5.Name = "mirror5"
        Me.mirror5.Size = New System.Drawing.Size(0, 23)
        Me.mirror5.Visible = False
        '
        'Size_Measure
        '
        Me.Size_Measure.Location = New System.Drawing.Point(200, 545)
        Me.Size_Measure.Name = "Size_Measure"
        Me.Size_Measure.Size = New System.Drawing.Size(120, 90)
        Me.Size_Measure.TabStop = False
        Me.Size_Measure.Visible = False
        '
        'Verlauf
        '
        Me.Verlauf.Image = CType(resources.GetObject("Verlauf.Image"), System.Drawing.Image)
        Me.Verlauf.Location = New System.Drawing.Point(330, 545)
        Me.Verlauf.Name = "Verlauf"
        Me.Verlauf.Size = New System.Drawing.Size(16, 16)
        Me.Verlauf.TabStop = False
        Me.Verlauf.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(350, 545)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(-200, -200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Minimieren"
        '
        'tabBegin
        '
        Me.tabBegin.AutoSize = True
        Me.tabBegin.Location = New System.Drawing.Point(-200, -200)
        Me.tabBegin.Name = "tabBegin"
        Me.tabBegin.Size = New System.Drawing.Size(0, 13)
        Me.tabBegin.TabIndex = 0
        Me.tabBegin.TabStop = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'Timer9
        '
        Me.Timer9.Interval = 10000
        '
        'Timer10
        '
        Me.Timer10.Enabled = True
        Me.Timer10.Interval = 60000
        '
        'Timer11
        '
        Me.Timer11.Interval = 1000
        '
        'Timer12
        '
        Me.Timer12.Interval = 5000
        '
        'Timer13
        '
        Me.Timer13.Interval = 5000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(248, 248, 248)
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(460, 540)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Meldungen)
        Me.Controls.Add(Me.mirror)
        Me.Controls.Add(Me.mirror2)
        Me.Controls.Add(Me.mirror3)
        Me.Controls.Add(Me.mirror4)
        Me.Controls.Add(Me.mirror5)
        Me.Controls.Add(Me.Size_Measure)
        Me.Controls.Add(Me.Verlauf)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.tabBegin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Operation Center Schnellzugriff"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Uhr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Size_Measure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Verlauf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Meldungen As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents mirror As System.Windows.Forms.LinkLabel
    Friend WithEvents mirror2 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents WeltzeitSYD As System.Windows.Forms.Label
    Friend WithEvents WeltzeitANC As System.Windows.Forms.Label
    Friend WithEvents WeltzeitMOS As System.Windows.Forms.Label
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents WeltzeitNYC As System.Windows.Forms.Label
    Friend WithEvents WeltzeitRIO As System.Windows.Forms.Label
    Friend WithEvents WeltzeitLND As System.Windows.Forms.Label
    Friend WithEvents WeltzeitKAP As System.Windows.Forms.Label
    Friend WithEvents WeltzeitPEK As System.Windows.Forms.Label
    Friend WithEvents WeltzeitLAN As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Uhr As System.Windows.Forms.PictureBox
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
