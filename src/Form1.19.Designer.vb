Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        Me.Button98.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.Location = New System.Drawing.Point(1091, 257)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(131, 39)
        Me.Button98.TabIndex = 21
        Me.Button98.Text = "CGCP"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'GroupBox115
        '
        Me.GroupBox115.Controls.Add(Me.ComboBox280)
        Me.GroupBox115.Controls.Add(Me.Label360)
        Me.GroupBox115.Controls.Add(Me.ComboBox281)
        Me.GroupBox115.Controls.Add(Me.Label361)
        Me.GroupBox115.Controls.Add(Me.ComboBox282)
        Me.GroupBox115.Controls.Add(Me.Label362)
        Me.GroupBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox115.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox115.Name = "GroupBox115"
        Me.GroupBox115.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox115.TabIndex = 20
        Me.GroupBox115.TabStop = False
        Me.GroupBox115.Text = "PRACTICAL"
        '
        'ComboBox280
        '
        Me.ComboBox280.FormattingEnabled = True
        Me.ComboBox280.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox280.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox280.Name = "ComboBox280"
        Me.ComboBox280.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox280.TabIndex = 33
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.Location = New System.Drawing.Point(51, 148)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(74, 19)
        Me.Label360.TabIndex = 39
        Me.Label360.Text = "Label360"
        '
        'ComboBox281
        '
        Me.ComboBox281.FormattingEnabled = True
        Me.ComboBox281.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox281.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox281.Name = "ComboBox281"
        Me.ComboBox281.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox281.TabIndex = 32
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Location = New System.Drawing.Point(51, 95)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(74, 19)
        Me.Label361.TabIndex = 38
        Me.Label361.Text = "Label361"
        '
        'ComboBox282
        '
        Me.ComboBox282.FormattingEnabled = True
        Me.ComboBox282.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox282.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox282.Name = "ComboBox282"
        Me.ComboBox282.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox282.TabIndex = 31
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.Location = New System.Drawing.Point(51, 42)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(74, 19)
        Me.Label362.TabIndex = 37
        Me.Label362.Text = "Label362"
        '
        'GroupBox116
        '
        Me.GroupBox116.Controls.Add(Me.ComboBox283)
        Me.GroupBox116.Controls.Add(Me.ComboBox284)
        Me.GroupBox116.Controls.Add(Me.ComboBox285)
        Me.GroupBox116.Controls.Add(Me.ComboBox286)
        Me.GroupBox116.Controls.Add(Me.ComboBox287)
        Me.GroupBox116.Controls.Add(Me.ComboBox288)
        Me.GroupBox116.Controls.Add(Me.Label363)
        Me.GroupBox116.Controls.Add(Me.Label364)
        Me.GroupBox116.Controls.Add(Me.Label365)
        Me.GroupBox116.Controls.Add(Me.Label366)
        Me.GroupBox116.Controls.Add(Me.Label367)
        Me.GroupBox116.Controls.Add(Me.Label368)
        Me.GroupBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox116.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox116.Name = "GroupBox116"
        Me.GroupBox116.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox116.TabIndex = 19
        Me.GroupBox116.TabStop = False
        Me.GroupBox116.Text = "THEORY"
        '
        'ComboBox283
        '
        Me.ComboBox283.FormattingEnabled = True
        Me.ComboBox283.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox283.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox283.Name = "ComboBox283"
        Me.ComboBox283.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox283.TabIndex = 30
        '
        'ComboBox284
        '
        Me.ComboBox284.FormattingEnabled = True
        Me.ComboBox284.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox284.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox284.Name = "ComboBox284"
        Me.ComboBox284.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox284.TabIndex = 29
        '
        'ComboBox285
        '
        Me.ComboBox285.FormattingEnabled = True
        Me.ComboBox285.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox285.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox285.Name = "ComboBox285"
        Me.ComboBox285.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox285.TabIndex = 28
        '
        'ComboBox286
        '
        Me.ComboBox286.FormattingEnabled = True
        Me.ComboBox286.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox286.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox286.Name = "ComboBox286"
        Me.ComboBox286.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox286.TabIndex = 27
        '
        'ComboBox287
        '
        Me.ComboBox287.FormattingEnabled = True
        Me.ComboBox287.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox287.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox287.Name = "ComboBox287"
        Me.ComboBox287.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox287.TabIndex = 26
        '
        'ComboBox288
        '
        Me.ComboBox288.FormattingEnabled = True
        Me.ComboBox288.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox288.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox288.Name = "ComboBox288"
        Me.ComboBox288.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox288.TabIndex = 25
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.Location = New System.Drawing.Point(51, 298)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(74, 19)
        Me.Label363.TabIndex = 24
        Me.Label363.Text = "Label363"
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.Location = New System.Drawing.Point(51, 246)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(74, 19)
        Me.Label364.TabIndex = 23
        Me.Label364.Text = "Label364"
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.Location = New System.Drawing.Point(51, 193)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(74, 19)
        Me.Label365.TabIndex = 22
        Me.Label365.Text = "Label365"
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.Location = New System.Drawing.Point(51, 142)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(74, 19)
        Me.Label366.TabIndex = 21
        Me.Label366.Text = "Label366"
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.Location = New System.Drawing.Point(51, 93)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(74, 19)
        Me.Label367.TabIndex = 20
        Me.Label367.Text = "Label367"
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label368.Location = New System.Drawing.Point(51, 42)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(74, 19)
        Me.Label368.TabIndex = 19
        Me.Label368.Text = "Label368"
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage34.Controls.Add(Me.GroupBox117)
        Me.TabPage34.Controls.Add(Me.Button99)
        Me.TabPage34.Controls.Add(Me.Button100)
        Me.TabPage34.Controls.Add(Me.Button101)
        Me.TabPage34.Controls.Add(Me.GroupBox118)
        Me.TabPage34.Controls.Add(Me.GroupBox119)
        Me.TabPage34.Location = New System.Drawing.Point(4, 22)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage34.TabIndex = 3
        Me.TabPage34.Text = "SEM-4"
        '
        'GroupBox117
        '
        Me.GroupBox117.Controls.Add(Me.TextBox63)
        Me.GroupBox117.Controls.Add(Me.TextBox64)
        Me.GroupBox117.Controls.Add(Me.Label369)
        Me.GroupBox117.Controls.Add(Me.Label370)
        Me.GroupBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox117.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox117.Name = "GroupBox117"
        Me.GroupBox117.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox117.TabIndex = 24
        Me.GroupBox117.TabStop = False
        Me.GroupBox117.Text = "Clock Board"
        '
        'TextBox63
        '
        Me.TextBox63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox63.Location = New System.Drawing.Point(75, 54)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(108, 22)
        Me.TextBox63.TabIndex = 3
        '
        'TextBox64
        '
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(75, 21)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(108, 22)
        Me.TextBox64.TabIndex = 2
        '
        'Label369
        '
        Me.Label369.AutoSize = True
        Me.Label369.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(18, 54)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(39, 16)
        Me.Label369.TabIndex = 1
        Me.Label369.Text = "Date"
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label370.Location = New System.Drawing.Point(17, 23)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(37, 16)
        Me.Label370.TabIndex = 0
        Me.Label370.Text = "Time"
        '
        'Button99
        '
        Me.Button99.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button99.Location = New System.Drawing.Point(1127, 544)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(72, 26)
        Me.Button99.TabIndex = 23
        Me.Button99.Text = "EXIT"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button100.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.Location = New System.Drawing.Point(1091, 338)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(131, 39)
        Me.Button100.TabIndex = 22
        Me.Button100.Text = "REFRESH"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button101.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button101.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button101.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.Location = New System.Drawing.Point(1091, 257)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(131, 39)
        Me.Button101.TabIndex = 21
        Me.Button101.Text = "CGCP"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'GroupBox118
        '
        Me.GroupBox118.Controls.Add(Me.ComboBox289)
        Me.GroupBox118.Controls.Add(Me.Label371)
        Me.GroupBox118.Controls.Add(Me.ComboBox290)
        Me.GroupBox118.Controls.Add(Me.Label372)
        Me.GroupBox118.Controls.Add(Me.ComboBox291)
        Me.GroupBox118.Controls.Add(Me.Label373)
        Me.GroupBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox118.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox118.Name = "GroupBox118"
        Me.GroupBox118.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox118.TabIndex = 20
        Me.GroupBox118.TabStop = False
        Me.GroupBox118.Text = "PRACTICAL"
        '
        'ComboBox289
        '
        Me.ComboBox289.FormattingEnabled = True
        Me.ComboBox289.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox289.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox289.Name = "ComboBox289"
        Me.ComboBox289.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox289.TabIndex = 33
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(51, 148)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(74, 19)
        Me.Label371.TabIndex = 39
        Me.Label371.Text = "Label371"
        '
        'ComboBox290
        '
        Me.ComboBox290.FormattingEnabled = True
        Me.ComboBox290.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox290.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox290.Name = "ComboBox290"
        Me.ComboBox290.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox290.TabIndex = 32
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Location = New System.Drawing.Point(51, 95)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(74, 19)
        Me.Label372.TabIndex = 38
        Me.Label372.Text = "Label372"
        '
        'ComboBox291
        '
        Me.ComboBox291.FormattingEnabled = True
        Me.ComboBox291.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox291.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox291.Name = "ComboBox291"
        Me.ComboBox291.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox291.TabIndex = 31
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(51, 42)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(74, 19)
        Me.Label373.TabIndex = 37
        Me.Label373.Text = "Label373"
        '
        'GroupBox119
        '
        Me.GroupBox119.Controls.Add(Me.ComboBox292)
        Me.GroupBox119.Controls.Add(Me.ComboBox293)
        Me.GroupBox119.Controls.Add(Me.ComboBox294)
        Me.GroupBox119.Controls.Add(Me.ComboBox295)
        Me.GroupBox119.Controls.Add(Me.ComboBox296)
        Me.GroupBox119.Controls.Add(Me.ComboBox297)
        Me.GroupBox119.Controls.Add(Me.Label374)
        Me.GroupBox119.Controls.Add(Me.Label375)
        Me.GroupBox119.Controls.Add(Me.Label376)
        Me.GroupBox119.Controls.Add(Me.Label377)
        Me.GroupBox119.Controls.Add(Me.Label378)
        Me.GroupBox119.Controls.Add(Me.Label379)
        Me.GroupBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox119.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox119.Name = "GroupBox119"
        Me.GroupBox119.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox119.TabIndex = 19
        Me.GroupBox119.TabStop = False
        Me.GroupBox119.Text = "THEORY"
        '
        'ComboBox292
        '
        Me.ComboBox292.FormattingEnabled = True
        Me.ComboBox292.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox292.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox292.Name = "ComboBox292"
        Me.ComboBox292.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox292.TabIndex = 30
        '
        'ComboBox293
        '
        Me.ComboBox293.FormattingEnabled = True
        Me.ComboBox293.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox293.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox293.Name = "ComboBox293"
        Me.ComboBox293.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox293.TabIndex = 29
        '
        'ComboBox294
        '
        Me.ComboBox294.FormattingEnabled = True
        Me.ComboBox294.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox294.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox294.Name = "ComboBox294"
        Me.ComboBox294.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox294.TabIndex = 28
        '
        'ComboBox295
        '
        Me.ComboBox295.FormattingEnabled = True
        Me.ComboBox295.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox295.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox295.Name = "ComboBox295"
        Me.ComboBox295.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox295.TabIndex = 27
        '
        'ComboBox296
        '
        Me.ComboBox296.FormattingEnabled = True
        Me.ComboBox296.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox296.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox296.Name = "ComboBox296"
        Me.ComboBox296.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox296.TabIndex = 26
        '
        'ComboBox297
        '
        Me.ComboBox297.FormattingEnabled = True
        Me.ComboBox297.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox297.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox297.Name = "ComboBox297"
        Me.ComboBox297.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox297.TabIndex = 25
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(51, 298)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(74, 19)
        Me.Label374.TabIndex = 24
        Me.Label374.Text = "Label374"
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label375.Location = New System.Drawing.Point(51, 246)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(74, 19)
        Me.Label375.TabIndex = 23
        Me.Label375.Text = "Label375"
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label376.Location = New System.Drawing.Point(51, 193)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(74, 19)
        Me.Label376.TabIndex = 22
        Me.Label376.Text = "Label376"
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.Location = New System.Drawing.Point(51, 142)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(74, 19)
        Me.Label377.TabIndex = 21
        Me.Label377.Text = "Label377"
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(51, 93)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(74, 19)
        Me.Label378.TabIndex = 20
        Me.Label378.Text = "Label378"
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(51, 42)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(74, 19)
        Me.Label379.TabIndex = 19
        Me.Label379.Text = "Label379"
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage35.Controls.Add(Me.GroupBox120)
        Me.TabPage35.Controls.Add(Me.Button102)
        Me.TabPage35.Controls.Add(Me.Button103)
        Me.TabPage35.Controls.Add(Me.Button104)
        Me.TabPage35.Controls.Add(Me.GroupBox121)
        Me.TabPage35.Controls.Add(Me.GroupBox122)
        Me.TabPage35.Location = New System.Drawing.Point(4, 22)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage35.TabIndex = 4
        Me.TabPage35.Text = "SEM-5"
        '
        'GroupBox120
        '
        Me.GroupBox120.Controls.Add(Me.TextBox65)
        Me.GroupBox120.Controls.Add(Me.TextBox66)
        Me.GroupBox120.Controls.Add(Me.Label380)
        Me.GroupBox120.Controls.Add(Me.Label381)
        Me.GroupBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox120.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox120.Name = "GroupBox120"
        Me.GroupBox120.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox120.TabIndex = 24
        Me.GroupBox120.TabStop = False
        Me.GroupBox120.Text = "Clock Board"
        '
        'TextBox65
        '
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.Location = New System.Drawing.Point(75, 54)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(108, 22)
        Me.TextBox65.TabIndex = 3
        '
        'TextBox66
        '
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.Location = New System.Drawing.Point(75, 21)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(108, 22)
        Me.TextBox66.TabIndex = 2
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(18, 54)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(39, 16)
        Me.Label380.TabIndex = 1
        Me.Label380.Text = "Date"
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.Location = New System.Drawing.Point(17, 23)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(37, 16)
        Me.Label381.TabIndex = 0
        Me.Label381.Text = "Time"
        '
        'Button102
        '
        Me.Button102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button102.Location = New System.Drawing.Point(1127, 544)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(72, 26)
        Me.Button102.TabIndex = 23
        Me.Button102.Text = "EXIT"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button103.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button103.Location = New System.Drawing.Point(1091, 338)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(131, 39)
        Me.Button103.TabIndex = 22
        Me.Button103.Text = "REFRESH"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'Button104
        '
        Me.Button104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button104.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button104.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button104.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.Location = New System.Drawing.Point(1091, 257)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(131, 39)
        Me.Button104.TabIndex = 21
        Me.Button104.Text = "CGCP"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'GroupBox121
        '
        Me.GroupBox121.Controls.Add(Me.ComboBox298)
        Me.GroupBox121.Controls.Add(Me.Label382)
        Me.GroupBox121.Controls.Add(Me.ComboBox299)
        Me.GroupBox121.Controls.Add(Me.Label383)
        Me.GroupBox121.Controls.Add(Me.ComboBox300)
        Me.GroupBox121.Controls.Add(Me.Label384)
        Me.GroupBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox121.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox121.Name = "GroupBox121"
        Me.GroupBox121.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox121.TabIndex = 20
        Me.GroupBox121.TabStop = False
        Me.GroupBox121.Text = "PRACTICAL"
        '
        'ComboBox298
        '
        Me.ComboBox298.FormattingEnabled = True
        Me.ComboBox298.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox298.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox298.Name = "ComboBox298"
        Me.ComboBox298.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox298.TabIndex = 33
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.Location = New System.Drawing.Point(51, 148)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(74, 19)
        Me.Label382.TabIndex = 39
        Me.Label382.Text = "Label382"
        '
        'ComboBox299
        '
        Me.ComboBox299.FormattingEnabled = True
        Me.ComboBox299.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox299.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox299.Name = "ComboBox299"
        Me.ComboBox299.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox299.TabIndex = 32
        '
        'Label383
        '
        Me.Label383.AutoSize = True
        Me.Label383.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.ForeColor = System.Drawing.Color.Black
        Me.Label383.Location = New System.Drawing.Point(51, 95)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(74, 19)
        Me.Label383.TabIndex = 38
        Me.Label383.Text = "Label383"
        '
        'ComboBox300
        '
        Me.ComboBox300.FormattingEnabled = True
        Me.ComboBox300.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox300.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox300.Name = "ComboBox300"
        Me.ComboBox300.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox300.TabIndex = 31
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.Location = New System.Drawing.Point(51, 42)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(74, 19)
        Me.Label384.TabIndex = 37
        Me.Label384.Text = "Label384"
        '
        'GroupBox122
        '
        Me.GroupBox122.Controls.Add(Me.ComboBox301)
        Me.GroupBox122.Controls.Add(Me.ComboBox302)
        Me.GroupBox122.Controls.Add(Me.ComboBox303)
        Me.GroupBox122.Controls.Add(Me.ComboBox304)
        Me.GroupBox122.Controls.Add(Me.ComboBox305)
        Me.GroupBox122.Controls.Add(Me.ComboBox306)
        Me.GroupBox122.Controls.Add(Me.Label385)
        Me.GroupBox122.Controls.Add(Me.Label386)
        Me.GroupBox122.Controls.Add(Me.Label387)
        Me.GroupBox122.Controls.Add(Me.Label388)
        Me.GroupBox122.Controls.Add(Me.Label389)
        Me.GroupBox122.Controls.Add(Me.Label390)
        Me.GroupBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox122.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox122.Name = "GroupBox122"
        Me.GroupBox122.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox122.TabIndex = 19
        Me.GroupBox122.TabStop = False
        Me.GroupBox122.Text = "THEORY"
        '
        'ComboBox301
        '
        Me.ComboBox301.FormattingEnabled = True
        Me.ComboBox301.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox301.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox301.Name = "ComboBox301"
        Me.ComboBox301.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox301.TabIndex = 30
        '
        'ComboBox302
        '
        Me.ComboBox302.FormattingEnabled = True
        Me.ComboBox302.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox302.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox302.Name = "ComboBox302"
        Me.ComboBox302.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox302.TabIndex = 29
        '
        'ComboBox303
        '
        Me.ComboBox303.FormattingEnabled = True
        Me.ComboBox303.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox303.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox303.Name = "ComboBox303"
        Me.ComboBox303.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox303.TabIndex = 28
        '
        'ComboBox304
        '
        Me.ComboBox304.FormattingEnabled = True
        Me.ComboBox304.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox304.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox304.Name = "ComboBox304"
        Me.ComboBox304.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox304.TabIndex = 27
        '
        'ComboBox305
        '
        Me.ComboBox305.FormattingEnabled = True
        Me.ComboBox305.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox305.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox305.Name = "ComboBox305"
        Me.ComboBox305.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox305.TabIndex = 26
        '
        'ComboBox306
        '
        Me.ComboBox306.FormattingEnabled = True
        Me.ComboBox306.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox306.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox306.Name = "ComboBox306"
        Me.ComboBox306.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox306.TabIndex = 25
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label385.Location = New System.Drawing.Point(51, 298)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(74, 19)
        Me.Label385.TabIndex = 24
        Me.Label385.Text = "Label385"
        '
        'Label386
        '
        Me.Label386.AutoSize = True
        Me.Label386.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(51, 246)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(74, 19)
        Me.Label386.TabIndex = 23
        Me.Label386.Text = "Label386"
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(51, 193)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(74, 19)
        Me.Label387.TabIndex = 22
        Me.Label387.Text = "Label387"
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(51, 142)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(74, 19)
        Me.Label388.TabIndex = 21
        Me.Label388.Text = "Label388"
        '
        'Label389
        '
        Me.Label389.AutoSize = True
        Me.Label389.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(51, 93)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(74, 19)
        Me.Label389.TabIndex = 20
        Me.Label389.Text = "Label389"
        '
        'Label390
        '
        Me.Label390.AutoSize = True
        Me.Label390.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.Location = New System.Drawing.Point(51, 42)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(74, 19)
        Me.Label390.TabIndex = 19
        Me.Label390.Text = "Label390"
        '
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage36.Controls.Add(Me.GroupBox123)
        Me.TabPage36.Controls.Add(Me.Button105)
        Me.TabPage36.Controls.Add(Me.Button106)
        Me.TabPage36.Controls.Add(Me.Button107)
        Me.TabPage36.Controls.Add(Me.GroupBox124)
        Me.TabPage36.Controls.Add(Me.GroupBox125)
        Me.TabPage36.Location = New System.Drawing.Point(4, 22)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage36.TabIndex = 5
        Me.TabPage36.Text = "SEM-6"
        '
        'GroupBox123
        '
        Me.GroupBox123.Controls.Add(Me.TextBox67)
        Me.GroupBox123.Controls.Add(Me.TextBox68)
        Me.GroupBox123.Controls.Add(Me.Label391)
        Me.GroupBox123.Controls.Add(Me.Label392)
        Me.GroupBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox123.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox123.Name = "GroupBox123"
        Me.GroupBox123.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox123.TabIndex = 24
        Me.GroupBox123.TabStop = False
        Me.GroupBox123.Text = "Clock Board"
        '
        'TextBox67
        '
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.Location = New System.Drawing.Point(75, 54)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(108, 22)
        Me.TextBox67.TabIndex = 3
        '
        'TextBox68
        '
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.Location = New System.Drawing.Point(75, 21)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(108, 22)
        Me.TextBox68.TabIndex = 2
        '
        'Label391
        '
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(18, 54)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(39, 16)
        Me.Label391.TabIndex = 1
        Me.Label391.Text = "Date"
        '
        'Label392
        '
        Me.Label392.AutoSize = True
        Me.Label392.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(17, 23)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(37, 16)
        Me.Label392.TabIndex = 0
        Me.Label392.Text = "Time"
        '
        'Button105
        '
        Me.Button105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button105.Location = New System.Drawing.Point(1127, 544)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(72, 26)
        Me.Button105.TabIndex = 23
        Me.Button105.Text = "EXIT"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'Button106
        '
        Me.Button106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button106.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button106.Location = New System.Drawing.Point(1091, 338)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(131, 39)
        Me.Button106.TabIndex = 22
        Me.Button106.Text = "REFRESH"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button107.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button107.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button107.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button107.Location = New System.Drawing.Point(1091, 257)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(131, 39)
        Me.Button107.TabIndex = 21
        Me.Button107.Text = "CGCP"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'GroupBox124
        '
        Me.GroupBox124.Controls.Add(Me.ComboBox307)
        Me.GroupBox124.Controls.Add(Me.Label393)
        Me.GroupBox124.Controls.Add(Me.ComboBox308)
        Me.GroupBox124.Controls.Add(Me.Label394)
        Me.GroupBox124.Controls.Add(Me.ComboBox309)
        Me.GroupBox124.Controls.Add(Me.Label395)
        Me.GroupBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox124.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox124.Name = "GroupBox124"
        Me.GroupBox124.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox124.TabIndex = 20
        Me.GroupBox124.TabStop = False
        Me.GroupBox124.Text = "PRACTICAL"
        '
        'ComboBox307
        '
        Me.ComboBox307.FormattingEnabled = True
        Me.ComboBox307.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox307.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox307.Name = "ComboBox307"
        Me.ComboBox307.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox307.TabIndex = 33
        '
        'Label393
        '
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(51, 148)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(74, 19)
        Me.Label393.TabIndex = 39
        Me.Label393.Text = "Label393"
        '
        'ComboBox308
        '
        Me.ComboBox308.FormattingEnabled = True
        Me.ComboBox308.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox308.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox308.Name = "ComboBox308"
    End Sub
End Class
