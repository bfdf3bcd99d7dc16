Partial Class Form10
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        'A142
        A142.TabIndex = 0
        A142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A143
        Me.A143.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A143.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A143.Location = New System.Drawing.Point(11, 12)
        Me.A143.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A143.Name = "A143"
        Me.A143.Size = New System.Drawing.Size(56, 24)
        Me.A143.TabIndex = 0
        Me.A143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A144
        Me.A144.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A144.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A144.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A144.Location = New System.Drawing.Point(11, 12)
        Me.A144.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A144.Name = "A144"
        Me.A144.Size = New System.Drawing.Size(56, 24)
        Me.A144.TabIndex = 0
        Me.A144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A145
        Me.A145.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A145.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A145.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A145.Location = New System.Drawing.Point(11, 12)
        Me.A145.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A145.Name = "A145"
        Me.A145.Size = New System.Drawing.Size(56, 24)
        Me.A145.TabIndex = 0
        Me.A145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A146
        Me.A146.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A146.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A146.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A146.Location = New System.Drawing.Point(11, 12)
        Me.A146.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A146.Name = "A146"
        Me.A146.Size = New System.Drawing.Size(56, 24)
        Me.A146.TabIndex = 0
        Me.A146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A147
        Me.A147.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A147.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A147.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A147.Location = New System.Drawing.Point(11, 12)
        Me.A147.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A147.Name = "A147"
        Me.A147.Size = New System.Drawing.Size(56, 24)
        Me.A147.TabIndex = 0
        Me.A147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A148
        Me.A148.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A148.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A148.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A148.Location = New System.Drawing.Point(11, 12)
        Me.A148.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A148.Name = "A148"
        Me.A148.Size = New System.Drawing.Size(56, 24)
        Me.A148.TabIndex = 0
        Me.A148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A149
        Me.A149.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A149.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A149.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A149.Location = New System.Drawing.Point(11, 12)
        Me.A149.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A149.Name = "A149"
        Me.A149.Size = New System.Drawing.Size(56, 24)
        Me.A149.TabIndex = 0
        Me.A149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A150
        Me.A150.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A150.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A150.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A150.Location = New System.Drawing.Point(11, 12)
        Me.A150.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A150.Name = "A150"
        Me.A150.Size = New System.Drawing.Size(56, 24)
        Me.A150.TabIndex = 0
        Me.A150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A151
        Me.A151.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A151.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A151.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A151.Location = New System.Drawing.Point(11, 12)
        Me.A151.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A151.Name = "A151"
        Me.A151.Size = New System.Drawing.Size(56, 24)
        Me.A151.TabIndex = 0
        Me.A151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A152
        Me.A152.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A152.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A152.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A152.Location = New System.Drawing.Point(11, 12)
        Me.A152.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A152.Name = "A152"
        Me.A152.Size = New System.Drawing.Size(56, 24)
        Me.A152.TabIndex = 0
        Me.A152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A153
        Me.A153.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A153.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A153.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A153.Location = New System.Drawing.Point(11, 12)
        Me.A153.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A153.Name = "A153"
        Me.A153.Size = New System.Drawing.Size(56, 24)
        Me.A153.TabIndex = 0
        Me.A153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A154
        Me.A154.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A154.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A154.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A154.Location = New System.Drawing.Point(11, 12)
        Me.A154.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A154.Name = "A154"
        Me.A154.Size = New System.Drawing.Size(56, 24)
        Me.A154.TabIndex = 0
        Me.A154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A155
        Me.A155.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A155.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A155.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A155.Location = New System.Drawing.Point(11, 12)
        Me.A155.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A155.Name = "A155"
        Me.A155.Size = New System.Drawing.Size(56, 24)
        Me.A155.TabIndex = 0
        Me.A155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A156
        Me.A156.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A156.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A156.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A156.Location = New System.Drawing.Point(11, 12)
        Me.A156.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A156.Name = "A156"
        Me.A156.Size = New System.Drawing.Size(56, 24)
        Me.A156.TabIndex = 0
        Me.A156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A157
        Me.A157.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A157.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A157.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A157.Location = New System.Drawing.Point(11, 12)
        Me.A157.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A157.Name = "A157"
        Me.A157.Size = New System.Drawing.Size(56, 24)
        Me.A157.TabIndex = 0
        Me.A157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A158
        Me.A158.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A158.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A158.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A158.Location = New System.Drawing.Point(11, 12)
        Me.A158.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A158.Name = "A158"
        Me.A158.Size = New System.Drawing.Size(56, 24)
        Me.A158.TabIndex = 0
        Me.A158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A159
        Me.A159.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A159.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A159.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A159.Location = New System.Drawing.Point(11, 12)
        Me.A159.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A159.Name = "A159"
        Me.A159.Size = New System.Drawing.Size(56, 24)
        Me.A159.TabIndex = 0
        Me.A159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A160
        Me.A160.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A160.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A160.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A160.Location = New System.Drawing.Point(11, 12)
        Me.A160.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A160.Name = "A160"
        Me.A160.Size = New System.Drawing.Size(56, 24)
        Me.A160.TabIndex = 0
        Me.A160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A161
        Me.A161.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A161.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A161.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A161.Location = New System.Drawing.Point(11, 12)
        Me.A161.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A161.Name = "A161"
        Me.A161.Size = New System.Drawing.Size(56, 24)
        Me.A161.TabIndex = 0
        Me.A161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A162
        Me.A162.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A162.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A162.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A162.Location = New System.Drawing.Point(11, 12)
        Me.A162.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A162.Name = "A162"
        Me.A162.Size = New System.Drawing.Size(56, 24)
        Me.A162.TabIndex = 0
        Me.A162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A163
        Me.A163.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A163.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A163.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A163.Location = New System.Drawing.Point(11, 12)
        Me.A163.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A163.Name = "A163"
        Me.A163.Size = New System.Drawing.Size(56, 24)
        Me.A163.TabIndex = 0
        Me.A163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A164
        Me.A164.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A164.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A164.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A164.Location = New System.Drawing.Point(11, 12)
        Me.A164.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A164.Name = "A164"
        Me.A164.Size = New System.Drawing.Size(56, 24)
        Me.A164.TabIndex = 0
        Me.A164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A165
        Me.A165.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A165.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A165.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A165.Location = New System.Drawing.Point(11, 12)
        Me.A165.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A165.Name = "A165"
        Me.A165.Size = New System.Drawing.Size(56, 24)
        Me.A165.TabIndex = 0
        Me.A165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A166
        Me.A166.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A166.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A166.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A166.Location = New System.Drawing.Point(11, 12)
        Me.A166.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A166.Name = "A166"
        Me.A166.Size = New System.Drawing.Size(56, 24)
        Me.A166.TabIndex = 0
        Me.A166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A167
        Me.A167.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A167.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A167.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A167.Location = New System.Drawing.Point(11, 12)
        Me.A167.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A167.Name = "A167"
        Me.A167.Size = New System.Drawing.Size(56, 24)
        Me.A167.TabIndex = 0
        Me.A167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A168
        Me.A168.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A168.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A168.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A168.Location = New System.Drawing.Point(11, 12)
        Me.A168.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A168.Name = "A168"
        Me.A168.Size = New System.Drawing.Size(56, 24)
        Me.A168.TabIndex = 0
        Me.A168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A169
        Me.A169.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A169.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A169.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A169.Location = New System.Drawing.Point(11, 12)
        Me.A169.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A169.Name = "A169"
        Me.A169.Size = New System.Drawing.Size(56, 24)
        Me.A169.TabIndex = 0
        Me.A169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A170
        Me.A170.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A170.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A170.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A170.Location = New System.Drawing.Point(11, 12)
        Me.A170.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A170.Name = "A170"
        Me.A170.Size = New System.Drawing.Size(56, 24)
        Me.A170.TabIndex = 0
        Me.A170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A171
        Me.A171.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A171.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A171.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A171.Location = New System.Drawing.Point(11, 12)
        Me.A171.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A171.Name = "A171"
        Me.A171.Size = New System.Drawing.Size(56, 24)
        Me.A171.TabIndex = 0
        Me.A171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A172
        Me.A172.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A172.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A172.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A172.Location = New System.Drawing.Point(11, 12)
        Me.A172.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A172.Name = "A172"
        Me.A172.Size = New System.Drawing.Size(56, 24)
        Me.A172.TabIndex = 0
        Me.A172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A173
        Me.A173.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A173.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A173.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A173.Location = New System.Drawing.Point(11, 12)
        Me.A173.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A173.Name = "A173"
        Me.A173.Size = New System.Drawing.Size(56, 24)
        Me.A173.TabIndex = 0
        Me.A173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A174
        Me.A174.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A174.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A174.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A174.Location = New System.Drawing.Point(11, 12)
        Me.A174.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A174.Name = "A174"
        Me.A174.Size = New System.Drawing.Size(56, 24)
        Me.A174.TabIndex = 0
        Me.A174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A175
        Me.A175.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A175.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A175.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A175.Location = New System.Drawing.Point(11, 12)
        Me.A175.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A175.Name = "A175"
        Me.A175.Size = New System.Drawing.Size(56, 24)
        Me.A175.TabIndex = 0
        Me.A175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A176
        Me.A176.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A176.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A176.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A176.Location = New System.Drawing.Point(11, 12)
        Me.A176.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A176.Name = "A176"
        Me.A176.Size = New System.Drawing.Size(56, 24)
        Me.A176.TabIndex = 0
        Me.A176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A177
        Me.A177.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A177.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A177.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A177.Location = New System.Drawing.Point(11, 12)
        Me.A177.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A177.Name = "A177"
        Me.A177.Size = New System.Drawing.Size(56, 24)
        Me.A177.TabIndex = 0
        Me.A177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A178
        Me.A178.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A178.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A178.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A178.Location = New System.Drawing.Point(11, 12)
        Me.A178.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A178.Name = "A178"
        Me.A178.Size = New System.Drawing.Size(56, 24)
        Me.A178.TabIndex = 0
        Me.A178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A179
        Me.A179.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A179.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A179.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A179.Location = New System.Drawing.Point(11, 12)
        Me.A179.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A179.Name = "A179"
        Me.A179.Size = New System.Drawing.Size(56, 24)
        Me.A179.TabIndex = 0
        Me.A179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A180
        Me.A180.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A180.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A180.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A180.Location = New System.Drawing.Point(11, 12)
        Me.A180.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A180.Name = "A180"
        Me.A180.Size = New System.Drawing.Size(56, 24)
        Me.A180.TabIndex = 0
        Me.A180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A181
        Me.A181.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A181.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A181.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A181.Location = New System.Drawing.Point(11, 12)
        Me.A181.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A181.Name = "A181"
        Me.A181.Size = New System.Drawing.Size(56, 24)
        Me.A181.TabIndex = 0
        Me.A181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A182
        Me.A182.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A182.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A182.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A182.Location = New System.Drawing.Point(11, 12)
        Me.A182.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A182.Name = "A182"
        Me.A182.Size = New System.Drawing.Size(56, 24)
        Me.A182.TabIndex = 0
        Me.A182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A183
        Me.A183.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A183.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A183.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A183.Location = New System.Drawing.Point(11, 12)
        Me.A183.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A183.Name = "A183"
        Me.A183.Size = New System.Drawing.Size(56, 24)
        Me.A183.TabIndex = 0
        Me.A183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A184
        Me.A184.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A184.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A184.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A184.Location = New System.Drawing.Point(11, 12)
        Me.A184.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A184.Name = "A184"
        Me.A184.Size = New System.Drawing.Size(56, 24)
        Me.A184.TabIndex = 0
        Me.A184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A185
        Me.A185.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A185.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A185.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A185.Location = New System.Drawing.Point(11, 12)
        Me.A185.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A185.Name = "A185"
        Me.A185.Size = New System.Drawing.Size(56, 24)
        Me.A185.TabIndex = 0
        Me.A185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A186
        Me.A186.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A186.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A186.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A186.Location = New System.Drawing.Point(11, 12)
        Me.A186.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A186.Name = "A186"
        Me.A186.Size = New System.Drawing.Size(56, 24)
        Me.A186.TabIndex = 0
        Me.A186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A187
        Me.A187.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A187.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A187.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A187.Location = New System.Drawing.Point(11, 12)
        Me.A187.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A187.Name = "A187"
        Me.A187.Size = New System.Drawing.Size(56, 24)
        Me.A187.TabIndex = 0
        Me.A187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A188
        Me.A188.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A188.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A188.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A188.Location = New System.Drawing.Point(11, 12)
        Me.A188.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A188.Name = "A188"
        Me.A188.Size = New System.Drawing.Size(56, 24)
        Me.A188.TabIndex = 0
        Me.A188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A189
        Me.A189.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A189.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A189.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A189.Location = New System.Drawing.Point(11, 12)
        Me.A189.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A189.Name = "A189"
        Me.A189.Size = New System.Drawing.Size(56, 24)
        Me.A189.TabIndex = 0
        Me.A189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A190
        Me.A190.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A190.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A190.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A190.Location = New System.Drawing.Point(11, 12)
        Me.A190.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A190.Name = "A190"
        Me.A190.Size = New System.Drawing.Size(56, 24)
        Me.A190.TabIndex = 0
        Me.A190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A191
        Me.A191.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A191.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A191.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A191.Location = New System.Drawing.Point(11, 12)
        Me.A191.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A191.Name = "A191"
        Me.A191.Size = New System.Drawing.Size(56, 24)
        Me.A191.TabIndex = 0
        Me.A191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A192
        Me.A192.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A192.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A192.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A192.Location = New System.Drawing.Point(11, 12)
        Me.A192.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A192.Name = "A192"
        Me.A192.Size = New System.Drawing.Size(56, 24)
        Me.A192.TabIndex = 0
        Me.A192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A193
        Me.A193.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A193.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A193.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A193.Location = New System.Drawing.Point(11, 12)
        Me.A193.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A193.Name = "A193"
        Me.A193.Size = New System.Drawing.Size(56, 24)
        Me.A193.TabIndex = 0
        Me.A193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A194
        Me.A194.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A194.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A194.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A194.Location = New System.Drawing.Point(11, 12)
        Me.A194.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A194.Name = "A194"
        Me.A194.Size = New System.Drawing.Size(56, 24)
        Me.A194.TabIndex = 0
        Me.A194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A195
        Me.A195.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A195.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A195.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A195.Location = New System.Drawing.Point(11, 12)
        Me.A195.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A195.Name = "A195"
        Me.A195.Size = New System.Drawing.Size(56, 24)
        Me.A195.TabIndex = 0
        Me.A195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A196
        Me.A196.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A196.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A196.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A196.Location = New System.Drawing.Point(11, 12)
        Me.A196.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A196.Name = "A196"
        Me.A196.Size = New System.Drawing.Size(56, 24)
        Me.A196.TabIndex = 0
        Me.A196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A197
        Me.A197.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A197.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A197.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A197.Location = New System.Drawing.Point(11, 12)
        Me.A197.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A197.Name = "A197"
        Me.A197.Size = New System.Drawing.Size(56, 24)
        Me.A197.TabIndex = 0
        Me.A197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A198
        Me.A198.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A198.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A198.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A198.Location = New System.Drawing.Point(11, 12)
        Me.A198.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A198.Name = "A198"
        Me.A198.Size = New System.Drawing.Size(56, 24)
        Me.A198.TabIndex = 0
        Me.A198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A199
        Me.A199.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A199.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A199.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A199.Location = New System.Drawing.Point(11, 12)
        Me.A199.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A199.Name = "A199"
        Me.A199.Size = New System.Drawing.Size(56, 24)
        Me.A199.TabIndex = 0
        Me.A199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A200
        Me.A200.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A200.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A200.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A200.Location = New System.Drawing.Point(11, 12)
        Me.A200.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A200.Name = "A200"
        Me.A200.Size = New System.Drawing.Size(56, 24)
        Me.A200.TabIndex = 0
        Me.A200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A201
        Me.A201.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A201.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A201.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A201.Location = New System.Drawing.Point(11, 12)
        Me.A201.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A201.Name = "A201"
        Me.A201.Size = New System.Drawing.Size(56, 24)
        Me.A201.TabIndex = 0
        Me.A201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A202
        Me.A202.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A202.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A202.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A202.Location = New System.Drawing.Point(11, 12)
        Me.A202.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A202.Name = "A202"
        Me.A202.Size = New System.Drawing.Size(56, 24)
        Me.A202.TabIndex = 0
        Me.A202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A203
        Me.A203.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A203.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A203.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A203.Location = New System.Drawing.Point(11, 12)
        Me.A203.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A203.Name = "A203"
        Me.A203.Size = New System.Drawing.Size(56, 24)
        Me.A203.TabIndex = 0
        Me.A203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A204
        Me.A204.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A204.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A204.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A204.Location = New System.Drawing.Point(11, 12)
        Me.A204.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A204.Name = "A204"
        Me.A204.Size = New System.Drawing.Size(56, 24)
        Me.A204.TabIndex = 0
        Me.A204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A205
        Me.A205.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A205.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A205.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A205.Location = New System.Drawing.Point(11, 12)
        Me.A205.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A205.Name = "A205"
        Me.A205.Size = New System.Drawing.Size(56, 24)
        Me.A205.TabIndex = 0
        Me.A205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A206
        Me.A206.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A206.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A206.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A206.Location = New System.Drawing.Point(11, 12)
        Me.A206.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A206.Name = "A206"
        Me.A206.Size = New System.Drawing.Size(56, 24)
        Me.A206.TabIndex = 0
        Me.A206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A207
        Me.A207.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A207.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A207.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A207.Location = New System.Drawing.Point(11, 12)
        Me.A207.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A207.Name = "A207"
        Me.A207.Size = New System.Drawing.Size(56, 24)
        Me.A207.TabIndex = 0
        Me.A207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A208
        Me.A208.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A208.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A208.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A208.Location = New System.Drawing.Point(11, 12)
        Me.A208.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A208.Name = "A208"
        Me.A208.Size = New System.Drawing.Size(56, 24)
        Me.A208.TabIndex = 0
        Me.A208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A209
        Me.A209.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A209.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A209.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A209.Location = New System.Drawing.Point(11, 12)
        Me.A209.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A209.Name = "A209"
        Me.A209.Size = New System.Drawing.Size(56, 24)
        Me.A209.TabIndex = 0
        Me.A209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A210
        Me.A210.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A210.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A210.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A210.Location = New System.Drawing.Point(11, 12)
        Me.A210.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A210.Name = "A210"
        Me.A210.Size = New System.Drawing.Size(56, 24)
        Me.A210.TabIndex = 0
        Me.A210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A211
        Me.A211.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A211.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A211.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A211.Location = New System.Drawing.Point(11, 12)
        Me.A211.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A211.Name = "A211"
        Me.A211.Size = New System.Drawing.Size(56, 24)
        Me.A211.TabIndex = 0
        Me.A211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A212
        Me.A212.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A212.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A212.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A212.Location = New System.Drawing.Point(11, 12)
        Me.A212.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A212.Name = "A212"
        Me.A212.Size = New System.Drawing.Size(56, 24)
        Me.A212.TabIndex = 0
        Me.A212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A213
        Me.A213.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A213.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A213.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A213.Location = New System.Drawing.Point(11, 12)
        Me.A213.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A213.Name = "A213"
        Me.A213.Size = New System.Drawing.Size(56, 24)
        Me.A213.TabIndex = 0
        Me.A213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A214
        Me.A214.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A214.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A214.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A214.Location = New System.Drawing.Point(11, 12)
        Me.A214.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A214.Name = "A214"
        Me.A214.Size = New System.Drawing.Size(56, 24)
        Me.A214.TabIndex = 0
        Me.A214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A215
        Me.A215.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A215.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A215.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A215.Location = New System.Drawing.Point(11, 12)
        Me.A215.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A215.Name = "A215"
        Me.A215.Size = New System.Drawing.Size(56, 24)
        Me.A215.TabIndex = 0
        Me.A215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A216
        Me.A216.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A216.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A216.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A216.Location = New System.Drawing.Point(11, 12)
        Me.A216.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A216.Name = "A216"
        Me.A216.Size = New System.Drawing.Size(56, 24)
        Me.A216.TabIndex = 0
        Me.A216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A217
        Me.A217.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A217.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A217.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A217.Location = New System.Drawing.Point(11, 12)
        Me.A217.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A217.Name = "A217"
        Me.A217.Size = New System.Drawing.Size(56, 24)
        Me.A217.TabIndex = 0
        Me.A217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A218
        Me.A218.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A218.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A218.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A218.Location = New System.Drawing.Point(11, 12)
        Me.A218.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A218.Name = "A218"
        Me.A218.Size = New System.Drawing.Size(56, 24)
        Me.A218.TabIndex = 0
        Me.A218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A219
        Me.A219.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A219.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A219.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A219.Location = New System.Drawing.Point(11, 12)
        Me.A219.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A219.Name = "A219"
        Me.A219.Size = New System.Drawing.Size(56, 24)
        Me.A219.TabIndex = 0
        Me.A219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A220
        Me.A220.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A220.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A220.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A220.Location = New System.Drawing.Point(11, 12)
        Me.A220.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A220.Name = "A220"
        Me.A220.Size = New System.Drawing.Size(56, 24)
        Me.A220.TabIndex = 0
        Me.A220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A221
        Me.A221.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A221.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A221.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A221.Location = New System.Drawing.Point(11, 12)
        Me.A221.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A221.Name = "A221"
        Me.A221.Size = New System.Drawing.Size(56, 24)
        Me.A221.TabIndex = 0
        Me.A221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A222
        Me.A222.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A222.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A222.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
