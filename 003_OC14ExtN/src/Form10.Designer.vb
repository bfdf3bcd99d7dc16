Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.A001 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.KopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.A002 = New System.Windows.Forms.Label()
        Me.A003 = New System.Windows.Forms.Label()
        Me.A004 = New System.Windows.Forms.Label()
        Me.A005 = New System.Windows.Forms.Label()
        Me.A006 = New System.Windows.Forms.Label()
        Me.A007 = New System.Windows.Forms.Label()
        Me.A008 = New System.Windows.Forms.Label()
        Me.A009 = New System.Windows.Forms.Label()
        Me.A010 = New System.Windows.Forms.Label()
        Me.A011 = New System.Windows.Forms.Label()
        Me.A012 = New System.Windows.Forms.Label()
        Me.A013 = New System.Windows.Forms.Label()
        Me.A014 = New System.Windows.Forms.Label()
        Me.A015 = New System.Windows.Forms.Label()
        Me.A016 = New System.Windows.Forms.Label()
        Me.A017 = New System.Windows.Forms.Label()
        Me.A018 = New System.Windows.Forms.Label()
        Me.A019 = New System.Windows.Forms.Label()
        Me.A020 = New System.Windows.Forms.Label()
        Me.A021 = New System.Windows.Forms.Label()
        Me.A022 = New System.Windows.Forms.Label()
        Me.A023 = New System.Windows.Forms.Label()
        Me.A024 = New System.Windows.Forms.Label()
        Me.A025 = New System.Windows.Forms.Label()
        Me.A026 = New System.Windows.Forms.Label()
        Me.A027 = New System.Windows.Forms.Label()
        Me.A028 = New System.Windows.Forms.Label()
        Me.A029 = New System.Windows.Forms.Label()
        Me.A030 = New System.Windows.Forms.Label()
        Me.A033 = New System.Windows.Forms.Label()
        Me.A034 = New System.Windows.Forms.Label()
        Me.A035 = New System.Windows.Forms.Label()
        Me.A036 = New System.Windows.Forms.Label()
        Me.A037 = New System.Windows.Forms.Label()
        Me.A038 = New System.Windows.Forms.Label()
        Me.A039 = New System.Windows.Forms.Label()
        Me.A040 = New System.Windows.Forms.Label()
        Me.A041 = New System.Windows.Forms.Label()
        Me.A042 = New System.Windows.Forms.Label()
        Me.A043 = New System.Windows.Forms.Label()
        Me.A044 = New System.Windows.Forms.Label()
        Me.A045 = New System.Windows.Forms.Label()
        Me.A046 = New System.Windows.Forms.Label()
        Me.A047 = New System.Windows.Forms.Label()
        Me.A048 = New System.Windows.Forms.Label()
        Me.A049 = New System.Windows.Forms.Label()
        Me.A050 = New System.Windows.Forms.Label()
        Me.A051 = New System.Windows.Forms.Label()
        Me.A052 = New System.Windows.Forms.Label()
        Me.A053 = New System.Windows.Forms.Label()
        Me.A054 = New System.Windows.Forms.Label()
        Me.A055 = New System.Windows.Forms.Label()
        Me.A056 = New System.Windows.Forms.Label()
        Me.A057 = New System.Windows.Forms.Label()
        Me.A058 = New System.Windows.Forms.Label()
        Me.A059 = New System.Windows.Forms.Label()
        Me.A060 = New System.Windows.Forms.Label()
        Me.A061 = New System.Windows.Forms.Label()
        Me.A062 = New System.Windows.Forms.Label()
        Me.A063 = New System.Windows.Forms.Label()
        Me.A064 = New System.Windows.Forms.Label()
        Me.A065 = New System.Windows.Forms.Label()
        Me.A066 = New System.Windows.Forms.Label()
        Me.A067 = New System.Windows.Forms.Label()
        Me.A068 = New System.Windows.Forms.Label()
        Me.A069 = New System.Windows.Forms.Label()
        Me.A070 = New System.Windows.Forms.Label()
        Me.A071 = New System.Windows.Forms.Label()
        Me.A072 = New System.Windows.Forms.Label()
        Me.A073 = New System.Windows.Forms.Label()
        Me.A074 = New System.Windows.Forms.Label()
        Me.A075 = New System.Windows.Forms.Label()
        Me.A076 = New System.Windows.Forms.Label()
        Me.A077 = New System.Windows.Forms.Label()
        Me.A078 = New System.Windows.Forms.Label()
        Me.A079 = New System.Windows.Forms.Label()
        Me.A080 = New System.Windows.Forms.Label()
        Me.A081 = New System.Windows.Forms.Label()
        Me.A082 = New System.Windows.Forms.Label()
        Me.A083 = New System.Windows.Forms.Label()
        Me.A084 = New System.Windows.Forms.Label()
        Me.A085 = New System.Windows.Forms.Label()
        Me.A086 = New System.Windows.Forms.Label()
        Me.A087 = New System.Windows.Forms.Label()
        Me.A088 = New System.Windows.Forms.Label()
        Me.A089 = New System.Windows.Forms.Label()
        Me.A090 = New System.Windows.Forms.Label()
        Me.A091 = New System.Windows.Forms.Label()
        Me.A092 = New System.Windows.Forms.Label()
        Me.A093 = New System.Windows.Forms.Label()
        Me.A094 = New System.Windows.Forms.Label()
        Me.A095 = New System.Windows.Forms.Label()
        Me.A096 = New System.Windows.Forms.Label()
        Me.A097 = New System.Windows.Forms.Label()
        Me.A098 = New System.Windows.Forms.Label()
        Me.A099 = New System.Windows.Forms.Label()
        Me.A100 = New System.Windows.Forms.Label()
        Me.A101 = New System.Windows.Forms.Label()
        Me.A102 = New System.Windows.Forms.Label()
        Me.A103 = New System.Windows.Forms.Label()
        Me.A104 = New System.Windows.Forms.Label()
        Me.A105 = New System.Windows.Forms.Label()
        Me.A106 = New System.Windows.Forms.Label()
        Me.A107 = New System.Windows.Forms.Label()
        Me.A108 = New System.Windows.Forms.Label()
        Me.A109 = New System.Windows.Forms.Label()
        Me.A110 = New System.Windows.Forms.Label()
        Me.A111 = New System.Windows.Forms.Label()
        Me.A112 = New System.Windows.Forms.Label()
        Me.A113 = New System.Windows.Forms.Label()
        Me.A114 = New System.Windows.Forms.Label()
        Me.A115 = New System.Windows.Forms.Label()
        Me.A116 = New System.Windows.Forms.Label()
        Me.A117 = New System.Windows.Forms.Label()
        Me.A118 = New System.Windows.Forms.Label()
        Me.A119 = New System.Windows.Forms.Label()
        Me.A120 = New System.Windows.Forms.Label()
        Me.A121 = New System.Windows.Forms.Label()
        Me.A122 = New System.Windows.Forms.Label()
        Me.A123 = New System.Windows.Forms.Label()
        Me.A124 = New System.Windows.Forms.Label()
        Me.A125 = New System.Windows.Forms.Label()
        Me.A126 = New System.Windows.Forms.Label()
        Me.A127 = New System.Windows.Forms.Label()
        Me.A128 = New System.Windows.Forms.Label()
        Me.A129 = New System.Windows.Forms.Label()
        Me.A130 = New System.Windows.Forms.Label()
        Me.A131 = New System.Windows.Forms.Label()
        Me.A132 = New System.Windows.Forms.Label()
        Me.A133 = New System.Windows.Forms.Label()
        Me.A134 = New System.Windows.Forms.Label()
        Me.A135 = New System.Windows.Forms.Label()
        Me.A136 = New System.Windows.Forms.Label()
        Me.A137 = New System.Windows.Forms.Label()
        Me.A138 = New System.Windows.Forms.Label()
        Me.A139 = New System.Windows.Forms.Label()
        Me.A140 = New System.Windows.Forms.Label()
        Me.A141 = New System.Windows.Forms.Label()
        Me.A142 = New System.Windows.Forms.Label()
        Me.A143 = New System.Windows.Forms.Label()
        Me.A144 = New System.Windows.Forms.Label()
        Me.A145 = New System.Windows.Forms.Label()
        Me.A146 = New System.Windows.Forms.Label()
        Me.A147 = New System.Windows.Forms.Label()
        Me.A148 = New System.Windows.Forms.Label()
        Me.A149 = New System.Windows.Forms.Label()
        Me.A150 = New System.Windows.Forms.Label()
        Me.A151 = New System.Windows.Forms.Label()
        Me.A152 = New System.Windows.Forms.Label()
        Me.A153 = New System.Windows.Forms.Label()
        Me.A154 = New System.Windows.Forms.Label()
        Me.A155 = New System.Windows.Forms.Label()
        Me.A156 = New System.Windows.Forms.Label()
        Me.A157 = New System.Windows.Forms.Label()
        Me.A158 = New System.Windows.Forms.Label()
        Me.A159 = New System.Windows.Forms.Label()
        Me.A160 = New System.Windows.Forms.Label()
        Me.A161 = New System.Windows.Forms.Label()
        Me.A162 = New System.Windows.Forms.Label()
        Me.A163 = New System.Windows.Forms.Label()
        Me.A164 = New System.Windows.Forms.Label()
        Me.A165 = New System.Windows.Forms.Label()
        Me.A166 = New System.Windows.Forms.Label()
        Me.A167 = New System.Windows.Forms.Label()
        Me.A168 = New System.Windows.Forms.Label()
        Me.A169 = New System.Windows.Forms.Label()
        Me.A170 = New System.Windows.Forms.Label()
        Me.A171 = New System.Windows.Forms.Label()
        Me.A172 = New System.Windows.Forms.Label()
        Me.A173 = New System.Windows.Forms.Label()
        Me.A174 = New System.Windows.Forms.Label()
        Me.A175 = New System.Windows.Forms.Label()
        Me.A176 = New System.Windows.Forms.Label()
        Me.A177 = New System.Windows.Forms.Label()
        Me.A178 = New System.Windows.Forms.Label()
        Me.A179 = New System.Windows.Forms.Label()
        Me.A180 = New System.Windows.Forms.Label()
        Me.A181 = New System.Windows.Forms.Label()
        Me.A182 = New System.Windows.Forms.Label()
        Me.A183 = New System.Windows.Forms.Label()
        Me.A184 = New System.Windows.Forms.Label()
        Me.A185 = New System.Windows.Forms.Label()
        Me.A186 = New System.Windows.Forms.Label()
        Me.A187 = New System.Windows.Forms.Label()
        Me.A188 = New System.Windows.Forms.Label()
        Me.A189 = New System.Windows.Forms.Label()
        Me.A190 = New System.Windows.Forms.Label()
        Me.A191 = New System.Windows.Forms.Label()
        Me.A192 = New System.Windows.Forms.Label()
        Me.A193 = New System.Windows.Forms.Label()
        Me.A194 = New System.Windows.Forms.Label()
        Me.A195 = New System.Windows.Forms.Label()
        Me.A196 = New System.Windows.Forms.Label()
        Me.A197 = New System.Windows.Forms.Label()
        Me.A198 = New System.Windows.Forms.Label()
        Me.A199 = New System.Windows.Forms.Label()
        Me.A200 = New System.Windows.Forms.Label()
        Me.A201 = New System.Windows.Forms.Label()
        Me.A202 = New System.Windows.Forms.Label()
        Me.A203 = New System.Windows.Forms.Label()
        Me.A204 = New System.Windows.Forms.Label()
        Me.A205 = New System.Windows.Forms.Label()
        Me.A206 = New System.Windows.Forms.Label()
        Me.A207 = New System.Windows.Forms.Label()
        Me.A208 = New System.Windows.Forms.Label()
        Me.A209 = New System.Windows.Forms.Label()
        Me.A210 = New System.Windows.Forms.Label()
        Me.A211 = New System.Windows.Forms.Label()
        Me.A212 = New System.Windows.Forms.Label()
        Me.A213 = New System.Windows.Forms.Label()
        Me.A214 = New System.Windows.Forms.Label()
        Me.A215 = New System.Windows.Forms.Label()
        Me.A216 = New System.Windows.Forms.Label()
        Me.A217 = New System.Windows.Forms.Label()
        Me.A218 = New System.Windows.Forms.Label()
        Me.A219 = New System.Windows.Forms.Label()
        Me.A220 = New System.Windows.Forms.Label()
        Me.A221 = New System.Windows.Forms.Label()
        Me.A222 = New System.Windows.Forms.Label()
        Me.A223 = New System.Windows.Forms.Label()
        Me.A224 = New System.Windows.Forms.Label()
        Me.A225 = New System.Windows.Forms.Label()
        Me.A226 = New System.Windows.Forms.Label()
        Me.A227 = New System.Windows.Forms.Label()
        Me.A228 = New System.Windows.Forms.Label()
        Me.A229 = New System.Windows.Forms.Label()
        Me.A230 = New System.Windows.Forms.Label()
        Me.A231 = New System.Windows.Forms.Label()
        Me.A232 = New System.Windows.Forms.Label()
        Me.A233 = New System.Windows.Forms.Label()
        Me.A234 = New System.Windows.Forms.Label()
        Me.A235 = New System.Windows.Forms.Label()
        Me.A236 = New System.Windows.Forms.Label()
        Me.A237 = New System.Windows.Forms.Label()
        Me.A238 = New System.Windows.Forms.Label()
        Me.A239 = New System.Windows.Forms.Label()
        Me.A240 = New System.Windows.Forms.Label()
        Me.A241 = New System.Windows.Forms.Label()
        Me.A242 = New System.Windows.Forms.Label()
        Me.A243 = New System.Windows.Forms.Label()
        Me.A244 = New System.Windows.Forms.Label()
        Me.A245 = New System.Windows.Forms.Label()
        Me.A246 = New System.Windows.Forms.Label()
        Me.A247 = New System.Windows.Forms.Label()
        Me.A248 = New System.Windows.Forms.Label()
        Me.A249 = New System.Windows.Forms.Label()
        Me.A250 = New System.Windows.Forms.Label()
        Me.A251 = New System.Windows.Forms.Label()
        Me.A252 = New System.Windows.Forms.Label()
        Me.A253 = New System.Windows.Forms.Label()
        Me.A254 = New System.Windows.Forms.Label()
        Me.A255 = New System.Windows.Forms.Label()
        Me.HiMeasure = New System.Windows.Forms.Panel()
        Me.A032 = New System.Windows.Forms.Label()
        Me.A031 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'A001
        '
        Me.A001.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A001.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A001.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A001.Location = New System.Drawing.Point(11, 12)
        Me.A001.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A001.Name = "A001"
        Me.A001.Size = New System.Drawing.Size(56, 24)
        Me.A001.TabIndex = 0
        Me.A001.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KopierenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(122, 26)
        '
        'KopierenToolStripMenuItem
        '
        Me.KopierenToolStripMenuItem.Name = "KopierenToolStripMenuItem"
        Me.KopierenToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.KopierenToolStripMenuItem.Text = "&Kopieren"
        '
        'A002
        '
        Me.A002.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A002.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A002.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A002.Location = New System.Drawing.Point(11, 12)
        Me.A002.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A002.Name = "A002"
        Me.A002.Size = New System.Drawing.Size(56, 24)
        Me.A002.TabIndex = 0
        Me.A002.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A003
        '
        Me.A003.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A003.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A003.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A003.Location = New System.Drawing.Point(11, 12)
        Me.A003.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A003.Name = "A003"
        Me.A003.Size = New System.Drawing.Size(56, 24)
        Me.A003.TabIndex = 0
        Me.A003.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A004
        '
        Me.A004.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A004.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A004.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A004.Location = New System.Drawing.Point(11, 12)
        Me.A004.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A004.Name = "A004"
        Me.A004.Size = New System.Drawing.Size(56, 24)
        Me.A004.TabIndex = 0
        Me.A004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A005
        '
        Me.A005.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A005.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A005.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A005.Location = New System.Drawing.Point(11, 12)
        Me.A005.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A005.Name = "A005"
        Me.A005.Size = New System.Drawing.Size(56, 24)
        Me.A005.TabIndex = 0
        Me.A005.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A006
        '
        Me.A006.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A006.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A006.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A006.Location = New System.Drawing.Point(11, 12)
        Me.A006.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A006.Name = "A006"
        Me.A006.Size = New System.Drawing.Size(56, 24)
        Me.A006.TabIndex = 0
        Me.A006.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A007
        '
        Me.A007.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A007.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A007.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A007.Location = New System.Drawing.Point(11, 12)
        Me.A007.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A007.Name = "A007"
        Me.A007.Size = New System.Drawing.Size(56, 24)
        Me.A007.TabIndex = 0
        Me.A007.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A008
        '
        Me.A008.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A008.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A008.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A008.Location = New System.Drawing.Point(11, 12)
        Me.A008.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A008.Name = "A008"
        Me.A008.Size = New System.Drawing.Size(56, 24)
        Me.A008.TabIndex = 0
        Me.A008.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A009
        '
        Me.A009.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A009.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A009.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A009.Location = New System.Drawing.Point(11, 12)
        Me.A009.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A009.Name = "A009"
        Me.A009.Size = New System.Drawing.Size(56, 24)
        Me.A009.TabIndex = 0
        Me.A009.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A010
        '
        Me.A010.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A010.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A010.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A010.Location = New System.Drawing.Point(11, 12)
        Me.A010.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A010.Name = "A010"
        Me.A010.Size = New System.Drawing.Size(56, 24)
        Me.A010.TabIndex = 0
        Me.A010.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A011
        '
        Me.A011.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A011.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A011.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A011.Location = New System.Drawing.Point(11, 12)
        Me.A011.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A011.Name = "A011"
        Me.A011.Size = New System.Drawing.Size(56, 24)
        Me.A011.TabIndex = 0
        Me.A011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A012
        '
        Me.A012.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A012.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A012.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A012.Location = New System.Drawing.Point(11, 12)
        Me.A012.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A012.Name = "A012"
        Me.A012.Size = New System.Drawing.Size(56, 24)
        Me.A012.TabIndex = 0
        Me.A012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A013
        '
        Me.A013.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A013.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A013.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A013.Location = New System.Drawing.Point(11, 12)
        Me.A013.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A013.Name = "A013"
        Me.A013.Size = New System.Drawing.Size(56, 24)
        Me.A013.TabIndex = 0
        Me.A013.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A014
        '
        Me.A014.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A014.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A014.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A014.Location = New System.Drawing.Point(11, 12)
        Me.A014.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A014.Name = "A014"
        Me.A014.Size = New System.Drawing.Size(56, 24)
        Me.A014.TabIndex = 0
        Me.A014.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A015
        '
        Me.A015.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A015.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A015.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A015.Location = New System.Drawing.Point(11, 12)
        Me.A015.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A015.Name = "A015"
        Me.A015.Size = New System.Drawing.Size(56, 24)
        Me.A015.TabIndex = 0
        Me.A015.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A016
        '
        Me.A016.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A016.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A016.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A016.Location = New System.Drawing.Point(11, 12)
        Me.A016.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A016.Name = "A016"
        Me.A016.Size = New System.Drawing.Size(56, 24)
        Me.A016.TabIndex = 0
        Me.A016.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A017
        '
        Me.A017.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A017.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A017.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A017.Location = New System.Drawing.Point(11, 12)
        Me.A017.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A017.Name = "A017"
        Me.A017.Size = New System.Drawing.Size(56, 24)
        Me.A017.TabIndex = 0
        Me.A017.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A018
        '
        Me.A018.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A018.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A018.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A018.Location = New System.Drawing.Point(11, 12)
        Me.A018.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A018.Name = "A018"
        Me.A018.Size = New System.Drawing.Size(56, 24)
        Me.A018.TabIndex = 0
        Me.A018.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A019
        '
        Me.A019.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A019.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A019.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A019.Location = New System.Drawing.Point(11, 12)
        Me.A019.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A019.Name = "A019"
        Me.A019.Size = New System.Drawing.Size(56, 24)
        Me.A019.TabIndex = 0
        Me.A019.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A020
        '
        Me.A020.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A020.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A020.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A020.Location = New System.Drawing.Point(11, 12)
        Me.A020.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A020.Name = "A020"
        Me.A020.Size = New System.Drawing.Size(56, 24)
        Me.A020.TabIndex = 0
        Me.A020.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A021
        '
        Me.A021.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A021.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A021.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A021.Location = New System.Drawing.Point(11, 12)
        Me.A021.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A021.Name = "A021"
        Me.A021.Size = New System.Drawing.Size(56, 24)
        Me.A021.TabIndex = 0
        Me.A021.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A022
        '
        Me.A022.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A022.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A022.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A022.Location = New System.Drawing.Point(11, 12)
        Me.A022.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A022.Name = "A022"
        Me.A022.Size = New System.Drawing.Size(56, 24)
        Me.A022.TabIndex = 0
        Me.A022.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A023
        '
        Me.A023.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A023.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A023.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A023.Location = New System.Drawing.Point(11, 12)
        Me.A023.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A023.Name = "A023"
        Me.A023.Size = New System.Drawing.Size(56, 24)
        Me.A023.TabIndex = 0
        Me.A023.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A024
        '
        Me.A024.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A024.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A024.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A024.Location = New System.Drawing.Point(11, 12)
        Me.A024.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A024.Name = "A024"
        Me.A024.Size = New System.Drawing.Size(56, 24)
        Me.A024.TabIndex = 0
        Me.A024.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A025
        '
        Me.A025.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A025.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A025.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A025.Location = New System.Drawing.Point(11, 12)
        Me.A025.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A025.Name = "A025"
        Me.A025.Size = New System.Drawing.Size(56, 24)
        Me.A025.TabIndex = 0
        Me.A025.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A026
        '
        Me.A026.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A026.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A026.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A026.Location = New System.Drawing.Point(11, 12)
        Me.A026.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A026.Name = "A026"
        Me.A026.Size = New System.Drawing.Size(56, 24)
        Me.A026.TabIndex = 0
        Me.A026.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A027
        '
        Me.A027.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A027.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A027.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A027.Location = New System.Drawing.Point(11, 12)
        Me.A027.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A027.Name = "A027"
        Me.A027.Size = New System.Drawing.Size(56, 24)
        Me.A027.TabIndex = 0
        Me.A027.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A028
        '
        Me.A028.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A028.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A028.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A028.Location = New System.Drawing.Point(11, 12)
        Me.A028.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A028.Name = "A028"
        Me.A028.Size = New System.Drawing.Size(56, 24)
        Me.A028.TabIndex = 0
        Me.A028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A029
        '
        Me.A029.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A029.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A029.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A029.Location = New System.Drawing.Point(11, 12)
        Me.A029.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A029.Name = "A029"
        Me.A029.Size = New System.Drawing.Size(56, 24)
        Me.A029.TabIndex = 0
        Me.A029.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A030
        '
        Me.A030.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A030.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A030.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A030.Location = New System.Drawing.Point(11, 12)
        Me.A030.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A030.Name = "A030"
        Me.A030.Size = New System.Drawing.Size(56, 24)
        Me.A030.TabIndex = 0
        Me.A030.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A033
        '
        Me.A033.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A033.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A033.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A033.Location = New System.Drawing.Point(11, 12)
        Me.A033.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A033.Name = "A033"
        Me.A033.Size = New System.Drawing.Size(56, 24)
        Me.A033.TabIndex = 0
        Me.A033.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A034
        '
        Me.A034.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A034.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A034.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A034.Location = New System.Drawing.Point(11, 12)
        Me.A034.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A034.Name = "A034"
        Me.A034.Size = New System.Drawing.Size(56, 24)
        Me.A034.TabIndex = 0
        Me.A034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A035
        '
        Me.A035.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A035.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A035.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A035.Location = New System.Drawing.Point(11, 12)
        Me.A035.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A035.Name = "A035"
        Me.A035.Size = New System.Drawing.Size(56, 24)
        Me.A035.TabIndex = 0
        Me.A035.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A036
        '
        Me.A036.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A036.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A036.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A036.Location = New System.Drawing.Point(11, 12)
        Me.A036.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A036.Name = "A036"
        Me.A036.Size = New System.Drawing.Size(56, 24)
        Me.A036.TabIndex = 0
        Me.A036.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A037
        '
        Me.A037.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A037.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A037.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A037.Location = New System.Drawing.Point(11, 12)
        Me.A037.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A037.Name = "A037"
        Me.A037.Size = New System.Drawing.Size(56, 24)
        Me.A037.TabIndex = 0
        Me.A037.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A038
        '
        Me.A038.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A038.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A038.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A038.Location = New System.Drawing.Point(11, 12)
        Me.A038.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A038.Name = "A038"
        Me.A038.Size = New System.Drawing.Size(56, 24)
        Me.A038.TabIndex = 0
        Me.A038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A039
        '
        Me.A039.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A039.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A039.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A039.Location = New System.Drawing.Point(11, 12)
        Me.A039.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A039.Name = "A039"
        Me.A039.Size = New System.Drawing.Size(56, 24)
        Me.A039.TabIndex = 0
        Me.A039.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A040
        '
        Me.A040.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A040.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A040.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A040.Location = New System.Drawing.Point(11, 12)
        Me.A040.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A040.Name = "A040"
        Me.A040.Size = New System.Drawing.Size(56, 24)
        Me.A040.TabIndex = 0
        Me.A040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A041
        '
        Me.A041.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A041.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A041.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A041.Location = New System.Drawing.Point(11, 12)
        Me.A041.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A041.Name = "A041"
        Me.A041.Size = New System.Drawing.Size(56, 24)
        Me.A041.TabIndex = 0
        Me.A041.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A042
        '
        Me.A042.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A042.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A042.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A042.Location = New System.Drawing.Point(11, 12)
        Me.A042.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A042.Name = "A042"
        Me.A042.Size = New System.Drawing.Size(56, 24)
        Me.A042.TabIndex = 0
        Me.A042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A043
        '
        Me.A043.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A043.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A043.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A043.Location = New System.Drawing.Point(11, 12)
        Me.A043.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A043.Name = "A043"
        Me.A043.Size = New System.Drawing.Size(56, 24)
        Me.A043.TabIndex = 0
        Me.A043.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A044
        '
        Me.A044.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A044.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A044.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A044.Location = New System.Drawing.Point(11, 12)
        Me.A044.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A044.Name = "A044"
        Me.A044.Size = New System.Drawing.Size(56, 24)
        Me.A044.TabIndex = 0
        Me.A044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A045
        '
        Me.A045.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A045.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A045.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A045.Location = New System.Drawing.Point(11, 12)
        Me.A045.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A045.Name = "A045"
        Me.A045.Size = New System.Drawing.Size(56, 24)
        Me.A045.TabIndex = 0
        Me.A045.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A046
        '
        Me.A046.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A046.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A046.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A046.Location = New System.Drawing.Point(11, 12)
        Me.A046.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A046.Name = "A046"
        Me.A046.Size = New System.Drawing.Size(56, 24)
        Me.A046.TabIndex = 0
        Me.A046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A047
        '
        Me.A047.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A047.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A047.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A047.Location = New System.Drawing.Point(11, 12)
        Me.A047.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A047.Name = "A047"
        Me.A047.Size = New System.Drawing.Size(56, 24)
        Me.A047.TabIndex = 0
        Me.A047.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A048
        '
        Me.A048.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A048.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A048.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A048.Location = New System.Drawing.Point(11, 12)
        Me.A048.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A048.Name = "A048"
        Me.A048.Size = New System.Drawing.Size(56, 24)
        Me.A048.TabIndex = 0
        Me.A048.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A049
        '
        Me.A049.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A049.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A049.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A049.Location = New System.Drawing.Point(11, 12)
        Me.A049.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A049.Name = "A049"
        Me.A049.Size = New System.Drawing.Size(56, 24)
        Me.A049.TabIndex = 0
        Me.A049.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A050
        '
        Me.A050.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A050.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A050.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A050.Location = New System.Drawing.Point(11, 12)
        Me.A050.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A050.Name = "A050"
        Me.A050.Size = New System.Drawing.Size(56, 24)
        Me.A050.TabIndex = 0
        Me.A050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A051
        '
        Me.A051.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A051.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A051.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A051.Location = New System.Drawing.Point(11, 12)
        Me.A051.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A051.Name = "A051"
        Me.A051.Size = New System.Drawing.Size(56, 24)
        Me.A051.TabIndex = 0
        Me.A051.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A052
        '
        Me.A052.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A052.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A052.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A052.Location = New System.Drawing.Point(11, 12)
        Me.A052.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A052.Name = "A052"
        Me.A052.Size = New System.Drawing.Size(56, 24)
        Me.A052.TabIndex = 0
        Me.A052.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A053
        '
        Me.A053.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A053.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A053.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A053.Location = New System.Drawing.Point(11, 12)
        Me.A053.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A053.Name = "A053"
        Me.A053.Size = New System.Drawing.Size(56, 24)
        Me.A053.TabIndex = 0
        Me.A053.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A054
        '
        Me.A054.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A054.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A054.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A054.Location = New System.Drawing.Point(11, 12)
        Me.A054.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A054.Name = "A054"
        Me.A054.Size = New System.Drawing.Size(56, 24)
        Me.A054.TabIndex = 0
        Me.A054.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A055
        '
        Me.A055.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A055.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A055.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A055.Location = New System.Drawing.Point(11, 12)
        Me.A055.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A055.Name = "A055"
        Me.A055.Size = New System.Drawing.Size(56, 24)
        Me.A055.TabIndex = 0
        Me.A055.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A056
        '
        Me.A056.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A056.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A056.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A056.Location = New System.Drawing.Point(11, 12)
        Me.A056.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A056.Name = "A056"
        Me.A056.Size = New System.Drawing.Size(56, 24)
        Me.A056.TabIndex = 0
        Me.A056.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A057
        '
        Me.A057.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A057.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A057.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A057.Location = New System.Drawing.Point(11, 12)
        Me.A057.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A057.Name = "A057"
        Me.A057.Size = New System.Drawing.Size(56, 24)
        Me.A057.TabIndex = 0
        Me.A057.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A058
        '
        Me.A058.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A058.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A058.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A058.Location = New System.Drawing.Point(11, 12)
        Me.A058.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A058.Name = "A058"
        Me.A058.Size = New System.Drawing.Size(56, 24)
        Me.A058.TabIndex = 0
        Me.A058.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A059
        '
        Me.A059.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A059.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A059.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A059.Location = New System.Drawing.Point(11, 12)
        Me.A059.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A059.Name = "A059"
        Me.A059.Size = New System.Drawing.Size(56, 24)
        Me.A059.TabIndex = 0
        Me.A059.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A060
        '
        Me.A060.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A060.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A060.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A060.Location = New System.Drawing.Point(11, 12)
        Me.A060.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A060.Name = "A060"
        Me.A060.Size = New System.Drawing.Size(56, 24)
        Me.A060.TabIndex = 0
        Me.A060.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A061
        '
        Me.A061.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A061.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A061.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A061.Location = New System.Drawing.Point(11, 12)
        Me.A061.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A061.Name = "A061"
        Me.A061.Size = New System.Drawing.Size(56, 24)
        Me.A061.TabIndex = 0
        Me.A061.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A062
        '
        Me.A062.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A062.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A062.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A062.Location = New System.Drawing.Point(11, 12)
        Me.A062.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A062.Name = "A062"
        Me.A062.Size = New System.Drawing.Size(56, 24)
        Me.A062.TabIndex = 0
        Me.A062.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A063
        '
        Me.A063.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A063.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A063.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
