Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'A063
        '
        Me.A063.Location = New System.Drawing.Point(11, 12)
        Me.A063.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A063.Name = "A063"
        Me.A063.Size = New System.Drawing.Size(56, 24)
        Me.A063.TabIndex = 0
        Me.A063.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A064
        '
        Me.A064.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A064.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A064.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A064.Location = New System.Drawing.Point(11, 12)
        Me.A064.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A064.Name = "A064"
        Me.A064.Size = New System.Drawing.Size(56, 24)
        Me.A064.TabIndex = 0
        Me.A064.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A065
        '
        Me.A065.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A065.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A065.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A065.Location = New System.Drawing.Point(11, 12)
        Me.A065.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A065.Name = "A065"
        Me.A065.Size = New System.Drawing.Size(56, 24)
        Me.A065.TabIndex = 0
        Me.A065.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A066
        '
        Me.A066.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A066.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A066.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A066.Location = New System.Drawing.Point(11, 12)
        Me.A066.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A066.Name = "A066"
        Me.A066.Size = New System.Drawing.Size(56, 24)
        Me.A066.TabIndex = 0
        Me.A066.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A067
        '
        Me.A067.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A067.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A067.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A067.Location = New System.Drawing.Point(11, 12)
        Me.A067.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A067.Name = "A067"
        Me.A067.Size = New System.Drawing.Size(56, 24)
        Me.A067.TabIndex = 0
        Me.A067.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A068
        '
        Me.A068.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A068.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A068.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A068.Location = New System.Drawing.Point(11, 12)
        Me.A068.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A068.Name = "A068"
        Me.A068.Size = New System.Drawing.Size(56, 24)
        Me.A068.TabIndex = 0
        Me.A068.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A069
        '
        Me.A069.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A069.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A069.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A069.Location = New System.Drawing.Point(11, 12)
        Me.A069.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A069.Name = "A069"
        Me.A069.Size = New System.Drawing.Size(56, 24)
        Me.A069.TabIndex = 0
        Me.A069.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A070
        '
        Me.A070.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A070.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A070.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A070.Location = New System.Drawing.Point(11, 12)
        Me.A070.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A070.Name = "A070"
        Me.A070.Size = New System.Drawing.Size(56, 24)
        Me.A070.TabIndex = 0
        Me.A070.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A071
        '
        Me.A071.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A071.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A071.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A071.Location = New System.Drawing.Point(11, 12)
        Me.A071.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A071.Name = "A071"
        Me.A071.Size = New System.Drawing.Size(56, 24)
        Me.A071.TabIndex = 0
        Me.A071.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A072
        '
        Me.A072.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A072.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A072.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A072.Location = New System.Drawing.Point(11, 12)
        Me.A072.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A072.Name = "A072"
        Me.A072.Size = New System.Drawing.Size(56, 24)
        Me.A072.TabIndex = 0
        Me.A072.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A073
        '
        Me.A073.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A073.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A073.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A073.Location = New System.Drawing.Point(11, 12)
        Me.A073.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A073.Name = "A073"
        Me.A073.Size = New System.Drawing.Size(56, 24)
        Me.A073.TabIndex = 0
        Me.A073.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A074
        '
        Me.A074.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A074.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A074.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A074.Location = New System.Drawing.Point(11, 12)
        Me.A074.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A074.Name = "A074"
        Me.A074.Size = New System.Drawing.Size(56, 24)
        Me.A074.TabIndex = 0
        Me.A074.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A075
        '
        Me.A075.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A075.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A075.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A075.Location = New System.Drawing.Point(11, 12)
        Me.A075.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A075.Name = "A075"
        Me.A075.Size = New System.Drawing.Size(56, 24)
        Me.A075.TabIndex = 0
        Me.A075.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A076
        '
        Me.A076.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A076.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A076.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A076.Location = New System.Drawing.Point(11, 12)
        Me.A076.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A076.Name = "A076"
        Me.A076.Size = New System.Drawing.Size(56, 24)
        Me.A076.TabIndex = 0
        Me.A076.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A077
        '
        Me.A077.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A077.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A077.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A077.Location = New System.Drawing.Point(11, 12)
        Me.A077.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A077.Name = "A077"
        Me.A077.Size = New System.Drawing.Size(56, 24)
        Me.A077.TabIndex = 0
        Me.A077.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A078
        '
        Me.A078.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A078.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A078.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A078.Location = New System.Drawing.Point(11, 12)
        Me.A078.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A078.Name = "A078"
        Me.A078.Size = New System.Drawing.Size(56, 24)
        Me.A078.TabIndex = 0
        Me.A078.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A079
        '
        Me.A079.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A079.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A079.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A079.Location = New System.Drawing.Point(11, 12)
        Me.A079.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A079.Name = "A079"
        Me.A079.Size = New System.Drawing.Size(56, 24)
        Me.A079.TabIndex = 0
        Me.A079.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A080
        '
        Me.A080.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A080.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A080.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A080.Location = New System.Drawing.Point(11, 12)
        Me.A080.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A080.Name = "A080"
        Me.A080.Size = New System.Drawing.Size(56, 24)
        Me.A080.TabIndex = 0
        Me.A080.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A081
        '
        Me.A081.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A081.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A081.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A081.Location = New System.Drawing.Point(11, 12)
        Me.A081.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A081.Name = "A081"
        Me.A081.Size = New System.Drawing.Size(56, 24)
        Me.A081.TabIndex = 0
        Me.A081.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A082
        '
        Me.A082.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A082.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A082.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A082.Location = New System.Drawing.Point(11, 12)
        Me.A082.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A082.Name = "A082"
        Me.A082.Size = New System.Drawing.Size(56, 24)
        Me.A082.TabIndex = 0
        Me.A082.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A083
        '
        Me.A083.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A083.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A083.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A083.Location = New System.Drawing.Point(11, 12)
        Me.A083.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A083.Name = "A083"
        Me.A083.Size = New System.Drawing.Size(56, 24)
        Me.A083.TabIndex = 0
        Me.A083.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A084
        '
        Me.A084.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A084.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A084.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A084.Location = New System.Drawing.Point(11, 12)
        Me.A084.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A084.Name = "A084"
        Me.A084.Size = New System.Drawing.Size(56, 24)
        Me.A084.TabIndex = 0
        Me.A084.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A085
        '
        Me.A085.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A085.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A085.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A085.Location = New System.Drawing.Point(11, 12)
        Me.A085.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A085.Name = "A085"
        Me.A085.Size = New System.Drawing.Size(56, 24)
        Me.A085.TabIndex = 0
        Me.A085.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A086
        '
        Me.A086.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A086.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A086.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A086.Location = New System.Drawing.Point(11, 12)
        Me.A086.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A086.Name = "A086"
        Me.A086.Size = New System.Drawing.Size(56, 24)
        Me.A086.TabIndex = 0
        Me.A086.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A087
        '
        Me.A087.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A087.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A087.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A087.Location = New System.Drawing.Point(11, 12)
        Me.A087.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A087.Name = "A087"
        Me.A087.Size = New System.Drawing.Size(56, 24)
        Me.A087.TabIndex = 0
        Me.A087.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A088
        '
        Me.A088.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A088.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A088.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A088.Location = New System.Drawing.Point(11, 12)
        Me.A088.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A088.Name = "A088"
        Me.A088.Size = New System.Drawing.Size(56, 24)
        Me.A088.TabIndex = 0
        Me.A088.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A089
        '
        Me.A089.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A089.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A089.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A089.Location = New System.Drawing.Point(11, 12)
        Me.A089.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A089.Name = "A089"
        Me.A089.Size = New System.Drawing.Size(56, 24)
        Me.A089.TabIndex = 0
        Me.A089.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A090
        '
        Me.A090.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A090.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A090.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A090.Location = New System.Drawing.Point(11, 12)
        Me.A090.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A090.Name = "A090"
        Me.A090.Size = New System.Drawing.Size(56, 24)
        Me.A090.TabIndex = 0
        Me.A090.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A091
        '
        Me.A091.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A091.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A091.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A091.Location = New System.Drawing.Point(11, 12)
        Me.A091.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A091.Name = "A091"
        Me.A091.Size = New System.Drawing.Size(56, 24)
        Me.A091.TabIndex = 0
        Me.A091.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A092
        '
        Me.A092.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A092.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A092.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A092.Location = New System.Drawing.Point(11, 12)
        Me.A092.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A092.Name = "A092"
        Me.A092.Size = New System.Drawing.Size(56, 24)
        Me.A092.TabIndex = 0
        Me.A092.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A093
        '
        Me.A093.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A093.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A093.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A093.Location = New System.Drawing.Point(11, 12)
        Me.A093.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A093.Name = "A093"
        Me.A093.Size = New System.Drawing.Size(56, 24)
        Me.A093.TabIndex = 0
        Me.A093.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A094
        '
        Me.A094.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A094.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A094.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A094.Location = New System.Drawing.Point(11, 12)
        Me.A094.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A094.Name = "A094"
        Me.A094.Size = New System.Drawing.Size(56, 24)
        Me.A094.TabIndex = 0
        Me.A094.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A095
        '
        Me.A095.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A095.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A095.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A095.Location = New System.Drawing.Point(11, 12)
        Me.A095.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A095.Name = "A095"
        Me.A095.Size = New System.Drawing.Size(56, 24)
        Me.A095.TabIndex = 0
        Me.A095.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A096
        '
        Me.A096.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A096.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A096.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A096.Location = New System.Drawing.Point(11, 12)
        Me.A096.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A096.Name = "A096"
        Me.A096.Size = New System.Drawing.Size(56, 24)
        Me.A096.TabIndex = 0
        Me.A096.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A097
        '
        Me.A097.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A097.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A097.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A097.Location = New System.Drawing.Point(11, 12)
        Me.A097.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A097.Name = "A097"
        Me.A097.Size = New System.Drawing.Size(56, 24)
        Me.A097.TabIndex = 0
        Me.A097.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A098
        '
        Me.A098.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A098.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A098.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A098.Location = New System.Drawing.Point(11, 12)
        Me.A098.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A098.Name = "A098"
        Me.A098.Size = New System.Drawing.Size(56, 24)
        Me.A098.TabIndex = 0
        Me.A098.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A099
        '
        Me.A099.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A099.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A099.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A099.Location = New System.Drawing.Point(11, 12)
        Me.A099.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A099.Name = "A099"
        Me.A099.Size = New System.Drawing.Size(56, 24)
        Me.A099.TabIndex = 0
        Me.A099.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A100
        '
        Me.A100.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A100.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A100.Location = New System.Drawing.Point(11, 12)
        Me.A100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A100.Name = "A100"
        Me.A100.Size = New System.Drawing.Size(56, 24)
        Me.A100.TabIndex = 0
        Me.A100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A101
        '
        Me.A101.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A101.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A101.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A101.Location = New System.Drawing.Point(11, 12)
        Me.A101.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A101.Name = "A101"
        Me.A101.Size = New System.Drawing.Size(56, 24)
        Me.A101.TabIndex = 0
        Me.A101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A102
        '
        Me.A102.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A102.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A102.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A102.Location = New System.Drawing.Point(11, 12)
        Me.A102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A102.Name = "A102"
        Me.A102.Size = New System.Drawing.Size(56, 24)
        Me.A102.TabIndex = 0
        Me.A102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A103
        '
        Me.A103.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A103.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A103.Location = New System.Drawing.Point(11, 12)
        Me.A103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A103.Name = "A103"
        Me.A103.Size = New System.Drawing.Size(56, 24)
        Me.A103.TabIndex = 0
        Me.A103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A104
        '
        Me.A104.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A104.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A104.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A104.Location = New System.Drawing.Point(11, 12)
        Me.A104.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A104.Name = "A104"
        Me.A104.Size = New System.Drawing.Size(56, 24)
        Me.A104.TabIndex = 0
        Me.A104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A105
        '
        Me.A105.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A105.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A105.Location = New System.Drawing.Point(11, 12)
        Me.A105.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A105.Name = "A105"
        Me.A105.Size = New System.Drawing.Size(56, 24)
        Me.A105.TabIndex = 0
        Me.A105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A106
        '
        Me.A106.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A106.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A106.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A106.Location = New System.Drawing.Point(11, 12)
        Me.A106.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A106.Name = "A106"
        Me.A106.Size = New System.Drawing.Size(56, 24)
        Me.A106.TabIndex = 0
        Me.A106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A107
        '
        Me.A107.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A107.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A107.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A107.Location = New System.Drawing.Point(11, 12)
        Me.A107.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A107.Name = "A107"
        Me.A107.Size = New System.Drawing.Size(56, 24)
        Me.A107.TabIndex = 0
        Me.A107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A108
        '
        Me.A108.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A108.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A108.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A108.Location = New System.Drawing.Point(11, 12)
        Me.A108.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A108.Name = "A108"
        Me.A108.Size = New System.Drawing.Size(56, 24)
        Me.A108.TabIndex = 0
        Me.A108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A109
        '
        Me.A109.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A109.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A109.Location = New System.Drawing.Point(11, 12)
        Me.A109.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A109.Name = "A109"
        Me.A109.Size = New System.Drawing.Size(56, 24)
        Me.A109.TabIndex = 0
        Me.A109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A110
        '
        Me.A110.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A110.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A110.Location = New System.Drawing.Point(11, 12)
        Me.A110.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A110.Name = "A110"
        Me.A110.Size = New System.Drawing.Size(56, 24)
        Me.A110.TabIndex = 0
        Me.A110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A111
        '
        Me.A111.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A111.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A111.Location = New System.Drawing.Point(11, 12)
        Me.A111.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A111.Name = "A111"
        Me.A111.Size = New System.Drawing.Size(56, 24)
        Me.A111.TabIndex = 0
        Me.A111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A112
        '
        Me.A112.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A112.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A112.Location = New System.Drawing.Point(11, 12)
        Me.A112.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A112.Name = "A112"
        Me.A112.Size = New System.Drawing.Size(56, 24)
        Me.A112.TabIndex = 0
        Me.A112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A113
        '
        Me.A113.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A113.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A113.Location = New System.Drawing.Point(11, 12)
        Me.A113.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A113.Name = "A113"
        Me.A113.Size = New System.Drawing.Size(56, 24)
        Me.A113.TabIndex = 0
        Me.A113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A114
        '
        Me.A114.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A114.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A114.Location = New System.Drawing.Point(11, 12)
        Me.A114.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A114.Name = "A114"
        Me.A114.Size = New System.Drawing.Size(56, 24)
        Me.A114.TabIndex = 0
        Me.A114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A115
        '
        Me.A115.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A115.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A115.Location = New System.Drawing.Point(11, 12)
        Me.A115.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A115.Name = "A115"
        Me.A115.Size = New System.Drawing.Size(56, 24)
        Me.A115.TabIndex = 0
        Me.A115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A116
        '
        Me.A116.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A116.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A116.Location = New System.Drawing.Point(11, 12)
        Me.A116.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A116.Name = "A116"
        Me.A116.Size = New System.Drawing.Size(56, 24)
        Me.A116.TabIndex = 0
        Me.A116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A117
        '
        Me.A117.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A117.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A117.Location = New System.Drawing.Point(11, 12)
        Me.A117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A117.Name = "A117"
        Me.A117.Size = New System.Drawing.Size(56, 24)
        Me.A117.TabIndex = 0
        Me.A117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A118
        '
        Me.A118.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A118.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A118.Location = New System.Drawing.Point(11, 12)
        Me.A118.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A118.Name = "A118"
        Me.A118.Size = New System.Drawing.Size(56, 24)
        Me.A118.TabIndex = 0
        Me.A118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A119
        '
        Me.A119.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A119.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A119.Location = New System.Drawing.Point(11, 12)
        Me.A119.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A119.Name = "A119"
        Me.A119.Size = New System.Drawing.Size(56, 24)
        Me.A119.TabIndex = 0
        Me.A119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A120
        '
        Me.A120.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A120.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A120.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A120.Location = New System.Drawing.Point(11, 12)
        Me.A120.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A120.Name = "A120"
        Me.A120.Size = New System.Drawing.Size(56, 24)
        Me.A120.TabIndex = 0
        Me.A120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A121
        '
        Me.A121.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A121.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A121.Location = New System.Drawing.Point(11, 12)
        Me.A121.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A121.Name = "A121"
        Me.A121.Size = New System.Drawing.Size(56, 24)
        Me.A121.TabIndex = 0
        Me.A121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A122
        '
        Me.A122.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A122.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A122.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A122.Location = New System.Drawing.Point(11, 12)
        Me.A122.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A122.Name = "A122"
        Me.A122.Size = New System.Drawing.Size(56, 24)
        Me.A122.TabIndex = 0
        Me.A122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A123
        '
        Me.A123.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A123.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A123.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A123.Location = New System.Drawing.Point(11, 12)
        Me.A123.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A123.Name = "A123"
        Me.A123.Size = New System.Drawing.Size(56, 24)
        Me.A123.TabIndex = 0
        Me.A123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A124
        '
        Me.A124.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A124.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A124.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A124.Location = New System.Drawing.Point(11, 12)
        Me.A124.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A124.Name = "A124"
        Me.A124.Size = New System.Drawing.Size(56, 24)
        Me.A124.TabIndex = 0
        Me.A124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A125
        '
        Me.A125.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A125.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A125.Location = New System.Drawing.Point(11, 12)
        Me.A125.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A125.Name = "A125"
        Me.A125.Size = New System.Drawing.Size(56, 24)
        Me.A125.TabIndex = 0
        Me.A125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A126
        '
        Me.A126.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A126.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A126.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A126.Location = New System.Drawing.Point(11, 12)
        Me.A126.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A126.Name = "A126"
        Me.A126.Size = New System.Drawing.Size(56, 24)
        Me.A126.TabIndex = 0
        Me.A126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A127
        '
        Me.A127.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A127.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A127.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A127.Location = New System.Drawing.Point(11, 12)
        Me.A127.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A127.Name = "A127"
        Me.A127.Size = New System.Drawing.Size(56, 24)
        Me.A127.TabIndex = 0
        Me.A127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A128
        '
        Me.A128.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A128.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A128.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A128.Location = New System.Drawing.Point(11, 12)
        Me.A128.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A128.Name = "A128"
        Me.A128.Size = New System.Drawing.Size(56, 24)
        Me.A128.TabIndex = 0
        Me.A128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A129
        '
        Me.A129.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A129.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A129.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A129.Location = New System.Drawing.Point(11, 12)
        Me.A129.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A129.Name = "A129"
        Me.A129.Size = New System.Drawing.Size(56, 24)
        Me.A129.TabIndex = 0
        Me.A129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A130
        '
        Me.A130.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A130.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A130.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A130.Location = New System.Drawing.Point(11, 12)
        Me.A130.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A130.Name = "A130"
        Me.A130.Size = New System.Drawing.Size(56, 24)
        Me.A130.TabIndex = 0
        Me.A130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A131
        '
        Me.A131.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A131.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A131.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A131.Location = New System.Drawing.Point(11, 12)
        Me.A131.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A131.Name = "A131"
        Me.A131.Size = New System.Drawing.Size(56, 24)
        Me.A131.TabIndex = 0
        Me.A131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A132
        '
        Me.A132.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A132.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A132.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A132.Location = New System.Drawing.Point(11, 12)
        Me.A132.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A132.Name = "A132"
        Me.A132.Size = New System.Drawing.Size(56, 24)
        Me.A132.TabIndex = 0
        Me.A132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A133
        '
        Me.A133.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A133.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A133.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A133.Location = New System.Drawing.Point(11, 12)
        Me.A133.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A133.Name = "A133"
        Me.A133.Size = New System.Drawing.Size(56, 24)
        Me.A133.TabIndex = 0
        Me.A133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A134
        '
        Me.A134.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A134.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A134.Location = New System.Drawing.Point(11, 12)
        Me.A134.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A134.Name = "A134"
        Me.A134.Size = New System.Drawing.Size(56, 24)
        Me.A134.TabIndex = 0
        Me.A134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A135
        '
        Me.A135.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A135.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A135.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A135.Location = New System.Drawing.Point(11, 12)
        Me.A135.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A135.Name = "A135"
        Me.A135.Size = New System.Drawing.Size(56, 24)
        Me.A135.TabIndex = 0
        Me.A135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A136
        '
        Me.A136.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A136.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A136.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A136.Location = New System.Drawing.Point(11, 12)
        Me.A136.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A136.Name = "A136"
        Me.A136.Size = New System.Drawing.Size(56, 24)
        Me.A136.TabIndex = 0
        Me.A136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A137
        '
        Me.A137.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A137.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A137.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A137.Location = New System.Drawing.Point(11, 12)
        Me.A137.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A137.Name = "A137"
        Me.A137.Size = New System.Drawing.Size(56, 24)
        Me.A137.TabIndex = 0
        Me.A137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A138
        '
        Me.A138.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A138.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A138.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A138.Location = New System.Drawing.Point(11, 12)
        Me.A138.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A138.Name = "A138"
        Me.A138.Size = New System.Drawing.Size(56, 24)
        Me.A138.TabIndex = 0
        Me.A138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A139
        '
        Me.A139.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A139.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A139.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A139.Location = New System.Drawing.Point(11, 12)
        Me.A139.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A139.Name = "A139"
        Me.A139.Size = New System.Drawing.Size(56, 24)
        Me.A139.TabIndex = 0
        Me.A139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A140
        '
        Me.A140.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A140.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A140.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A140.Location = New System.Drawing.Point(11, 12)
        Me.A140.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A140.Name = "A140"
        Me.A140.Size = New System.Drawing.Size(56, 24)
        Me.A140.TabIndex = 0
        Me.A140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A141
        '
        Me.A141.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A141.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A141.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A141.Location = New System.Drawing.Point(11, 12)
        Me.A141.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A141.Name = "A141"
        Me.A141.Size = New System.Drawing.Size(56, 24)
        Me.A141.TabIndex = 0
        Me.A141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A142
        '
        Me.A142.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A142.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A142.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A142.Location = New System.Drawing.Point(11, 12)
        Me.A142.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A142.Name = "A142"
        Me.A142.Size = New System.Drawing.Size(56, 24)
    End Sub

End Class
