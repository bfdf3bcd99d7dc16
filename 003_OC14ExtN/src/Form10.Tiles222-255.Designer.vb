Partial Class Form10
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist nur mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.A222.Location = New System.Drawing.Point(11, 12)
        Me.A222.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A222.Name = "A222"
        Me.A222.Size = New System.Drawing.Size(56, 24)
        Me.A222.TabIndex = 0
        Me.A222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A223
        '
        Me.A223.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A223.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A223.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A223.Location = New System.Drawing.Point(11, 12)
        Me.A223.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A223.Name = "A223"
        Me.A223.Size = New System.Drawing.Size(56, 24)
        Me.A223.TabIndex = 0
        Me.A223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A224
        '
        Me.A224.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A224.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A224.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A224.Location = New System.Drawing.Point(11, 12)
        Me.A224.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A224.Name = "A224"
        Me.A224.Size = New System.Drawing.Size(56, 24)
        Me.A224.TabIndex = 0
        Me.A224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A225
        '
        Me.A225.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A225.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A225.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A225.Location = New System.Drawing.Point(11, 12)
        Me.A225.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A225.Name = "A225"
        Me.A225.Size = New System.Drawing.Size(56, 24)
        Me.A225.TabIndex = 0
        Me.A225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A226
        '
        Me.A226.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A226.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A226.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A226.Location = New System.Drawing.Point(11, 12)
        Me.A226.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A226.Name = "A226"
        Me.A226.Size = New System.Drawing.Size(56, 24)
        Me.A226.TabIndex = 0
        Me.A226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A227
        '
        Me.A227.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A227.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A227.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A227.Location = New System.Drawing.Point(11, 12)
        Me.A227.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A227.Name = "A227"
        Me.A227.Size = New System.Drawing.Size(56, 24)
        Me.A227.TabIndex = 0
        Me.A227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A228
        '
        Me.A228.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A228.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A228.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A228.Location = New System.Drawing.Point(11, 12)
        Me.A228.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A228.Name = "A228"
        Me.A228.Size = New System.Drawing.Size(56, 24)
        Me.A228.TabIndex = 0
        Me.A228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A229
        '
        Me.A229.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A229.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A229.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A229.Location = New System.Drawing.Point(11, 12)
        Me.A229.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A229.Name = "A229"
        Me.A229.Size = New System.Drawing.Size(56, 24)
        Me.A229.TabIndex = 0
        Me.A229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A230
        '
        Me.A230.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A230.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A230.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A230.Location = New System.Drawing.Point(11, 12)
        Me.A230.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A230.Name = "A230"
        Me.A230.Size = New System.Drawing.Size(56, 24)
        Me.A230.TabIndex = 0
        Me.A230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A231
        '
        Me.A231.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A231.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A231.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A231.Location = New System.Drawing.Point(11, 12)
        Me.A231.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A231.Name = "A231"
        Me.A231.Size = New System.Drawing.Size(56, 24)
        Me.A231.TabIndex = 0
        Me.A231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A232
        '
        Me.A232.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A232.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A232.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A232.Location = New System.Drawing.Point(11, 12)
        Me.A232.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A232.Name = "A232"
        Me.A232.Size = New System.Drawing.Size(56, 24)
        Me.A232.TabIndex = 0
        Me.A232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A233
        '
        Me.A233.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A233.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A233.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A233.Location = New System.Drawing.Point(11, 12)
        Me.A233.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A233.Name = "A233"
        Me.A233.Size = New System.Drawing.Size(56, 24)
        Me.A233.TabIndex = 0
        Me.A233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A234
        '
        Me.A234.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A234.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A234.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A234.Location = New System.Drawing.Point(11, 12)
        Me.A234.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A234.Name = "A234"
        Me.A234.Size = New System.Drawing.Size(56, 24)
        Me.A234.TabIndex = 0
        Me.A234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A235
        '
        Me.A235.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A235.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A235.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A235.Location = New System.Drawing.Point(11, 12)
        Me.A235.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A235.Name = "A235"
        Me.A235.Size = New System.Drawing.Size(56, 24)
        Me.A235.TabIndex = 0
        Me.A235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A236
        '
        Me.A236.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A236.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A236.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A236.Location = New System.Drawing.Point(11, 12)
        Me.A236.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A236.Name = "A236"
        Me.A236.Size = New System.Drawing.Size(56, 24)
        Me.A236.TabIndex = 0
        Me.A236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A237
        '
        Me.A237.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A237.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A237.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A237.Location = New System.Drawing.Point(11, 12)
        Me.A237.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A237.Name = "A237"
        Me.A237.Size = New System.Drawing.Size(56, 24)
        Me.A237.TabIndex = 0
        Me.A237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A238
        '
        Me.A238.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A238.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A238.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A238.Location = New System.Drawing.Point(11, 12)
        Me.A238.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A238.Name = "A238"
        Me.A238.Size = New System.Drawing.Size(56, 24)
        Me.A238.TabIndex = 0
        Me.A238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A239
        '
        Me.A239.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A239.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A239.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A239.Location = New System.Drawing.Point(11, 12)
        Me.A239.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A239.Name = "A239"
        Me.A239.Size = New System.Drawing.Size(56, 24)
        Me.A239.TabIndex = 0
        Me.A239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A240
        '
        Me.A240.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A240.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A240.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A240.Location = New System.Drawing.Point(11, 12)
        Me.A240.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A240.Name = "A240"
        Me.A240.Size = New System.Drawing.Size(56, 24)
        Me.A240.TabIndex = 0
        Me.A240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A241
        '
        Me.A241.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A241.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A241.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A241.Location = New System.Drawing.Point(11, 12)
        Me.A241.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A241.Name = "A241"
        Me.A241.Size = New System.Drawing.Size(56, 24)
        Me.A241.TabIndex = 0
        Me.A241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A242
        '
        Me.A242.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A242.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A242.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A242.Location = New System.Drawing.Point(11, 12)
        Me.A242.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A242.Name = "A242"
        Me.A242.Size = New System.Drawing.Size(56, 24)
        Me.A242.TabIndex = 0
        Me.A242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A243
        '
        Me.A243.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A243.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A243.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A243.Location = New System.Drawing.Point(11, 12)
        Me.A243.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A243.Name = "A243"
        Me.A243.Size = New System.Drawing.Size(56, 24)
        Me.A243.TabIndex = 0
        Me.A243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A244
        '
        Me.A244.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A244.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A244.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A244.Location = New System.Drawing.Point(11, 12)
        Me.A244.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A244.Name = "A244"
        Me.A244.Size = New System.Drawing.Size(56, 24)
        Me.A244.TabIndex = 0
        Me.A244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A245
        '
        Me.A245.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A245.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A245.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A245.Location = New System.Drawing.Point(11, 12)
        Me.A245.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A245.Name = "A245"
        Me.A245.Size = New System.Drawing.Size(56, 24)
        Me.A245.TabIndex = 0
        Me.A245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A246
        '
        Me.A246.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A246.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A246.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A246.Location = New System.Drawing.Point(11, 12)
        Me.A246.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A246.Name = "A246"
        Me.A246.Size = New System.Drawing.Size(56, 24)
        Me.A246.TabIndex = 0
        Me.A246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A247
        '
        Me.A247.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A247.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A247.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A247.Location = New System.Drawing.Point(11, 12)
        Me.A247.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A247.Name = "A247"
        Me.A247.Size = New System.Drawing.Size(56, 24)
        Me.A247.TabIndex = 0
        Me.A247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A248
        '
        Me.A248.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A248.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A248.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A248.Location = New System.Drawing.Point(11, 12)
        Me.A248.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A248.Name = "A248"
        Me.A248.Size = New System.Drawing.Size(56, 24)
        Me.A248.TabIndex = 0
        Me.A248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A249
        '
        Me.A249.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A249.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A249.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A249.Location = New System.Drawing.Point(11, 12)
        Me.A249.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A249.Name = "A249"
        Me.A249.Size = New System.Drawing.Size(56, 24)
        Me.A249.TabIndex = 0
        Me.A249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A250
        '
        Me.A250.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A250.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A250.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A250.Location = New System.Drawing.Point(11, 12)
        Me.A250.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A250.Name = "A250"
        Me.A250.Size = New System.Drawing.Size(56, 24)
        Me.A250.TabIndex = 0
        Me.A250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A251
        '
        Me.A251.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A251.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A251.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A251.Location = New System.Drawing.Point(11, 12)
        Me.A251.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A251.Name = "A251"
        Me.A251.Size = New System.Drawing.Size(56, 24)
        Me.A251.TabIndex = 0
        Me.A251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A252
        '
        Me.A252.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A252.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A252.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A252.Location = New System.Drawing.Point(11, 12)
        Me.A252.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A252.Name = "A252"
        Me.A252.Size = New System.Drawing.Size(56, 24)
        Me.A252.TabIndex = 0
        Me.A252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A253
        '
        Me.A253.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A253.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A253.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A253.Location = New System.Drawing.Point(11, 12)
        Me.A253.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A253.Name = "A253"
        Me.A253.Size = New System.Drawing.Size(56, 24)
        Me.A253.TabIndex = 0
        Me.A253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A254
        '
        Me.A254.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A254.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A254.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A254.Location = New System.Drawing.Point(11, 12)
        Me.A254.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A254.Name = "A254"
        Me.A254.Size = New System.Drawing.Size(56, 24)
        Me.A254.TabIndex = 0
        Me.A254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A255
        '
        Me.A255.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A255.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A255.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A255.Location = New System.Drawing.Point(11, 12)
        Me.A255.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A255.Name = "A255"
        Me.A255.Size = New System.Drawing.Size(56, 24)
        Me.A255.TabIndex = 0
        Me.A255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HiMeasure
        '
        Me.HiMeasure.Dock = System.Windows.Forms.DockStyle.Left
        Me.HiMeasure.Location = New System.Drawing.Point(0, 0)
        Me.HiMeasure.Margin = New System.Windows.Forms.Padding(2)
        Me.HiMeasure.Name = "HiMeasure"
        Me.HiMeasure.Size = New System.Drawing.Size(1, 324)
        Me.HiMeasure.TabIndex = 1
        '
        'A032
        '
        Me.A032.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A032.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A032.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A032.Location = New System.Drawing.Point(11, 12)
        Me.A032.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A032.Name = "A032"
        Me.A032.Size = New System.Drawing.Size(56, 24)
        Me.A032.TabIndex = 2
        Me.A032.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A031
        '
        Me.A031.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.A031.ContextMenuStrip = Me.ContextMenuStrip1
        Me.A031.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A031.Location = New System.Drawing.Point(11, 12)
        Me.A031.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.A031.Name = "A031"
        Me.A031.Size = New System.Drawing.Size(56, 24)
        Me.A031.TabIndex = 3
        Me.A031.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 324)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(941, 30)
        Me.Panel1.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(289, 130)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 29)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(123, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(642, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Klicken Sie mit der rechten Maustaste auf ein Zeichen, um es zu kopieren – Drücke" & _
            "n Sie eine Taste, um ihren ASCII-Code zu ermitteln"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(7, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ASCII-Code:"
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(940, 40)
        Me.Panel2.TabIndex = 6
        Me.Panel2.Visible = False
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(940, 40)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "##"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer3
        '
        Me.Timer3.Interval = 3000
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(941, 354)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.HiMeasure)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.A031)
        Me.Controls.Add(Me.A032)
        Me.Controls.Add(Me.A001)
        Me.Controls.Add(Me.A002)
        Me.Controls.Add(Me.A003)
        Me.Controls.Add(Me.A004)
        Me.Controls.Add(Me.A005)
        Me.Controls.Add(Me.A006)
        Me.Controls.Add(Me.A007)
        Me.Controls.Add(Me.A008)
        Me.Controls.Add(Me.A009)
        Me.Controls.Add(Me.A010)
        Me.Controls.Add(Me.A011)
        Me.Controls.Add(Me.A012)
        Me.Controls.Add(Me.A013)
        Me.Controls.Add(Me.A014)
        Me.Controls.Add(Me.A015)
        Me.Controls.Add(Me.A016)
        Me.Controls.Add(Me.A017)
        Me.Controls.Add(Me.A018)
        Me.Controls.Add(Me.A019)
        Me.Controls.Add(Me.A020)
        Me.Controls.Add(Me.A021)
        Me.Controls.Add(Me.A022)
        Me.Controls.Add(Me.A023)
        Me.Controls.Add(Me.A024)
        Me.Controls.Add(Me.A025)
        Me.Controls.Add(Me.A026)
        Me.Controls.Add(Me.A027)
        Me.Controls.Add(Me.A028)
        Me.Controls.Add(Me.A029)
        Me.Controls.Add(Me.A030)
        Me.Controls.Add(Me.A033)
        Me.Controls.Add(Me.A034)
        Me.Controls.Add(Me.A035)
        Me.Controls.Add(Me.A036)
        Me.Controls.Add(Me.A037)
        Me.Controls.Add(Me.A038)
        Me.Controls.Add(Me.A039)
        Me.Controls.Add(Me.A040)
        Me.Controls.Add(Me.A041)
        Me.Controls.Add(Me.A042)
        Me.Controls.Add(Me.A043)
        Me.Controls.Add(Me.A044)
        Me.Controls.Add(Me.A045)
        Me.Controls.Add(Me.A046)
        Me.Controls.Add(Me.A047)
        Me.Controls.Add(Me.A048)
        Me.Controls.Add(Me.A049)
        Me.Controls.Add(Me.A050)
        Me.Controls.Add(Me.A051)
        Me.Controls.Add(Me.A052)
        Me.Controls.Add(Me.A053)
        Me.Controls.Add(Me.A054)
        Me.Controls.Add(Me.A055)
        Me.Controls.Add(Me.A056)
        Me.Controls.Add(Me.A057)
        Me.Controls.Add(Me.A058)
        Me.Controls.Add(Me.A059)
        Me.Controls.Add(Me.A060)
        Me.Controls.Add(Me.A061)
        Me.Controls.Add(Me.A062)
        Me.Controls.Add(Me.A063)
        Me.Controls.Add(Me.A064)
        Me.Controls.Add(Me.A065)
        Me.Controls.Add(Me.A066)
        Me.Controls.Add(Me.A067)
        Me.Controls.Add(Me.A068)
        Me.Controls.Add(Me.A069)
        Me.Controls.Add(Me.A070)
        Me.Controls.Add(Me.A071)
        Me.Controls.Add(Me.A072)
        Me.Controls.Add(Me.A073)
        Me.Controls.Add(Me.A074)
        Me.Controls.Add(Me.A075)
        Me.Controls.Add(Me.A076)
        Me.Controls.Add(Me.A077)
        Me.Controls.Add(Me.A078)
        Me.Controls.Add(Me.A079)
        Me.Controls.Add(Me.A080)
        Me.Controls.Add(Me.A081)
        Me.Controls.Add(Me.A082)
        Me.Controls.Add(Me.A083)
        Me.Controls.Add(Me.A084)
        Me.Controls.Add(Me.A085)
        Me.Controls.Add(Me.A086)
        Me.Controls.Add(Me.A087)
        Me.Controls.Add(Me.A088)
        Me.Controls.Add(Me.A089)
        Me.Controls.Add(Me.A090)
        Me.Controls.Add(Me.A091)
        Me.Controls.Add(Me.A092)
        Me.Controls.Add(Me.A093)
        Me.Controls.Add(Me.A094)
        Me.Controls.Add(Me.A095)
        Me.Controls.Add(Me.A096)
        Me.Controls.Add(Me.A097)
        Me.Controls.Add(Me.A098)
        Me.Controls.Add(Me.A099)
        Me.Controls.Add(Me.A100)
        Me.Controls.Add(Me.A101)
        Me.Controls.Add(Me.A102)
        Me.Controls.Add(Me.A103)
        Me.Controls.Add(Me.A104)
        Me.Controls.Add(Me.A105)
        Me.Controls.Add(Me.A106)
        Me.Controls.Add(Me.A107)
        Me.Controls.Add(Me.A108)
        Me.Controls.Add(Me.A109)
        Me.Controls.Add(Me.A110)
        Me.Controls.Add(Me.A111)
        Me.Controls.Add(Me.A112)
        Me.Controls.Add(Me.A113)
        Me.Controls.Add(Me.A114)
        Me.Controls.Add(Me.A115)
        Me.Controls.Add(Me.A116)
        Me.Controls.Add(Me.A117)
        Me.Controls.Add(Me.A118)
        Me.Controls.Add(Me.A119)
        Me.Controls.Add(Me.A120)
        Me.Controls.Add(Me.A121)
        Me.Controls.Add(Me.A122)
        Me.Controls.Add(Me.A123)
        Me.Controls.Add(Me.A124)
        Me.Controls.Add(Me.A125)
        Me.Controls.Add(Me.A126)
        Me.Controls.Add(Me.A127)
        Me.Controls.Add(Me.A128)
        Me.Controls.Add(Me.A129)
        Me.Controls.Add(Me.A130)
        Me.Controls.Add(Me.A131)
        Me.Controls.Add(Me.A132)
        Me.Controls.Add(Me.A133)
        Me.Controls.Add(Me.A134)
        Me.Controls.Add(Me.A135)
        Me.Controls.Add(Me.A136)
        Me.Controls.Add(Me.A137)
        Me.Controls.Add(Me.A138)
        Me.Controls.Add(Me.A139)
        Me.Controls.Add(Me.A140)
        Me.Controls.Add(Me.A141)
        Me.Controls.Add(Me.A142)
        Me.Controls.Add(Me.A143)
        Me.Controls.Add(Me.A144)
        Me.Controls.Add(Me.A145)
        Me.Controls.Add(Me.A146)
        Me.Controls.Add(Me.A147)
        Me.Controls.Add(Me.A148)
        Me.Controls.Add(Me.A149)
        Me.Controls.Add(Me.A150)
        Me.Controls.Add(Me.A151)
        Me.Controls.Add(Me.A152)
        Me.Controls.Add(Me.A153)
        Me.Controls.Add(Me.A154)
        Me.Controls.Add(Me.A155)
        Me.Controls.Add(Me.A156)
        Me.Controls.Add(Me.A157)
        Me.Controls.Add(Me.A158)
        Me.Controls.Add(Me.A159)
        Me.Controls.Add(Me.A160)
        Me.Controls.Add(Me.A161)
        Me.Controls.Add(Me.A162)
        Me.Controls.Add(Me.A163)
        Me.Controls.Add(Me.A164)
        Me.Controls.Add(Me.A165)
        Me.Controls.Add(Me.A166)
        Me.Controls.Add(Me.A167)
        Me.Controls.Add(Me.A168)
        Me.Controls.Add(Me.A169)
        Me.Controls.Add(Me.A170)
        Me.Controls.Add(Me.A171)
        Me.Controls.Add(Me.A172)
        Me.Controls.Add(Me.A173)
        Me.Controls.Add(Me.A174)
        Me.Controls.Add(Me.A175)
        Me.Controls.Add(Me.A176)
        Me.Controls.Add(Me.A177)
        Me.Controls.Add(Me.A178)
        Me.Controls.Add(Me.A179)
        Me.Controls.Add(Me.A180)
        Me.Controls.Add(Me.A181)
        Me.Controls.Add(Me.A182)
        Me.Controls.Add(Me.A183)
        Me.Controls.Add(Me.A184)
        Me.Controls.Add(Me.A185)
        Me.Controls.Add(Me.A186)
        Me.Controls.Add(Me.A187)
        Me.Controls.Add(Me.A188)
        Me.Controls.Add(Me.A189)
        Me.Controls.Add(Me.A190)
        Me.Controls.Add(Me.A191)
        Me.Controls.Add(Me.A192)
        Me.Controls.Add(Me.A193)
        Me.Controls.Add(Me.A194)
        Me.Controls.Add(Me.A195)
        Me.Controls.Add(Me.A196)
        Me.Controls.Add(Me.A197)
        Me.Controls.Add(Me.A198)
        Me.Controls.Add(Me.A199)
        Me.Controls.Add(Me.A200)
        Me.Controls.Add(Me.A201)
        Me.Controls.Add(Me.A202)
        Me.Controls.Add(Me.A203)
        Me.Controls.Add(Me.A204)
        Me.Controls.Add(Me.A205)
        Me.Controls.Add(Me.A206)
        Me.Controls.Add(Me.A207)
        Me.Controls.Add(Me.A208)
        Me.Controls.Add(Me.A209)
        Me.Controls.Add(Me.A210)
        Me.Controls.Add(Me.A211)
        Me.Controls.Add(Me.A212)
        Me.Controls.Add(Me.A213)
        Me.Controls.Add(Me.A214)
        Me.Controls.Add(Me.A215)
        Me.Controls.Add(Me.A216)
        Me.Controls.Add(Me.A217)
        Me.Controls.Add(Me.A218)
        Me.Controls.Add(Me.A219)
        Me.Controls.Add(Me.A220)
        Me.Controls.Add(Me.A221)
        Me.Controls.Add(Me.A222)
        Me.Controls.Add(Me.A223)
        Me.Controls.Add(Me.A224)
        Me.Controls.Add(Me.A225)
        Me.Controls.Add(Me.A226)
        Me.Controls.Add(Me.A227)
        Me.Controls.Add(Me.A228)
        Me.Controls.Add(Me.A229)
        Me.Controls.Add(Me.A230)
        Me.Controls.Add(Me.A231)
        Me.Controls.Add(Me.A232)
        Me.Controls.Add(Me.A233)
        Me.Controls.Add(Me.A234)
        Me.Controls.Add(Me.A235)
        Me.Controls.Add(Me.A236)
        Me.Controls.Add(Me.A237)
        Me.Controls.Add(Me.A238)
        Me.Controls.Add(Me.A239)
        Me.Controls.Add(Me.A240)
        Me.Controls.Add(Me.A241)
        Me.Controls.Add(Me.A242)
        Me.Controls.Add(Me.A243)
        Me.Controls.Add(Me.A244)
        Me.Controls.Add(Me.A245)
        Me.Controls.Add(Me.A246)
        Me.Controls.Add(Me.A247)
        Me.Controls.Add(Me.A248)
        Me.Controls.Add(Me.A249)
        Me.Controls.Add(Me.A250)
        Me.Controls.Add(Me.A251)
        Me.Controls.Add(Me.A252)
        Me.Controls.Add(Me.A253)
        Me.Controls.Add(Me.A254)
        Me.Controls.Add(Me.A255)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(6000, 629)
        Me.Name = "Form10"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ASCII-Code-Tabelle"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
