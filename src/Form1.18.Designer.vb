Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.TextBox40.Size = New System.Drawing.Size(108, 22)
        Me.TextBox40.TabIndex = 2
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(18, 54)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(39, 16)
        Me.Label237.TabIndex = 1
        Me.Label237.Text = "Date"
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(17, 23)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(37, 16)
        Me.Label238.TabIndex = 0
        Me.Label238.Text = "Time"
        Me.Button63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button63.Location = New System.Drawing.Point(1127, 544)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(72, 26)
        Me.Button63.TabIndex = 23
        Me.Button63.Text = "EXIT"
        Me.Button63.UseVisualStyleBackColor = True
        Me.Button64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button64.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(1091, 338)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(131, 39)
        Me.Button64.TabIndex = 22
        Me.Button64.Text = "REFRESH"
        Me.Button64.UseVisualStyleBackColor = True
        Me.Button65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button65.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button65.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button65.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(1091, 257)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(131, 39)
        Me.Button65.TabIndex = 21
        Me.Button65.Text = "CGCP"
        Me.Button65.UseVisualStyleBackColor = True
        Me.GroupBox82.Controls.Add(Me.ComboBox181)
        Me.GroupBox82.Controls.Add(Me.Label239)
        Me.GroupBox82.Controls.Add(Me.ComboBox182)
        Me.GroupBox82.Controls.Add(Me.Label240)
        Me.GroupBox82.Controls.Add(Me.ComboBox183)
        Me.GroupBox82.Controls.Add(Me.Label241)
        Me.GroupBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox82.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox82.Name = "GroupBox82"
        Me.GroupBox82.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox82.TabIndex = 20
        Me.GroupBox82.TabStop = False
        Me.GroupBox82.Text = "PRACTICAL"
        Me.ComboBox181.FormattingEnabled = True
        Me.ComboBox181.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox181.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox181.Name = "ComboBox181"
        Me.ComboBox181.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox181.TabIndex = 33
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(51, 148)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(74, 19)
        Me.Label239.TabIndex = 39
        Me.Label239.Text = "Label239"
        Me.ComboBox182.FormattingEnabled = True
        Me.ComboBox182.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox182.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox182.Name = "ComboBox182"
        Me.ComboBox182.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox182.TabIndex = 32
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Black
        Me.Label240.Location = New System.Drawing.Point(51, 95)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(74, 19)
        Me.Label240.TabIndex = 38
        Me.Label240.Text = "Label240"
        Me.ComboBox183.FormattingEnabled = True
        Me.ComboBox183.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox183.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox183.Name = "ComboBox183"
        Me.ComboBox183.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox183.TabIndex = 31
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(51, 42)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(74, 19)
        Me.Label241.TabIndex = 37
        Me.Label241.Text = "Label241"
        Me.GroupBox83.Controls.Add(Me.ComboBox184)
        Me.GroupBox83.Controls.Add(Me.ComboBox185)
        Me.GroupBox83.Controls.Add(Me.ComboBox186)
        Me.GroupBox83.Controls.Add(Me.ComboBox187)
        Me.GroupBox83.Controls.Add(Me.ComboBox188)
        Me.GroupBox83.Controls.Add(Me.ComboBox189)
        Me.GroupBox83.Controls.Add(Me.Label242)
        Me.GroupBox83.Controls.Add(Me.Label243)
        Me.GroupBox83.Controls.Add(Me.Label244)
        Me.GroupBox83.Controls.Add(Me.Label245)
        Me.GroupBox83.Controls.Add(Me.Label246)
        Me.GroupBox83.Controls.Add(Me.Label247)
        Me.GroupBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox83.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox83.Name = "GroupBox83"
        Me.GroupBox83.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox83.TabIndex = 19
        Me.GroupBox83.TabStop = False
        Me.GroupBox83.Text = "THEORY"
        Me.ComboBox184.FormattingEnabled = True
        Me.ComboBox184.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox184.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox184.Name = "ComboBox184"
        Me.ComboBox184.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox184.TabIndex = 30
        Me.ComboBox185.FormattingEnabled = True
        Me.ComboBox185.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox185.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox185.Name = "ComboBox185"
        Me.ComboBox185.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox185.TabIndex = 29
        Me.ComboBox186.FormattingEnabled = True
        Me.ComboBox186.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox186.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox186.Name = "ComboBox186"
        Me.ComboBox186.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox186.TabIndex = 28
        Me.ComboBox187.FormattingEnabled = True
        Me.ComboBox187.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox187.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox187.Name = "ComboBox187"
        Me.ComboBox187.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox187.TabIndex = 27
        Me.ComboBox188.FormattingEnabled = True
        Me.ComboBox188.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox188.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox188.Name = "ComboBox188"
        Me.ComboBox188.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox188.TabIndex = 26
        Me.ComboBox189.FormattingEnabled = True
        Me.ComboBox189.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox189.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox189.Name = "ComboBox189"
        Me.ComboBox189.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox189.TabIndex = 25
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(51, 298)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(74, 19)
        Me.Label242.TabIndex = 24
        Me.Label242.Text = "Label242"
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(51, 246)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(74, 19)
        Me.Label243.TabIndex = 23
        Me.Label243.Text = "Label243"
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label244.Location = New System.Drawing.Point(51, 193)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(74, 19)
        Me.Label244.TabIndex = 22
        Me.Label244.Text = "Label244"
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.Location = New System.Drawing.Point(51, 142)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(74, 19)
        Me.Label245.TabIndex = 21
        Me.Label245.Text = "Label245"
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label246.Location = New System.Drawing.Point(51, 93)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(74, 19)
        Me.Label246.TabIndex = 20
        Me.Label246.Text = "Label246"
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label247.Location = New System.Drawing.Point(51, 42)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(74, 19)
        Me.Label247.TabIndex = 19
        Me.Label247.Text = "Label247"
        Me.TabControl4.Controls.Add(Me.TabPage31)
        Me.TabControl4.Controls.Add(Me.TabPage32)
        Me.TabControl4.Controls.Add(Me.TabPage33)
        Me.TabControl4.Controls.Add(Me.TabPage34)
        Me.TabControl4.Controls.Add(Me.TabPage35)
        Me.TabControl4.Controls.Add(Me.TabPage36)
        Me.TabControl4.Controls.Add(Me.TabPage37)
        Me.TabControl4.Controls.Add(Me.TabPage38)
        Me.TabControl4.Location = New System.Drawing.Point(1, 9)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(1352, 641)
        Me.TabControl4.TabIndex = 0
        Me.TabPage31.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage31.Controls.Add(Me.GroupBox108)
        Me.TabPage31.Controls.Add(Me.Button90)
        Me.TabPage31.Controls.Add(Me.Button91)
        Me.TabPage31.Controls.Add(Me.Button92)
        Me.TabPage31.Controls.Add(Me.GroupBox109)
        Me.TabPage31.Controls.Add(Me.GroupBox110)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage31.TabIndex = 0
        Me.TabPage31.Text = "SEM-1"
        Me.GroupBox108.Controls.Add(Me.TextBox57)
        Me.GroupBox108.Controls.Add(Me.TextBox58)
        Me.GroupBox108.Controls.Add(Me.Label336)
        Me.GroupBox108.Controls.Add(Me.Label337)
        Me.GroupBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox108.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox108.Name = "GroupBox108"
        Me.GroupBox108.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox108.TabIndex = 24
        Me.GroupBox108.TabStop = False
        Me.GroupBox108.Text = "Clock Board"
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(75, 54)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(108, 22)
        Me.TextBox57.TabIndex = 3
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(75, 21)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(108, 22)
        Me.TextBox58.TabIndex = 2
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.Location = New System.Drawing.Point(18, 54)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(39, 16)
        Me.Label336.TabIndex = 1
        Me.Label336.Text = "Date"
        Me.Label337.AutoSize = True
        Me.Label337.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label337.Location = New System.Drawing.Point(17, 23)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(37, 16)
        Me.Label337.TabIndex = 0
        Me.Label337.Text = "Time"
        Me.Button90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button90.Location = New System.Drawing.Point(1127, 544)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(72, 26)
        Me.Button90.TabIndex = 23
        Me.Button90.Text = "EXIT"
        Me.Button90.UseVisualStyleBackColor = True
        Me.Button91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button91.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.Location = New System.Drawing.Point(1091, 338)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(131, 39)
        Me.Button91.TabIndex = 22
        Me.Button91.Text = "REFRESH"
        Me.Button91.UseVisualStyleBackColor = True
        Me.Button92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button92.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button92.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button92.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.Location = New System.Drawing.Point(1091, 257)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(131, 39)
        Me.Button92.TabIndex = 21
        Me.Button92.Text = "CGCP"
        Me.Button92.UseVisualStyleBackColor = True
        Me.GroupBox109.Controls.Add(Me.ComboBox262)
        Me.GroupBox109.Controls.Add(Me.Label338)
        Me.GroupBox109.Controls.Add(Me.ComboBox263)
        Me.GroupBox109.Controls.Add(Me.Label339)
        Me.GroupBox109.Controls.Add(Me.ComboBox264)
        Me.GroupBox109.Controls.Add(Me.Label340)
        Me.GroupBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox109.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox109.Name = "GroupBox109"
        Me.GroupBox109.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox109.TabIndex = 20
        Me.GroupBox109.TabStop = False
        Me.GroupBox109.Text = "PRACTICAL"
        Me.ComboBox262.FormattingEnabled = True
        Me.ComboBox262.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox262.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox262.Name = "ComboBox262"
        Me.ComboBox262.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox262.TabIndex = 33
        Me.Label338.AutoSize = True
        Me.Label338.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label338.Location = New System.Drawing.Point(51, 148)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(74, 19)
        Me.Label338.TabIndex = 39
        Me.Label338.Text = "Label338"
        Me.ComboBox263.FormattingEnabled = True
        Me.ComboBox263.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox263.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox263.Name = "ComboBox263"
        Me.ComboBox263.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox263.TabIndex = 32
        Me.Label339.AutoSize = True
        Me.Label339.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label339.ForeColor = System.Drawing.Color.Black
        Me.Label339.Location = New System.Drawing.Point(51, 95)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(74, 19)
        Me.Label339.TabIndex = 38
        Me.Label339.Text = "Label339"
        Me.ComboBox264.FormattingEnabled = True
        Me.ComboBox264.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox264.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox264.Name = "ComboBox264"
        Me.ComboBox264.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox264.TabIndex = 31
        Me.Label340.AutoSize = True
        Me.Label340.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label340.Location = New System.Drawing.Point(51, 42)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(74, 19)
        Me.Label340.TabIndex = 37
        Me.Label340.Text = "Label340"
        Me.GroupBox110.Controls.Add(Me.ComboBox265)
        Me.GroupBox110.Controls.Add(Me.ComboBox266)
        Me.GroupBox110.Controls.Add(Me.ComboBox267)
        Me.GroupBox110.Controls.Add(Me.ComboBox268)
        Me.GroupBox110.Controls.Add(Me.ComboBox269)
        Me.GroupBox110.Controls.Add(Me.ComboBox270)
        Me.GroupBox110.Controls.Add(Me.Label341)
        Me.GroupBox110.Controls.Add(Me.Label342)
        Me.GroupBox110.Controls.Add(Me.Label343)
        Me.GroupBox110.Controls.Add(Me.Label344)
        Me.GroupBox110.Controls.Add(Me.Label345)
        Me.GroupBox110.Controls.Add(Me.Label346)
        Me.GroupBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox110.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox110.Name = "GroupBox110"
        Me.GroupBox110.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox110.TabIndex = 19
        Me.GroupBox110.TabStop = False
        Me.GroupBox110.Text = "GroupBox110"
        Me.ComboBox265.FormattingEnabled = True
        Me.ComboBox265.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox265.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox265.Name = "ComboBox265"
        Me.ComboBox265.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox265.TabIndex = 30
        Me.ComboBox266.FormattingEnabled = True
        Me.ComboBox266.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox266.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox266.Name = "ComboBox266"
        Me.ComboBox266.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox266.TabIndex = 29
        Me.ComboBox267.FormattingEnabled = True
        Me.ComboBox267.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox267.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox267.Name = "ComboBox267"
        Me.ComboBox267.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox267.TabIndex = 28
        Me.ComboBox268.FormattingEnabled = True
        Me.ComboBox268.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox268.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox268.Name = "ComboBox268"
        Me.ComboBox268.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox268.TabIndex = 27
        Me.ComboBox269.FormattingEnabled = True
        Me.ComboBox269.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox269.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox269.Name = "ComboBox269"
        Me.ComboBox269.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox269.TabIndex = 26
        Me.ComboBox270.FormattingEnabled = True
        Me.ComboBox270.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox270.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox270.Name = "ComboBox270"
        Me.ComboBox270.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox270.TabIndex = 25
        Me.Label341.AutoSize = True
        Me.Label341.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label341.Location = New System.Drawing.Point(51, 298)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(74, 19)
        Me.Label341.TabIndex = 24
        Me.Label341.Text = "Label341"
        Me.Label342.AutoSize = True
        Me.Label342.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label342.Location = New System.Drawing.Point(51, 246)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(74, 19)
        Me.Label342.TabIndex = 23
        Me.Label342.Text = "Label342"
        Me.Label343.AutoSize = True
        Me.Label343.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label343.Location = New System.Drawing.Point(51, 193)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(74, 19)
        Me.Label343.TabIndex = 22
        Me.Label343.Text = "Label343"
        Me.Label344.AutoSize = True
        Me.Label344.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label344.Location = New System.Drawing.Point(51, 142)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(74, 19)
        Me.Label344.TabIndex = 21
        Me.Label344.Text = "Label344"
        Me.Label345.AutoSize = True
        Me.Label345.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.Location = New System.Drawing.Point(51, 93)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(74, 19)
        Me.Label345.TabIndex = 20
        Me.Label345.Text = "Label345"
        Me.Label346.AutoSize = True
        Me.Label346.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.Location = New System.Drawing.Point(51, 42)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(74, 19)
        Me.Label346.TabIndex = 19
        Me.Label346.Text = "Label346"
        Me.TabPage32.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage32.Controls.Add(Me.GroupBox111)
        Me.TabPage32.Controls.Add(Me.Button93)
        Me.TabPage32.Controls.Add(Me.Button94)
        Me.TabPage32.Controls.Add(Me.Button95)
        Me.TabPage32.Controls.Add(Me.GroupBox112)
        Me.TabPage32.Controls.Add(Me.GroupBox113)
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage32.TabIndex = 1
        Me.TabPage32.Text = "SEM-2"
        Me.GroupBox111.Controls.Add(Me.TextBox59)
        Me.GroupBox111.Controls.Add(Me.TextBox60)
        Me.GroupBox111.Controls.Add(Me.Label347)
        Me.GroupBox111.Controls.Add(Me.Label348)
        Me.GroupBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox111.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox111.Name = "GroupBox111"
        Me.GroupBox111.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox111.TabIndex = 24
        Me.GroupBox111.TabStop = False
        Me.GroupBox111.Text = "Clock Board"
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(75, 54)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(108, 22)
        Me.TextBox59.TabIndex = 3
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(75, 21)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(108, 22)
        Me.TextBox60.TabIndex = 2
        Me.Label347.AutoSize = True
        Me.Label347.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label347.Location = New System.Drawing.Point(18, 54)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(39, 16)
        Me.Label347.TabIndex = 1
        Me.Label347.Text = "Date"
        Me.Label348.AutoSize = True
        Me.Label348.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.Location = New System.Drawing.Point(17, 23)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(37, 16)
        Me.Label348.TabIndex = 0
        Me.Label348.Text = "Time"
        Me.Button93.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button93.Location = New System.Drawing.Point(1127, 544)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(72, 26)
        Me.Button93.TabIndex = 23
        Me.Button93.Text = "EXIT"
        Me.Button93.UseVisualStyleBackColor = True
        Me.Button94.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button94.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.Location = New System.Drawing.Point(1091, 338)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(131, 39)
        Me.Button94.TabIndex = 22
        Me.Button94.Text = "REFRESH"
        Me.Button94.UseVisualStyleBackColor = True
        Me.Button95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button95.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button95.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button95.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.Location = New System.Drawing.Point(1091, 257)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(131, 39)
        Me.Button95.TabIndex = 21
        Me.Button95.Text = "CGCP"
        Me.Button95.UseVisualStyleBackColor = True
        Me.GroupBox112.Controls.Add(Me.ComboBox271)
        Me.GroupBox112.Controls.Add(Me.Label349)
        Me.GroupBox112.Controls.Add(Me.ComboBox272)
        Me.GroupBox112.Controls.Add(Me.Label350)
        Me.GroupBox112.Controls.Add(Me.ComboBox273)
        Me.GroupBox112.Controls.Add(Me.Label351)
        Me.GroupBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox112.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox112.Name = "GroupBox112"
        Me.GroupBox112.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox112.TabIndex = 20
        Me.GroupBox112.TabStop = False
        Me.GroupBox112.Text = "PRACTICAL"
        Me.ComboBox271.FormattingEnabled = True
        Me.ComboBox271.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox271.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox271.Name = "ComboBox271"
        Me.ComboBox271.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox271.TabIndex = 33
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.Location = New System.Drawing.Point(51, 148)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(74, 19)
        Me.Label349.TabIndex = 39
        Me.Label349.Text = "Label349"
        Me.ComboBox272.FormattingEnabled = True
        Me.ComboBox272.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox272.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox272.Name = "ComboBox272"
        Me.ComboBox272.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox272.TabIndex = 32
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Black
        Me.Label350.Location = New System.Drawing.Point(51, 95)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(74, 19)
        Me.Label350.TabIndex = 38
        Me.Label350.Text = "Label350"
        Me.ComboBox273.FormattingEnabled = True
        Me.ComboBox273.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox273.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox273.Name = "ComboBox273"
        Me.ComboBox273.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox273.TabIndex = 31
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(51, 42)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(74, 19)
        Me.Label351.TabIndex = 37
        Me.Label351.Text = "Label351"
        Me.GroupBox113.Controls.Add(Me.ComboBox274)
        Me.GroupBox113.Controls.Add(Me.ComboBox275)
        Me.GroupBox113.Controls.Add(Me.ComboBox276)
        Me.GroupBox113.Controls.Add(Me.ComboBox277)
        Me.GroupBox113.Controls.Add(Me.ComboBox278)
        Me.GroupBox113.Controls.Add(Me.ComboBox279)
        Me.GroupBox113.Controls.Add(Me.Label352)
        Me.GroupBox113.Controls.Add(Me.Label353)
        Me.GroupBox113.Controls.Add(Me.Label354)
        Me.GroupBox113.Controls.Add(Me.Label355)
        Me.GroupBox113.Controls.Add(Me.Label356)
        Me.GroupBox113.Controls.Add(Me.Label357)
        Me.GroupBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox113.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox113.Name = "GroupBox113"
        Me.GroupBox113.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox113.TabIndex = 19
        Me.GroupBox113.TabStop = False
        Me.GroupBox113.Text = "THEORY"
        Me.ComboBox274.FormattingEnabled = True
        Me.ComboBox274.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox274.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox274.Name = "ComboBox274"
        Me.ComboBox274.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox274.TabIndex = 30
        Me.ComboBox275.FormattingEnabled = True
        Me.ComboBox275.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox275.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox275.Name = "ComboBox275"
        Me.ComboBox275.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox275.TabIndex = 29
        Me.ComboBox276.FormattingEnabled = True
        Me.ComboBox276.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox276.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox276.Name = "ComboBox276"
        Me.ComboBox276.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox276.TabIndex = 28
        Me.ComboBox277.FormattingEnabled = True
        Me.ComboBox277.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox277.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox277.Name = "ComboBox277"
        Me.ComboBox277.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox277.TabIndex = 27
        Me.ComboBox278.FormattingEnabled = True
        Me.ComboBox278.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox278.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox278.Name = "ComboBox278"
        Me.ComboBox278.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox278.TabIndex = 26
        Me.ComboBox279.FormattingEnabled = True
        Me.ComboBox279.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox279.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox279.Name = "ComboBox279"
        Me.ComboBox279.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox279.TabIndex = 25
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(51, 298)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(74, 19)
        Me.Label352.TabIndex = 24
        Me.Label352.Text = "Label352"
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.Location = New System.Drawing.Point(51, 246)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(74, 19)
        Me.Label353.TabIndex = 23
        Me.Label353.Text = "Label353"
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.Location = New System.Drawing.Point(51, 193)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(74, 19)
        Me.Label354.TabIndex = 22
        Me.Label354.Text = "Label354"
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.Location = New System.Drawing.Point(51, 142)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(74, 19)
        Me.Label355.TabIndex = 21
        Me.Label355.Text = "Label355"
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.Location = New System.Drawing.Point(51, 93)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(74, 19)
        Me.Label356.TabIndex = 20
        Me.Label356.Text = "Label356"
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.Location = New System.Drawing.Point(51, 42)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(74, 19)
        Me.Label357.TabIndex = 19
        Me.Label357.Text = "Label357"
        Me.TabPage33.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage33.Controls.Add(Me.GroupBox114)
        Me.TabPage33.Controls.Add(Me.Button96)
        Me.TabPage33.Controls.Add(Me.Button97)
        Me.TabPage33.Controls.Add(Me.Button98)
        Me.TabPage33.Controls.Add(Me.GroupBox115)
        Me.TabPage33.Controls.Add(Me.GroupBox116)
        Me.TabPage33.Location = New System.Drawing.Point(4, 22)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage33.TabIndex = 2
        Me.TabPage33.Text = "SEM-3"
        Me.GroupBox114.Controls.Add(Me.TextBox61)
        Me.GroupBox114.Controls.Add(Me.TextBox62)
        Me.GroupBox114.Controls.Add(Me.Label358)
        Me.GroupBox114.Controls.Add(Me.Label359)
        Me.GroupBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox114.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox114.Name = "GroupBox114"
        Me.GroupBox114.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox114.TabIndex = 24
        Me.GroupBox114.TabStop = False
        Me.GroupBox114.Text = "Clock Board"
        Me.TextBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(75, 54)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(108, 22)
        Me.TextBox61.TabIndex = 3
        Me.TextBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox62.Location = New System.Drawing.Point(75, 21)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(108, 22)
        Me.TextBox62.TabIndex = 2
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.Location = New System.Drawing.Point(18, 54)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(39, 16)
        Me.Label358.TabIndex = 1
        Me.Label358.Text = "Date"
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.Location = New System.Drawing.Point(17, 23)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(37, 16)
        Me.Label359.TabIndex = 0
        Me.Label359.Text = "Time"
        Me.Button96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button96.Location = New System.Drawing.Point(1127, 544)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(72, 26)
        Me.Button96.TabIndex = 23
        Me.Button96.Text = "EXIT"
        Me.Button96.UseVisualStyleBackColor = True
        Me.Button97.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button97.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.Location = New System.Drawing.Point(1091, 338)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(131, 39)
        Me.Button97.TabIndex = 22
        Me.Button97.Text = "REFRESH"
        Me.Button97.UseVisualStyleBackColor = True
        Me.Button98.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button98.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button98.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
    End Sub
End Class
