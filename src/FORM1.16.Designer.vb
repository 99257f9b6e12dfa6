Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Me.ComboBox125.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox125.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox125.Name = "ComboBox125"
        Me.ComboBox125.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox125.TabIndex = 26
        '
        'ComboBox126
        '
        Me.ComboBox126.FormattingEnabled = True
        Me.ComboBox126.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox126.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox126.Name = "ComboBox126"
        Me.ComboBox126.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox126.TabIndex = 25
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(51, 298)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(74, 19)
        Me.Label165.TabIndex = 24
        Me.Label165.Text = "Label165"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(51, 246)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(74, 19)
        Me.Label166.TabIndex = 23
        Me.Label166.Text = "Label166"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(51, 193)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(74, 19)
        Me.Label167.TabIndex = 22
        Me.Label167.Text = "Label167"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(51, 142)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(74, 19)
        Me.Label168.TabIndex = 21
        Me.Label168.Text = "Label168"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(51, 93)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(74, 19)
        Me.Label169.TabIndex = 20
        Me.Label169.Text = "Label169"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(51, 42)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(74, 19)
        Me.Label170.TabIndex = 19
        Me.Label170.Text = "Label170"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage16.Controls.Add(Me.GroupBox63)
        Me.TabPage16.Controls.Add(Me.Button45)
        Me.TabPage16.Controls.Add(Me.Button46)
        Me.TabPage16.Controls.Add(Me.Button47)
        Me.TabPage16.Controls.Add(Me.GroupBox64)
        Me.TabPage16.Controls.Add(Me.GroupBox65)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "SEM-2"
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.TextBox27)
        Me.GroupBox63.Controls.Add(Me.TextBox28)
        Me.GroupBox63.Controls.Add(Me.Label171)
        Me.GroupBox63.Controls.Add(Me.Label172)
        Me.GroupBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox63.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox63.TabIndex = 24
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "Clock Board"
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(75, 54)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(108, 22)
        Me.TextBox27.TabIndex = 3
        '
        'TextBox28
        '
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(75, 21)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(108, 22)
        Me.TextBox28.TabIndex = 2
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(18, 54)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(39, 16)
        Me.Label171.TabIndex = 1
        Me.Label171.Text = "Date"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(17, 23)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(37, 16)
        Me.Label172.TabIndex = 0
        Me.Label172.Text = "Time"
        '
        'Button45
        '
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.Location = New System.Drawing.Point(1127, 544)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(72, 26)
        Me.Button45.TabIndex = 23
        Me.Button45.Text = "EXIT"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(1091, 338)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(131, 39)
        Me.Button46.TabIndex = 22
        Me.Button46.Text = "REFRESH"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button47.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button47.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(1091, 257)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(131, 39)
        Me.Button47.TabIndex = 21
        Me.Button47.Text = "CGCP"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.ComboBox127)
        Me.GroupBox64.Controls.Add(Me.Label173)
        Me.GroupBox64.Controls.Add(Me.ComboBox128)
        Me.GroupBox64.Controls.Add(Me.Label174)
        Me.GroupBox64.Controls.Add(Me.ComboBox129)
        Me.GroupBox64.Controls.Add(Me.Label175)
        Me.GroupBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox64.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox64.TabIndex = 20
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "PRACTICAL"
        '
        'ComboBox127
        '
        Me.ComboBox127.FormattingEnabled = True
        Me.ComboBox127.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox127.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox127.Name = "ComboBox127"
        Me.ComboBox127.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox127.TabIndex = 33
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(51, 148)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(74, 19)
        Me.Label173.TabIndex = 39
        Me.Label173.Text = "Label173"
        '
        'ComboBox128
        '
        Me.ComboBox128.FormattingEnabled = True
        Me.ComboBox128.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox128.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox128.Name = "ComboBox128"
        Me.ComboBox128.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox128.TabIndex = 32
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Location = New System.Drawing.Point(51, 95)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(74, 19)
        Me.Label174.TabIndex = 38
        Me.Label174.Text = "Label174"
        '
        'ComboBox129
        '
        Me.ComboBox129.FormattingEnabled = True
        Me.ComboBox129.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox129.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox129.Name = "ComboBox129"
        Me.ComboBox129.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox129.TabIndex = 31
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(51, 42)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(74, 19)
        Me.Label175.TabIndex = 37
        Me.Label175.Text = "Label175"
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.ComboBox130)
        Me.GroupBox65.Controls.Add(Me.ComboBox131)
        Me.GroupBox65.Controls.Add(Me.ComboBox132)
        Me.GroupBox65.Controls.Add(Me.ComboBox133)
        Me.GroupBox65.Controls.Add(Me.ComboBox134)
        Me.GroupBox65.Controls.Add(Me.ComboBox135)
        Me.GroupBox65.Controls.Add(Me.Label176)
        Me.GroupBox65.Controls.Add(Me.Label177)
        Me.GroupBox65.Controls.Add(Me.Label178)
        Me.GroupBox65.Controls.Add(Me.Label179)
        Me.GroupBox65.Controls.Add(Me.Label180)
        Me.GroupBox65.Controls.Add(Me.Label181)
        Me.GroupBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox65.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox65.TabIndex = 19
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "THEORY"
        '
        'ComboBox130
        '
        Me.ComboBox130.FormattingEnabled = True
        Me.ComboBox130.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox130.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox130.Name = "ComboBox130"
        Me.ComboBox130.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox130.TabIndex = 30
        '
        'ComboBox131
        '
        Me.ComboBox131.FormattingEnabled = True
        Me.ComboBox131.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox131.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox131.Name = "ComboBox131"
        Me.ComboBox131.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox131.TabIndex = 29
        '
        'ComboBox132
        '
        Me.ComboBox132.FormattingEnabled = True
        Me.ComboBox132.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox132.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox132.Name = "ComboBox132"
        Me.ComboBox132.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox132.TabIndex = 28
        '
        'ComboBox133
        '
        Me.ComboBox133.FormattingEnabled = True
        Me.ComboBox133.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox133.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox133.Name = "ComboBox133"
        Me.ComboBox133.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox133.TabIndex = 27
        '
        'ComboBox134
        '
        Me.ComboBox134.FormattingEnabled = True
        Me.ComboBox134.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox134.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox134.Name = "ComboBox134"
        Me.ComboBox134.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox134.TabIndex = 26
        '
        'ComboBox135
        '
        Me.ComboBox135.FormattingEnabled = True
        Me.ComboBox135.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox135.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox135.Name = "ComboBox135"
        Me.ComboBox135.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox135.TabIndex = 25
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(51, 298)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(74, 19)
        Me.Label176.TabIndex = 24
        Me.Label176.Text = "Label176"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(51, 246)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(74, 19)
        Me.Label177.TabIndex = 23
        Me.Label177.Text = "Label177"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.Location = New System.Drawing.Point(51, 193)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(74, 19)
        Me.Label178.TabIndex = 22
        Me.Label178.Text = "Label178"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(51, 142)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(74, 19)
        Me.Label179.TabIndex = 21
        Me.Label179.Text = "Label179"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(51, 93)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(74, 19)
        Me.Label180.TabIndex = 20
        Me.Label180.Text = "Label180"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(51, 42)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(74, 19)
        Me.Label181.TabIndex = 19
        Me.Label181.Text = "Label181"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage17.Controls.Add(Me.GroupBox66)
        Me.TabPage17.Controls.Add(Me.Button48)
        Me.TabPage17.Controls.Add(Me.Button49)
        Me.TabPage17.Controls.Add(Me.Button50)
        Me.TabPage17.Controls.Add(Me.GroupBox67)
        Me.TabPage17.Controls.Add(Me.GroupBox68)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "SEM-3"
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.TextBox29)
        Me.GroupBox66.Controls.Add(Me.TextBox30)
        Me.GroupBox66.Controls.Add(Me.Label182)
        Me.GroupBox66.Controls.Add(Me.Label183)
        Me.GroupBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox66.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox66.TabIndex = 24
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "Clock Board"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(75, 54)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(108, 22)
        Me.TextBox29.TabIndex = 3
        '
        'TextBox30
        '
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(75, 21)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(108, 22)
        Me.TextBox30.TabIndex = 2
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.Location = New System.Drawing.Point(18, 54)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(39, 16)
        Me.Label182.TabIndex = 1
        Me.Label182.Text = "Date"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(17, 23)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(37, 16)
        Me.Label183.TabIndex = 0
        Me.Label183.Text = "Time"
        '
        'Button48
        '
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button48.Location = New System.Drawing.Point(1127, 544)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(72, 26)
        Me.Button48.TabIndex = 23
        Me.Button48.Text = "EXIT"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(1091, 338)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(131, 39)
        Me.Button49.TabIndex = 22
        Me.Button49.Text = "REFRESH"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button50.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button50.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(1091, 257)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(131, 39)
        Me.Button50.TabIndex = 21
        Me.Button50.Text = "CGCP"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.ComboBox136)
        Me.GroupBox67.Controls.Add(Me.Label184)
        Me.GroupBox67.Controls.Add(Me.ComboBox137)
        Me.GroupBox67.Controls.Add(Me.Label185)
        Me.GroupBox67.Controls.Add(Me.ComboBox138)
        Me.GroupBox67.Controls.Add(Me.Label186)
        Me.GroupBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox67.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox67.TabIndex = 20
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "PRACTICAL"
        '
        'ComboBox136
        '
        Me.ComboBox136.FormattingEnabled = True
        Me.ComboBox136.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox136.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox136.Name = "ComboBox136"
        Me.ComboBox136.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox136.TabIndex = 33
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(51, 148)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(74, 19)
        Me.Label184.TabIndex = 39
        Me.Label184.Text = "Label184"
        '
        'ComboBox137
        '
        Me.ComboBox137.FormattingEnabled = True
        Me.ComboBox137.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox137.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox137.Name = "ComboBox137"
        Me.ComboBox137.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox137.TabIndex = 32
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Black
        Me.Label185.Location = New System.Drawing.Point(51, 95)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(74, 19)
        Me.Label185.TabIndex = 38
        Me.Label185.Text = "Label185"
        '
        'ComboBox138
        '
        Me.ComboBox138.FormattingEnabled = True
        Me.ComboBox138.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox138.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox138.Name = "ComboBox138"
        Me.ComboBox138.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox138.TabIndex = 31
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.Location = New System.Drawing.Point(51, 42)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(74, 19)
        Me.Label186.TabIndex = 37
        Me.Label186.Text = "Label186"
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.ComboBox139)
        Me.GroupBox68.Controls.Add(Me.ComboBox140)
        Me.GroupBox68.Controls.Add(Me.ComboBox141)
        Me.GroupBox68.Controls.Add(Me.ComboBox142)
        Me.GroupBox68.Controls.Add(Me.ComboBox143)
        Me.GroupBox68.Controls.Add(Me.ComboBox144)
        Me.GroupBox68.Controls.Add(Me.Label187)
        Me.GroupBox68.Controls.Add(Me.Label188)
        Me.GroupBox68.Controls.Add(Me.Label189)
        Me.GroupBox68.Controls.Add(Me.Label190)
        Me.GroupBox68.Controls.Add(Me.Label191)
        Me.GroupBox68.Controls.Add(Me.Label192)
        Me.GroupBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox68.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox68.TabIndex = 19
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "THEORY"
        '
        'ComboBox139
        '
        Me.ComboBox139.FormattingEnabled = True
        Me.ComboBox139.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox139.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox139.Name = "ComboBox139"
        Me.ComboBox139.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox139.TabIndex = 30
        '
        'ComboBox140
        '
        Me.ComboBox140.FormattingEnabled = True
        Me.ComboBox140.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox140.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox140.Name = "ComboBox140"
        Me.ComboBox140.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox140.TabIndex = 29
        '
        'ComboBox141
        '
        Me.ComboBox141.FormattingEnabled = True
        Me.ComboBox141.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox141.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox141.Name = "ComboBox141"
        Me.ComboBox141.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox141.TabIndex = 28
        '
        'ComboBox142
        '
        Me.ComboBox142.FormattingEnabled = True
        Me.ComboBox142.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox142.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox142.Name = "ComboBox142"
        Me.ComboBox142.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox142.TabIndex = 27
        '
        'ComboBox143
        '
        Me.ComboBox143.FormattingEnabled = True
        Me.ComboBox143.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox143.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox143.Name = "ComboBox143"
        Me.ComboBox143.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox143.TabIndex = 26
        '
        'ComboBox144
        '
        Me.ComboBox144.FormattingEnabled = True
        Me.ComboBox144.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox144.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox144.Name = "ComboBox144"
        Me.ComboBox144.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox144.TabIndex = 25
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(51, 298)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(74, 19)
        Me.Label187.TabIndex = 24
        Me.Label187.Text = "Label187"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(51, 246)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(74, 19)
        Me.Label188.TabIndex = 23
        Me.Label188.Text = "Label188"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(51, 193)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(74, 19)
        Me.Label189.TabIndex = 22
        Me.Label189.Text = "Label189"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(51, 142)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(74, 19)
        Me.Label190.TabIndex = 21
        Me.Label190.Text = "Label190"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(51, 93)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(74, 19)
        Me.Label191.TabIndex = 20
        Me.Label191.Text = "Label191"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.Location = New System.Drawing.Point(51, 42)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(74, 19)
        Me.Label192.TabIndex = 19
        Me.Label192.Text = "Label192"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage18.Controls.Add(Me.GroupBox69)
        Me.TabPage18.Controls.Add(Me.Button51)
        Me.TabPage18.Controls.Add(Me.Button52)
        Me.TabPage18.Controls.Add(Me.Button53)
        Me.TabPage18.Controls.Add(Me.GroupBox70)
        Me.TabPage18.Controls.Add(Me.GroupBox71)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage18.TabIndex = 3
        Me.TabPage18.Text = "SEM-4"
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.TextBox31)
        Me.GroupBox69.Controls.Add(Me.TextBox32)
        Me.GroupBox69.Controls.Add(Me.Label193)
        Me.GroupBox69.Controls.Add(Me.Label194)
        Me.GroupBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox69.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox69.TabIndex = 24
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "Clock Board"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(75, 54)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(108, 22)
        Me.TextBox31.TabIndex = 3
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(75, 21)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(108, 22)
        Me.TextBox32.TabIndex = 2
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(18, 54)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(39, 16)
        Me.Label193.TabIndex = 1
        Me.Label193.Text = "Date"
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.Location = New System.Drawing.Point(17, 23)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(37, 16)
        Me.Label194.TabIndex = 0
        Me.Label194.Text = "Time"
        '
        'Button51
        '
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.Location = New System.Drawing.Point(1127, 544)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(72, 26)
        Me.Button51.TabIndex = 23
        Me.Button51.Text = "EXIT"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button52.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(1091, 338)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(131, 39)
        Me.Button52.TabIndex = 22
        Me.Button52.Text = "REFRESH"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button53.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button53.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button53.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(1091, 257)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(131, 39)
        Me.Button53.TabIndex = 21
        Me.Button53.Text = "CGCP"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.ComboBox145)
        Me.GroupBox70.Controls.Add(Me.Label195)
        Me.GroupBox70.Controls.Add(Me.ComboBox146)
        Me.GroupBox70.Controls.Add(Me.Label196)
        Me.GroupBox70.Controls.Add(Me.ComboBox147)
        Me.GroupBox70.Controls.Add(Me.Label197)
        Me.GroupBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox70.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox70.TabIndex = 20
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "PRACTICAL"
        '
        'ComboBox145
        '
        Me.ComboBox145.FormattingEnabled = True
        Me.ComboBox145.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox145.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox145.Name = "ComboBox145"
        Me.ComboBox145.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox145.TabIndex = 33
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(51, 148)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(74, 19)
        Me.Label195.TabIndex = 39
        Me.Label195.Text = "Label195"
        '
        'ComboBox146
        '
        Me.ComboBox146.FormattingEnabled = True
        Me.ComboBox146.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox146.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox146.Name = "ComboBox146"
        Me.ComboBox146.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox146.TabIndex = 32
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(51, 95)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(74, 19)
        Me.Label196.TabIndex = 38
        Me.Label196.Text = "Label196"
        '
        'ComboBox147
        '
        Me.ComboBox147.FormattingEnabled = True
        Me.ComboBox147.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox147.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox147.Name = "ComboBox147"
        Me.ComboBox147.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox147.TabIndex = 31
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(51, 42)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(74, 19)
        Me.Label197.TabIndex = 37
        Me.Label197.Text = "Label197"
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.ComboBox148)
        Me.GroupBox71.Controls.Add(Me.ComboBox149)
        Me.GroupBox71.Controls.Add(Me.ComboBox150)
        Me.GroupBox71.Controls.Add(Me.ComboBox151)
        Me.GroupBox71.Controls.Add(Me.ComboBox152)
        Me.GroupBox71.Controls.Add(Me.ComboBox153)
        Me.GroupBox71.Controls.Add(Me.Label198)
        Me.GroupBox71.Controls.Add(Me.Label199)
        Me.GroupBox71.Controls.Add(Me.Label200)
        Me.GroupBox71.Controls.Add(Me.Label201)
        Me.GroupBox71.Controls.Add(Me.Label202)
        Me.GroupBox71.Controls.Add(Me.Label203)
        Me.GroupBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox71.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox71.TabIndex = 19
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "THEORY"
        '
        'ComboBox148
        '
        Me.ComboBox148.FormattingEnabled = True
        Me.ComboBox148.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox148.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox148.Name = "ComboBox148"
        Me.ComboBox148.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox148.TabIndex = 30
        '
        'ComboBox149
        '
        Me.ComboBox149.FormattingEnabled = True
        Me.ComboBox149.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox149.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox149.Name = "ComboBox149"
        Me.ComboBox149.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox149.TabIndex = 29
        '
        'ComboBox150
        '
        Me.ComboBox150.FormattingEnabled = True
        Me.ComboBox150.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox150.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox150.Name = "ComboBox150"
        Me.ComboBox150.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox150.TabIndex = 28
        '
        'ComboBox151
        '
        Me.ComboBox151.FormattingEnabled = True
        Me.ComboBox151.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox151.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox151.Name = "ComboBox151"
        Me.ComboBox151.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox151.TabIndex = 27
        '
        'ComboBox152
        '
        Me.ComboBox152.FormattingEnabled = True
        Me.ComboBox152.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox152.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox152.Name = "ComboBox152"
        Me.ComboBox152.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox152.TabIndex = 26
        '
        'ComboBox153
        '
        Me.ComboBox153.FormattingEnabled = True
        Me.ComboBox153.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox153.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox153.Name = "ComboBox153"
        Me.ComboBox153.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox153.TabIndex = 25
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.Location = New System.Drawing.Point(51, 298)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(74, 19)
        Me.Label198.TabIndex = 24
        Me.Label198.Text = "Label198"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(51, 246)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(74, 19)
        Me.Label199.TabIndex = 23
        Me.Label199.Text = "Label199"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(51, 193)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(74, 19)
        Me.Label200.TabIndex = 22
        Me.Label200.Text = "Label200"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(51, 142)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(74, 19)
        Me.Label201.TabIndex = 21
        Me.Label201.Text = "Label201"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
    End Sub

End Class
