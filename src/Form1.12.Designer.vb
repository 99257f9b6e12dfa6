Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        Me.Label705.Text = "8  CE1257 Hydraulic Engineering Laboratory"
        '
        'ComboBox579
        '
        Me.ComboBox579.FormattingEnabled = True
        Me.ComboBox579.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox579.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox579.Name = "ComboBox579"
        Me.ComboBox579.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox579.TabIndex = 31
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label706.Location = New System.Drawing.Point(51, 42)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(305, 19)
        Me.Label706.TabIndex = 37
        Me.Label706.Text = "7  CE1256 Strength of Material Laboratory"
        '
        'GroupBox216
        '
        Me.GroupBox216.Controls.Add(Me.ComboBox580)
        Me.GroupBox216.Controls.Add(Me.ComboBox581)
        Me.GroupBox216.Controls.Add(Me.ComboBox582)
        Me.GroupBox216.Controls.Add(Me.ComboBox583)
        Me.GroupBox216.Controls.Add(Me.ComboBox584)
        Me.GroupBox216.Controls.Add(Me.ComboBox585)
        Me.GroupBox216.Controls.Add(Me.Label707)
        Me.GroupBox216.Controls.Add(Me.Label708)
        Me.GroupBox216.Controls.Add(Me.Label709)
        Me.GroupBox216.Controls.Add(Me.Label710)
        Me.GroupBox216.Controls.Add(Me.Label711)
        Me.GroupBox216.Controls.Add(Me.Label712)
        Me.GroupBox216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox216.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox216.Name = "GroupBox216"
        Me.GroupBox216.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox216.TabIndex = 19
        Me.GroupBox216.TabStop = False
        Me.GroupBox216.Text = "THEORY"
        '
        'ComboBox580
        '
        Me.ComboBox580.FormattingEnabled = True
        Me.ComboBox580.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox580.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox580.Name = "ComboBox580"
        Me.ComboBox580.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox580.TabIndex = 30
        '
        'ComboBox581
        '
        Me.ComboBox581.FormattingEnabled = True
        Me.ComboBox581.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox581.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox581.Name = "ComboBox581"
        Me.ComboBox581.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox581.TabIndex = 29
        '
        'ComboBox582
        '
        Me.ComboBox582.FormattingEnabled = True
        Me.ComboBox582.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox582.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox582.Name = "ComboBox582"
        Me.ComboBox582.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox582.TabIndex = 28
        '
        'ComboBox583
        '
        Me.ComboBox583.FormattingEnabled = True
        Me.ComboBox583.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox583.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox583.Name = "ComboBox583"
        Me.ComboBox583.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox583.TabIndex = 27
        '
        'ComboBox584
        '
        Me.ComboBox584.FormattingEnabled = True
        Me.ComboBox584.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox584.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox584.Name = "ComboBox584"
        Me.ComboBox584.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox584.TabIndex = 26
        '
        'ComboBox585
        '
        Me.ComboBox585.FormattingEnabled = True
        Me.ComboBox585.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox585.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox585.Name = "ComboBox585"
        Me.ComboBox585.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox585.TabIndex = 25
        '
        'Label707
        '
        Me.Label707.AutoSize = True
        Me.Label707.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label707.Location = New System.Drawing.Point(51, 298)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(231, 19)
        Me.Label707.TabIndex = 24
        Me.Label707.Text = "6  CE1255 Highway Engineering"
        '
        'Label708
        '
        Me.Label708.AutoSize = True
        Me.Label708.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label708.Location = New System.Drawing.Point(51, 246)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(167, 19)
        Me.Label708.TabIndex = 23
        Me.Label708.Text = "5  CE1254 Surveying II"
        '
        'Label709
        '
        Me.Label709.AutoSize = True
        Me.Label709.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label709.Location = New System.Drawing.Point(51, 193)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(295, 19)
        Me.Label709.TabIndex = 22
        Me.Label709.Text = "4  CE1253 Applied Hydraulic Engineering"
        '
        'Label710
        '
        Me.Label710.AutoSize = True
        Me.Label710.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label710.Location = New System.Drawing.Point(51, 142)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(229, 19)
        Me.Label710.TabIndex = 21
        Me.Label710.Text = "3  CE1252 Strength of Materials"
        '
        'Label711
        '
        Me.Label711.AutoSize = True
        Me.Label711.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label711.Location = New System.Drawing.Point(51, 93)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(185, 19)
        Me.Label711.TabIndex = 20
        Me.Label711.Text = "2  CE1251 Soil Mechanics"
        '
        'Label712
        '
        Me.Label712.AutoSize = True
        Me.Label712.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label712.Location = New System.Drawing.Point(51, 42)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(224, 19)
        Me.Label712.TabIndex = 19
        Me.Label712.Text = "1  MA1251 Numerical Methods"
        '
        'TabPage68
        '
        Me.TabPage68.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage68.Controls.Add(Me.GroupBox217)
        Me.TabPage68.Controls.Add(Me.Button197)
        Me.TabPage68.Controls.Add(Me.Button198)
        Me.TabPage68.Controls.Add(Me.Button199)
        Me.TabPage68.Controls.Add(Me.GroupBox218)
        Me.TabPage68.Controls.Add(Me.GroupBox219)
        Me.TabPage68.Location = New System.Drawing.Point(4, 22)
        Me.TabPage68.Name = "TabPage68"
        Me.TabPage68.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage68.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage68.TabIndex = 4
        Me.TabPage68.Text = "SEM-5"
        '
        'GroupBox217
        '
        Me.GroupBox217.Controls.Add(Me.TextBox131)
        Me.GroupBox217.Controls.Add(Me.TextBox132)
        Me.GroupBox217.Controls.Add(Me.Label713)
        Me.GroupBox217.Controls.Add(Me.Label714)
        Me.GroupBox217.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox217.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox217.Name = "GroupBox217"
        Me.GroupBox217.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox217.TabIndex = 25
        Me.GroupBox217.TabStop = False
        Me.GroupBox217.Text = "Clock Board"
        '
        'TextBox131
        '
        Me.TextBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox131.Location = New System.Drawing.Point(75, 54)
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New System.Drawing.Size(78, 22)
        Me.TextBox131.TabIndex = 3
        '
        'TextBox132
        '
        Me.TextBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox132.Location = New System.Drawing.Point(75, 21)
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New System.Drawing.Size(78, 22)
        Me.TextBox132.TabIndex = 2
        '
        'Label713
        '
        Me.Label713.AutoSize = True
        Me.Label713.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label713.Location = New System.Drawing.Point(18, 54)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(39, 16)
        Me.Label713.TabIndex = 1
        Me.Label713.Text = "Date"
        '
        'Label714
        '
        Me.Label714.AutoSize = True
        Me.Label714.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label714.Location = New System.Drawing.Point(17, 23)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(37, 16)
        Me.Label714.TabIndex = 0
        Me.Label714.Text = "Time"
        '
        'Button197
        '
        Me.Button197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button197.Location = New System.Drawing.Point(1127, 544)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(72, 26)
        Me.Button197.TabIndex = 23
        Me.Button197.Text = "EXIT"
        Me.Button197.UseVisualStyleBackColor = True
        '
        'Button198
        '
        Me.Button198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button198.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button198.Location = New System.Drawing.Point(1091, 338)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(131, 39)
        Me.Button198.TabIndex = 22
        Me.Button198.Text = "REFRESH"
        Me.Button198.UseVisualStyleBackColor = True
        '
        'Button199
        '
        Me.Button199.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button199.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button199.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button199.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button199.Location = New System.Drawing.Point(1091, 257)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(131, 39)
        Me.Button199.TabIndex = 21
        Me.Button199.Text = "GPA"
        Me.Button199.UseVisualStyleBackColor = True
        '
        'GroupBox218
        '
        Me.GroupBox218.Controls.Add(Me.ComboBox586)
        Me.GroupBox218.Controls.Add(Me.Label715)
        Me.GroupBox218.Controls.Add(Me.ComboBox587)
        Me.GroupBox218.Controls.Add(Me.Label716)
        Me.GroupBox218.Controls.Add(Me.ComboBox588)
        Me.GroupBox218.Controls.Add(Me.Label717)
        Me.GroupBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox218.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox218.Name = "GroupBox218"
        Me.GroupBox218.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox218.TabIndex = 20
        Me.GroupBox218.TabStop = False
        Me.GroupBox218.Text = "PRACTICAL"
        '
        'ComboBox586
        '
        Me.ComboBox586.FormattingEnabled = True
        Me.ComboBox586.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox586.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox586.Name = "ComboBox586"
        Me.ComboBox586.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox586.TabIndex = 33
        '
        'Label715
        '
        Me.Label715.AutoSize = True
        Me.Label715.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label715.Location = New System.Drawing.Point(51, 148)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(274, 19)
        Me.Label715.TabIndex = 39
        Me.Label715.Text = "9  CE1309 Field Survey - Survey Camp"
        '
        'ComboBox587
        '
        Me.ComboBox587.FormattingEnabled = True
        Me.ComboBox587.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox587.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox587.Name = "ComboBox587"
        Me.ComboBox587.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox587.TabIndex = 32
        '
        'Label716
        '
        Me.Label716.AutoSize = True
        Me.Label716.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label716.ForeColor = System.Drawing.Color.Black
        Me.Label716.Location = New System.Drawing.Point(51, 95)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(268, 19)
        Me.Label716.TabIndex = 38
        Me.Label716.Text = "8  CE1308 Soil Mechanics Laboratory"
        '
        'ComboBox588
        '
        Me.ComboBox588.FormattingEnabled = True
        Me.ComboBox588.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox588.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox588.Name = "ComboBox588"
        Me.ComboBox588.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox588.TabIndex = 31
        '
        'Label717
        '
        Me.Label717.AutoSize = True
        Me.Label717.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label717.Location = New System.Drawing.Point(51, 42)
        Me.Label717.Name = "Label717"
        Me.Label717.Size = New System.Drawing.Size(356, 19)
        Me.Label717.TabIndex = 37
        Me.Label717.Text = "7  CE1307 Environmental Engineering Laboratory"
        '
        'GroupBox219
        '
        Me.GroupBox219.Controls.Add(Me.ComboBox589)
        Me.GroupBox219.Controls.Add(Me.ComboBox590)
        Me.GroupBox219.Controls.Add(Me.ComboBox591)
        Me.GroupBox219.Controls.Add(Me.ComboBox592)
        Me.GroupBox219.Controls.Add(Me.ComboBox593)
        Me.GroupBox219.Controls.Add(Me.ComboBox594)
        Me.GroupBox219.Controls.Add(Me.Label718)
        Me.GroupBox219.Controls.Add(Me.Label719)
        Me.GroupBox219.Controls.Add(Me.Label720)
        Me.GroupBox219.Controls.Add(Me.Label721)
        Me.GroupBox219.Controls.Add(Me.Label722)
        Me.GroupBox219.Controls.Add(Me.Label723)
        Me.GroupBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox219.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox219.Name = "GroupBox219"
        Me.GroupBox219.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox219.TabIndex = 19
        Me.GroupBox219.TabStop = False
        Me.GroupBox219.Text = "THEORY"
        '
        'ComboBox589
        '
        Me.ComboBox589.FormattingEnabled = True
        Me.ComboBox589.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox589.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox589.Name = "ComboBox589"
        Me.ComboBox589.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox589.TabIndex = 30
        '
        'ComboBox590
        '
        Me.ComboBox590.FormattingEnabled = True
        Me.ComboBox590.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox590.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox590.Name = "ComboBox590"
        Me.ComboBox590.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox590.TabIndex = 29
        '
        'ComboBox591
        '
        Me.ComboBox591.FormattingEnabled = True
        Me.ComboBox591.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox591.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox591.Name = "ComboBox591"
        Me.ComboBox591.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox591.TabIndex = 28
        '
        'ComboBox592
        '
        Me.ComboBox592.FormattingEnabled = True
        Me.ComboBox592.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox592.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox592.Name = "ComboBox592"
        Me.ComboBox592.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox592.TabIndex = 27
        '
        'ComboBox593
        '
        Me.ComboBox593.FormattingEnabled = True
        Me.ComboBox593.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox593.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox593.Name = "ComboBox593"
        Me.ComboBox593.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox593.TabIndex = 26
        '
        'ComboBox594
        '
        Me.ComboBox594.FormattingEnabled = True
        Me.ComboBox594.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox594.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox594.Name = "ComboBox594"
        Me.ComboBox594.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox594.TabIndex = 25
        '
        'Label718
        '
        Me.Label718.AutoSize = True
        Me.Label718.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label718.Location = New System.Drawing.Point(51, 298)
        Me.Label718.Name = "Label718"
        Me.Label718.Size = New System.Drawing.Size(251, 19)
        Me.Label718.TabIndex = 24
        Me.Label718.Text = "6  CE1306 Foundation Engineering"
        '
        'Label719
        '
        Me.Label719.AutoSize = True
        Me.Label719.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label719.Location = New System.Drawing.Point(51, 246)
        Me.Label719.Name = "Label719"
        Me.Label719.Size = New System.Drawing.Size(273, 19)
        Me.Label719.TabIndex = 23
        Me.Label719.Text = "5  CE1305 Environmental Engineering"
        '
        'Label720
        '
        Me.Label720.AutoSize = True
        Me.Label720.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label720.Location = New System.Drawing.Point(51, 193)
        Me.Label720.Name = "Label720"
        Me.Label720.Size = New System.Drawing.Size(371, 19)
        Me.Label720.TabIndex = 22
        Me.Label720.Text = "4  CE1304 Fundamentals of Remote Sensing and GIS"
        '
        'Label721
        '
        Me.Label721.AutoSize = True
        Me.Label721.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label721.Location = New System.Drawing.Point(51, 142)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(223, 19)
        Me.Label721.TabIndex = 21
        Me.Label721.Text = "3  CE1303 Structural Analysis I"
        '
        'Label722
        '
        Me.Label722.AutoSize = True
        Me.Label722.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label722.Location = New System.Drawing.Point(51, 93)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(362, 19)
        Me.Label722.TabIndex = 20
        Me.Label722.Text = "2  CE1302 Design of Reinforced Concrete Elements"
        '
        'Label723
        '
        Me.Label723.AutoSize = True
        Me.Label723.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label723.Location = New System.Drawing.Point(51, 42)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(225, 19)
        Me.Label723.TabIndex = 19
        Me.Label723.Text = "1  CE1301 Building Technology"
        '
        'TabPage69
        '
        Me.TabPage69.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage69.Controls.Add(Me.GroupBox220)
        Me.TabPage69.Controls.Add(Me.Button200)
        Me.TabPage69.Controls.Add(Me.Button201)
        Me.TabPage69.Controls.Add(Me.Button202)
        Me.TabPage69.Controls.Add(Me.GroupBox221)
        Me.TabPage69.Controls.Add(Me.GroupBox222)
        Me.TabPage69.Location = New System.Drawing.Point(4, 22)
        Me.TabPage69.Name = "TabPage69"
        Me.TabPage69.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage69.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage69.TabIndex = 5
        Me.TabPage69.Text = "SEM-6"
        '
        'GroupBox220
        '
        Me.GroupBox220.Controls.Add(Me.TextBox133)
        Me.GroupBox220.Controls.Add(Me.TextBox134)
        Me.GroupBox220.Controls.Add(Me.Label724)
        Me.GroupBox220.Controls.Add(Me.Label725)
        Me.GroupBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox220.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox220.Name = "GroupBox220"
        Me.GroupBox220.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox220.TabIndex = 25
        Me.GroupBox220.TabStop = False
        Me.GroupBox220.Text = "Clock Board"
        '
        'TextBox133
        '
        Me.TextBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox133.Location = New System.Drawing.Point(75, 54)
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New System.Drawing.Size(78, 22)
        Me.TextBox133.TabIndex = 3
        '
        'TextBox134
        '
        Me.TextBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox134.Location = New System.Drawing.Point(75, 21)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New System.Drawing.Size(78, 22)
        Me.TextBox134.TabIndex = 2
        '
        'Label724
        '
        Me.Label724.AutoSize = True
        Me.Label724.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label724.Location = New System.Drawing.Point(18, 54)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(39, 16)
        Me.Label724.TabIndex = 1
        Me.Label724.Text = "Date"
        '
        'Label725
        '
        Me.Label725.AutoSize = True
        Me.Label725.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label725.Location = New System.Drawing.Point(17, 23)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(37, 16)
        Me.Label725.TabIndex = 0
        Me.Label725.Text = "Time"
        '
        'Button200
        '
        Me.Button200.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button200.Location = New System.Drawing.Point(1127, 544)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(72, 26)
        Me.Button200.TabIndex = 23
        Me.Button200.Text = "EXIT"
        Me.Button200.UseVisualStyleBackColor = True
        '
        'Button201
        '
        Me.Button201.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button201.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button201.Location = New System.Drawing.Point(1091, 338)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(131, 39)
        Me.Button201.TabIndex = 22
        Me.Button201.Text = "REFRESH"
        Me.Button201.UseVisualStyleBackColor = True
        '
        'Button202
        '
        Me.Button202.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button202.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button202.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button202.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button202.Location = New System.Drawing.Point(1091, 257)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(131, 39)
        Me.Button202.TabIndex = 21
        Me.Button202.Text = "GPA"
        Me.Button202.UseVisualStyleBackColor = True
        '
        'GroupBox221
        '
        Me.GroupBox221.Controls.Add(Me.ComboBox595)
        Me.GroupBox221.Controls.Add(Me.Label726)
        Me.GroupBox221.Controls.Add(Me.ComboBox596)
        Me.GroupBox221.Controls.Add(Me.Label727)
        Me.GroupBox221.Controls.Add(Me.ComboBox597)
        Me.GroupBox221.Controls.Add(Me.Label728)
        Me.GroupBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox221.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox221.Name = "GroupBox221"
        Me.GroupBox221.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox221.TabIndex = 20
        Me.GroupBox221.TabStop = False
        Me.GroupBox221.Text = "PRACTICAL"
        '
        'ComboBox595
        '
        Me.ComboBox595.FormattingEnabled = True
        Me.ComboBox595.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox595.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox595.Name = "ComboBox595"
        Me.ComboBox595.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox595.TabIndex = 33
        '
        'Label726
        '
        Me.Label726.AutoSize = True
        Me.Label726.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label726.Location = New System.Drawing.Point(51, 148)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(376, 19)
        Me.Label726.TabIndex = 39
        Me.Label726.Text = "9  HS1301 Communication and Soft Skills Laboratory"
        '
        'ComboBox596
        '
        Me.ComboBox596.FormattingEnabled = True
        Me.ComboBox596.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox596.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox596.Name = "ComboBox596"
        Me.ComboBox596.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox596.TabIndex = 32
        '
        'Label727
        '
        Me.Label727.AutoSize = True
        Me.Label727.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label727.ForeColor = System.Drawing.Color.Black
        Me.Label727.Location = New System.Drawing.Point(51, 95)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(359, 19)
        Me.Label727.TabIndex = 38
        Me.Label727.Text = "8  CE1358 Transportation Engineering Laboratory"
        '
        'ComboBox597
        '
        Me.ComboBox597.FormattingEnabled = True
        Me.ComboBox597.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox597.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox597.Name = "ComboBox597"
        Me.ComboBox597.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox597.TabIndex = 31
        '
        'Label728
        '
        Me.Label728.AutoSize = True
        Me.Label728.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label728.Location = New System.Drawing.Point(51, 42)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(516, 19)
        Me.Label728.TabIndex = 37
        Me.Label728.Text = "7  CE1357 Irrigation Engg. and Environmental Engg. Design and  Drawing"
        '
        'GroupBox222
        '
        Me.GroupBox222.Controls.Add(Me.ComboBox598)
        Me.GroupBox222.Controls.Add(Me.ComboBox599)
        Me.GroupBox222.Controls.Add(Me.ComboBox600)
        Me.GroupBox222.Controls.Add(Me.ComboBox601)
        Me.GroupBox222.Controls.Add(Me.ComboBox602)
        Me.GroupBox222.Controls.Add(Me.ComboBox603)
        Me.GroupBox222.Controls.Add(Me.Label729)
        Me.GroupBox222.Controls.Add(Me.Label730)
        Me.GroupBox222.Controls.Add(Me.Label731)
        Me.GroupBox222.Controls.Add(Me.Label732)
        Me.GroupBox222.Controls.Add(Me.Label733)
        Me.GroupBox222.Controls.Add(Me.Label734)
        Me.GroupBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox222.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox222.Name = "GroupBox222"
        Me.GroupBox222.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox222.TabIndex = 19
        Me.GroupBox222.TabStop = False
        Me.GroupBox222.Text = "THEORY"
        '
        'ComboBox598
        '
        Me.ComboBox598.FormattingEnabled = True
        Me.ComboBox598.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox598.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox598.Name = "ComboBox598"
        Me.ComboBox598.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox598.TabIndex = 30
        '
        'ComboBox599
        '
        Me.ComboBox599.FormattingEnabled = True
        Me.ComboBox599.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox599.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox599.Name = "ComboBox599"
        Me.ComboBox599.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox599.TabIndex = 29
        '
        'ComboBox600
        '
        Me.ComboBox600.FormattingEnabled = True
        Me.ComboBox600.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox600.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox600.Name = "ComboBox600"
        Me.ComboBox600.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox600.TabIndex = 28
        '
        'ComboBox601
        '
        Me.ComboBox601.FormattingEnabled = True
        Me.ComboBox601.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox601.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox601.Name = "ComboBox601"
        Me.ComboBox601.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox601.TabIndex = 27
        '
        'ComboBox602
        '
        Me.ComboBox602.FormattingEnabled = True
        Me.ComboBox602.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox602.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox602.Name = "ComboBox602"
        Me.ComboBox602.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox602.TabIndex = 26
        '
        'ComboBox603
        '
        Me.ComboBox603.FormattingEnabled = True
        Me.ComboBox603.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox603.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox603.Name = "ComboBox603"
        Me.ComboBox603.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox603.TabIndex = 25
        '
        'Label729
        '
        Me.Label729.AutoSize = True
        Me.Label729.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label729.Location = New System.Drawing.Point(51, 298)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(225, 19)
        Me.Label729.TabIndex = 24
        Me.Label729.Text = "6  CE1356 Railway Engineering"
        '
        'Label730
        '
        Me.Label730.AutoSize = True
        Me.Label730.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label730.Location = New System.Drawing.Point(51, 246)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(230, 19)
        Me.Label730.TabIndex = 23
        Me.Label730.Text = "5  CE1355 Concrete Technology"
        '
        'Label731
        '
        Me.Label731.AutoSize = True
        Me.Label731.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label731.Location = New System.Drawing.Point(51, 193)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(262, 19)
        Me.Label731.TabIndex = 22
        Me.Label731.Text = "4  CE1354 Design of Steel Structures"
        '
        'Label732
        '
        Me.Label732.AutoSize = True
        Me.Label732.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label732.Location = New System.Drawing.Point(51, 142)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(237, 19)
        Me.Label732.TabIndex = 21
        Me.Label732.Text = "3  CE1353 Irrigation Engineering"
        '
        'Label733
        '
        Me.Label733.AutoSize = True
        Me.Label733.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label733.Location = New System.Drawing.Point(51, 93)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(228, 19)
        Me.Label733.TabIndex = 20
        Me.Label733.Text = "2  CE1352 Structural Analysis II"
        '
        'Label734
        '
        Me.Label734.AutoSize = True
        Me.Label734.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label734.Location = New System.Drawing.Point(51, 42)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(466, 19)
        Me.Label734.TabIndex = 19
        Me.Label734.Text = "1  CE1351 Design of Reinforced Concrete and Masonry Structures"
        '
        'TabPage70
        '
        Me.TabPage70.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage70.Controls.Add(Me.GroupBox223)
        Me.TabPage70.Controls.Add(Me.Button203)
        Me.TabPage70.Controls.Add(Me.Button204)
        Me.TabPage70.Controls.Add(Me.Button205)
        Me.TabPage70.Controls.Add(Me.GroupBox224)
        Me.TabPage70.Controls.Add(Me.GroupBox225)
        Me.TabPage70.Location = New System.Drawing.Point(4, 22)
        Me.TabPage70.Name = "TabPage70"
        Me.TabPage70.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage70.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage70.TabIndex = 6
        Me.TabPage70.Text = "SEM-7"
        '
        'GroupBox223
        '
        Me.GroupBox223.Controls.Add(Me.TextBox135)
        Me.GroupBox223.Controls.Add(Me.TextBox136)
        Me.GroupBox223.Controls.Add(Me.Label735)
        Me.GroupBox223.Controls.Add(Me.Label736)
        Me.GroupBox223.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox223.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox223.Name = "GroupBox223"
        Me.GroupBox223.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox223.TabIndex = 25
        Me.GroupBox223.TabStop = False
        Me.GroupBox223.Text = "Clock Board"
        '
        'TextBox135
        '
        Me.TextBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox135.Location = New System.Drawing.Point(75, 54)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New System.Drawing.Size(78, 22)
        Me.TextBox135.TabIndex = 3
        '
        'TextBox136
        '
        Me.TextBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox136.Location = New System.Drawing.Point(75, 21)
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New System.Drawing.Size(78, 22)
        Me.TextBox136.TabIndex = 2
        '
        'Label735
        '
        Me.Label735.AutoSize = True
        Me.Label735.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label735.Location = New System.Drawing.Point(18, 54)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(39, 16)
        Me.Label735.TabIndex = 1
        Me.Label735.Text = "Date"
        '
        'Label736
        '
        Me.Label736.AutoSize = True
        Me.Label736.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label736.Location = New System.Drawing.Point(17, 23)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(37, 16)
        Me.Label736.TabIndex = 0
        Me.Label736.Text = "Time"
        '
        'Button203
        '
        Me.Button203.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button203.Location = New System.Drawing.Point(1127, 544)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(72, 26)
        Me.Button203.TabIndex = 23
        Me.Button203.Text = "EXIT"
        Me.Button203.UseVisualStyleBackColor = True
        '
        'Button204
        '
        Me.Button204.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button204.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button204.Location = New System.Drawing.Point(1091, 338)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(131, 39)
        Me.Button204.TabIndex = 22
        Me.Button204.Text = "REFRESH"
        Me.Button204.UseVisualStyleBackColor = True
        '
        'Button205
        '
        Me.Button205.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button205.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button205.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button205.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button205.Location = New System.Drawing.Point(1091, 257)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(131, 39)
        Me.Button205.TabIndex = 21
        Me.Button205.Text = "GPA"
        Me.Button205.UseVisualStyleBackColor = True
        '
        'GroupBox224
        '
        Me.GroupBox224.Controls.Add(Me.ComboBox605)
        Me.GroupBox224.Controls.Add(Me.Label738)
        Me.GroupBox224.Controls.Add(Me.ComboBox606)
        Me.GroupBox224.Controls.Add(Me.Label739)
        Me.GroupBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox224.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox224.Name = "GroupBox224"
        Me.GroupBox224.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox224.TabIndex = 20
        Me.GroupBox224.TabStop = False
        Me.GroupBox224.Text = "PRACTICAL"
        '
        'ComboBox605
        '
        Me.ComboBox605.FormattingEnabled = True
        Me.ComboBox605.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox605.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox605.Name = "ComboBox605"
        Me.ComboBox605.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox605.TabIndex = 32
        '
        'Label738
        '
        Me.Label738.AutoSize = True
        Me.Label738.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label738.ForeColor = System.Drawing.Color.Black
        Me.Label738.Location = New System.Drawing.Point(51, 95)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(229, 19)
        Me.Label738.TabIndex = 38
        Me.Label738.Text = "8  CE1406 Concrete Laboratory"
        '
        'ComboBox606
        '
        Me.ComboBox606.FormattingEnabled = True
        Me.ComboBox606.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox606.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox606.Name = "ComboBox606"
        Me.ComboBox606.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox606.TabIndex = 31
        '
        'Label739
        '
        Me.Label739.AutoSize = True
        Me.Label739.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label739.Location = New System.Drawing.Point(51, 42)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(341, 19)
        Me.Label739.TabIndex = 37
        Me.Label739.Text = "7  CE1405 Computer Aided Design and Drawing"
        '
        'GroupBox225
        '
        Me.GroupBox225.Controls.Add(Me.ComboBox607)
        Me.GroupBox225.Controls.Add(Me.ComboBox608)
        Me.GroupBox225.Controls.Add(Me.ComboBox609)
        Me.GroupBox225.Controls.Add(Me.ComboBox610)
        Me.GroupBox225.Controls.Add(Me.ComboBox611)
        Me.GroupBox225.Controls.Add(Me.ComboBox612)
        Me.GroupBox225.Controls.Add(Me.ComboBox613)
        Me.GroupBox225.Controls.Add(Me.ComboBox614)
        Me.GroupBox225.Controls.Add(Me.Label740)
        Me.GroupBox225.Controls.Add(Me.Label741)
        Me.GroupBox225.Controls.Add(Me.Label742)
        Me.GroupBox225.Controls.Add(Me.Label743)
        Me.GroupBox225.Controls.Add(Me.Label744)
        Me.GroupBox225.Controls.Add(Me.Label745)
        Me.GroupBox225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox225.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox225.Name = "GroupBox225"
        Me.GroupBox225.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox225.TabIndex = 19
        Me.GroupBox225.TabStop = False
        Me.GroupBox225.Text = "THEORY"
        '
        'ComboBox607
        '
        Me.ComboBox607.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox607.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox607.FormattingEnabled = True
        Me.ComboBox607.Items.AddRange(New Object() {"CE1001 Airports and Harbours", "CE1002 Electronic Surveying", "CE1003 Cartography", "CE1004 Bridge Structures", "CE1005 Storage Structures", "CE1006 Tall Buildings", "CE1007 Prefabricated Structures", "CE1008 Wind Engineering", "CE1009 Smart Structures and Smart Materials", "CE1010 Advanced Structural analysis"})
        Me.ComboBox607.Location = New System.Drawing.Point(71, 294)
        Me.ComboBox607.Name = "ComboBox607"
        Me.ComboBox607.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox607.TabIndex = 32
        '
        'ComboBox608
        '
        Me.ComboBox608.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox608.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox608.FormattingEnabled = True
    End Sub

End Class
