Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'RadioButton218
        '
        Me.RadioButton218.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton218.TabIndex = 17
        Me.RadioButton218.TabStop = True
        Me.RadioButton218.Text = "H"
        Me.RadioButton218.UseVisualStyleBackColor = True
        '
        'RadioButton219
        '
        Me.RadioButton219.AutoSize = True
        Me.RadioButton219.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton219.Name = "RadioButton219"
        Me.RadioButton219.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton219.TabIndex = 16
        Me.RadioButton219.TabStop = True
        Me.RadioButton219.Text = "U"
        Me.RadioButton219.UseVisualStyleBackColor = True
        '
        'RadioButton220
        '
        Me.RadioButton220.AutoSize = True
        Me.RadioButton220.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton220.Name = "RadioButton220"
        Me.RadioButton220.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton220.TabIndex = 15
        Me.RadioButton220.TabStop = True
        Me.RadioButton220.Text = "S"
        Me.RadioButton220.UseVisualStyleBackColor = True
        '
        'RadioButton221
        '
        Me.RadioButton221.AutoSize = True
        Me.RadioButton221.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton221.Name = "RadioButton221"
        Me.RadioButton221.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton221.TabIndex = 0
        Me.RadioButton221.TabStop = True
        Me.RadioButton221.Text = "A"
        Me.RadioButton221.UseVisualStyleBackColor = True
        '
        'RadioButton222
        '
        Me.RadioButton222.AutoSize = True
        Me.RadioButton222.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton222.Name = "RadioButton222"
        Me.RadioButton222.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton222.TabIndex = 14
        Me.RadioButton222.TabStop = True
        Me.RadioButton222.Text = "E"
        Me.RadioButton222.UseVisualStyleBackColor = True
        '
        'RadioButton223
        '
        Me.RadioButton223.AutoSize = True
        Me.RadioButton223.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton223.Name = "RadioButton223"
        Me.RadioButton223.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton223.TabIndex = 11
        Me.RadioButton223.TabStop = True
        Me.RadioButton223.Text = "B"
        Me.RadioButton223.UseVisualStyleBackColor = True
        '
        'RadioButton224
        '
        Me.RadioButton224.AutoSize = True
        Me.RadioButton224.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton224.Name = "RadioButton224"
        Me.RadioButton224.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton224.TabIndex = 13
        Me.RadioButton224.TabStop = True
        Me.RadioButton224.Text = "D"
        Me.RadioButton224.UseVisualStyleBackColor = True
        '
        'RadioButton225
        '
        Me.RadioButton225.AutoSize = True
        Me.RadioButton225.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton225.Name = "RadioButton225"
        Me.RadioButton225.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton225.TabIndex = 12
        Me.RadioButton225.TabStop = True
        Me.RadioButton225.Text = "C"
        Me.RadioButton225.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.RadioButton226)
        Me.GroupBox31.Controls.Add(Me.RadioButton227)
        Me.GroupBox31.Controls.Add(Me.RadioButton228)
        Me.GroupBox31.Controls.Add(Me.RadioButton229)
        Me.GroupBox31.Controls.Add(Me.RadioButton230)
        Me.GroupBox31.Controls.Add(Me.RadioButton231)
        Me.GroupBox31.Controls.Add(Me.RadioButton232)
        Me.GroupBox31.Controls.Add(Me.RadioButton233)
        Me.GroupBox31.Controls.Add(Me.RadioButton234)
        Me.GroupBox31.Location = New System.Drawing.Point(433, 80)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox31.TabIndex = 29
        Me.GroupBox31.TabStop = False
        '
        'RadioButton226
        '
        Me.RadioButton226.AutoSize = True
        Me.RadioButton226.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton226.Name = "RadioButton226"
        Me.RadioButton226.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton226.TabIndex = 18
        Me.RadioButton226.TabStop = True
        Me.RadioButton226.Text = "UA"
        Me.RadioButton226.UseVisualStyleBackColor = True
        '
        'RadioButton227
        '
        Me.RadioButton227.AutoSize = True
        Me.RadioButton227.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton227.Name = "RadioButton227"
        Me.RadioButton227.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton227.TabIndex = 17
        Me.RadioButton227.TabStop = True
        Me.RadioButton227.Text = "H"
        Me.RadioButton227.UseVisualStyleBackColor = True
        '
        'RadioButton228
        '
        Me.RadioButton228.AutoSize = True
        Me.RadioButton228.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton228.Name = "RadioButton228"
        Me.RadioButton228.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton228.TabIndex = 16
        Me.RadioButton228.TabStop = True
        Me.RadioButton228.Text = "U"
        Me.RadioButton228.UseVisualStyleBackColor = True
        '
        'RadioButton229
        '
        Me.RadioButton229.AutoSize = True
        Me.RadioButton229.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton229.Name = "RadioButton229"
        Me.RadioButton229.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton229.TabIndex = 15
        Me.RadioButton229.TabStop = True
        Me.RadioButton229.Text = "S"
        Me.RadioButton229.UseVisualStyleBackColor = True
        '
        'RadioButton230
        '
        Me.RadioButton230.AutoSize = True
        Me.RadioButton230.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton230.Name = "RadioButton230"
        Me.RadioButton230.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton230.TabIndex = 0
        Me.RadioButton230.TabStop = True
        Me.RadioButton230.Text = "A"
        Me.RadioButton230.UseVisualStyleBackColor = True
        '
        'RadioButton231
        '
        Me.RadioButton231.AutoSize = True
        Me.RadioButton231.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton231.Name = "RadioButton231"
        Me.RadioButton231.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton231.TabIndex = 14
        Me.RadioButton231.TabStop = True
        Me.RadioButton231.Text = "E"
        Me.RadioButton231.UseVisualStyleBackColor = True
        '
        'RadioButton232
        '
        Me.RadioButton232.AutoSize = True
        Me.RadioButton232.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton232.Name = "RadioButton232"
        Me.RadioButton232.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton232.TabIndex = 11
        Me.RadioButton232.TabStop = True
        Me.RadioButton232.Text = "B"
        Me.RadioButton232.UseVisualStyleBackColor = True
        '
        'RadioButton233
        '
        Me.RadioButton233.AutoSize = True
        Me.RadioButton233.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton233.Name = "RadioButton233"
        Me.RadioButton233.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton233.TabIndex = 13
        Me.RadioButton233.TabStop = True
        Me.RadioButton233.Text = "D"
        Me.RadioButton233.UseVisualStyleBackColor = True
        '
        'RadioButton234
        '
        Me.RadioButton234.AutoSize = True
        Me.RadioButton234.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton234.Name = "RadioButton234"
        Me.RadioButton234.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton234.TabIndex = 12
        Me.RadioButton234.TabStop = True
        Me.RadioButton234.Text = "C"
        Me.RadioButton234.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.RadioButton235)
        Me.GroupBox32.Controls.Add(Me.RadioButton236)
        Me.GroupBox32.Controls.Add(Me.RadioButton237)
        Me.GroupBox32.Controls.Add(Me.RadioButton238)
        Me.GroupBox32.Controls.Add(Me.RadioButton239)
        Me.GroupBox32.Controls.Add(Me.RadioButton240)
        Me.GroupBox32.Controls.Add(Me.RadioButton241)
        Me.GroupBox32.Controls.Add(Me.RadioButton242)
        Me.GroupBox32.Controls.Add(Me.RadioButton243)
        Me.GroupBox32.Location = New System.Drawing.Point(433, 28)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox32.TabIndex = 28
        Me.GroupBox32.TabStop = False
        '
        'RadioButton235
        '
        Me.RadioButton235.AutoSize = True
        Me.RadioButton235.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton235.Name = "RadioButton235"
        Me.RadioButton235.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton235.TabIndex = 18
        Me.RadioButton235.TabStop = True
        Me.RadioButton235.Text = "UA"
        Me.RadioButton235.UseVisualStyleBackColor = True
        '
        'RadioButton236
        '
        Me.RadioButton236.AutoSize = True
        Me.RadioButton236.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton236.Name = "RadioButton236"
        Me.RadioButton236.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton236.TabIndex = 17
        Me.RadioButton236.TabStop = True
        Me.RadioButton236.Text = "H"
        Me.RadioButton236.UseVisualStyleBackColor = True
        '
        'RadioButton237
        '
        Me.RadioButton237.AutoSize = True
        Me.RadioButton237.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton237.Name = "RadioButton237"
        Me.RadioButton237.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton237.TabIndex = 16
        Me.RadioButton237.TabStop = True
        Me.RadioButton237.Text = "U"
        Me.RadioButton237.UseVisualStyleBackColor = True
        '
        'RadioButton238
        '
        Me.RadioButton238.AutoSize = True
        Me.RadioButton238.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton238.Name = "RadioButton238"
        Me.RadioButton238.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton238.TabIndex = 15
        Me.RadioButton238.TabStop = True
        Me.RadioButton238.Text = "S"
        Me.RadioButton238.UseVisualStyleBackColor = True
        '
        'RadioButton239
        '
        Me.RadioButton239.AutoSize = True
        Me.RadioButton239.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton239.Name = "RadioButton239"
        Me.RadioButton239.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton239.TabIndex = 0
        Me.RadioButton239.TabStop = True
        Me.RadioButton239.Text = "A"
        Me.RadioButton239.UseVisualStyleBackColor = True
        '
        'RadioButton240
        '
        Me.RadioButton240.AutoSize = True
        Me.RadioButton240.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton240.Name = "RadioButton240"
        Me.RadioButton240.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton240.TabIndex = 14
        Me.RadioButton240.TabStop = True
        Me.RadioButton240.Text = "E"
        Me.RadioButton240.UseVisualStyleBackColor = True
        '
        'RadioButton241
        '
        Me.RadioButton241.AutoSize = True
        Me.RadioButton241.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton241.Name = "RadioButton241"
        Me.RadioButton241.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton241.TabIndex = 11
        Me.RadioButton241.TabStop = True
        Me.RadioButton241.Text = "B"
        Me.RadioButton241.UseVisualStyleBackColor = True
        '
        'RadioButton242
        '
        Me.RadioButton242.AutoSize = True
        Me.RadioButton242.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton242.Name = "RadioButton242"
        Me.RadioButton242.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton242.TabIndex = 13
        Me.RadioButton242.TabStop = True
        Me.RadioButton242.Text = "D"
        Me.RadioButton242.UseVisualStyleBackColor = True
        '
        'RadioButton243
        '
        Me.RadioButton243.AutoSize = True
        Me.RadioButton243.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton243.Name = "RadioButton243"
        Me.RadioButton243.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton243.TabIndex = 12
        Me.RadioButton243.TabStop = True
        Me.RadioButton243.Text = "C"
        Me.RadioButton243.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(51, 298)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Label22"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(51, 246)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Label23"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(51, 193)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Label24"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(51, 142)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(51, 93)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Label26"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(51, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "Label27"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage7.Controls.Add(Me.Button7)
        Me.TabPage7.Controls.Add(Me.Button8)
        Me.TabPage7.Controls.Add(Me.Button9)
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "SEM-1"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(1127, 544)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(72, 26)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "EXIT"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(1091, 338)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(131, 39)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "REFRESH"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(1091, 257)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(131, 39)
        Me.Button9.TabIndex = 21
        Me.Button9.Text = "CGCP"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox10)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.ComboBox11)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.ComboBox12)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PRACTICAL"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox10.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox10.TabIndex = 33
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(51, 148)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(65, 19)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "Label37"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox11.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox11.TabIndex = 32
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(51, 95)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 19)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "Label38"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox12.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox12.TabIndex = 31
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(51, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 19)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "Label39"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox13)
        Me.GroupBox2.Controls.Add(Me.ComboBox14)
        Me.GroupBox2.Controls.Add(Me.ComboBox15)
        Me.GroupBox2.Controls.Add(Me.ComboBox16)
        Me.GroupBox2.Controls.Add(Me.ComboBox17)
        Me.GroupBox2.Controls.Add(Me.ComboBox18)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox13.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox13.TabIndex = 30
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox14.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox14.TabIndex = 29
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox15.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox15.TabIndex = 28
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox16.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox16.TabIndex = 27
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox17.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox17.TabIndex = 26
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox18.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox18.TabIndex = 25
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(51, 298)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 19)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "Label40"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(51, 246)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 19)
        Me.Label41.TabIndex = 23
        Me.Label41.Text = "Label41"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(51, 193)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 19)
        Me.Label42.TabIndex = 22
        Me.Label42.Text = "Label42"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(51, 142)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 19)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "Label43"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(51, 93)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(65, 19)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "Label44"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(51, 42)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 19)
        Me.Label45.TabIndex = 19
        Me.Label45.Text = "Label45"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.TextBox4)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Clock Board"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(75, 54)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(108, 22)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(75, 21)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(108, 22)
        Me.TextBox4.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(18, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(39, 16)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Date"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(17, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(37, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Time"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(1127, 544)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(72, 26)
        Me.Button6.TabIndex = 23
        Me.Button6.Text = "EXIT"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(1091, 338)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(131, 39)
        Me.Button10.TabIndex = 22
        Me.Button10.Text = "REFRESH"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(1091, 257)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(131, 39)
        Me.Button11.TabIndex = 21
        Me.Button11.Text = "CGCP"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox19)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.ComboBox20)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.ComboBox21)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PRACTICAL"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox19.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox19.TabIndex = 33
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(51, 148)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 19)
        Me.Label30.TabIndex = 39
        Me.Label30.Text = "Label9"
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox20.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox20.TabIndex = 32
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(51, 95)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 19)
        Me.Label31.TabIndex = 38
        Me.Label31.Text = "Label8"
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox21.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox21.TabIndex = 31
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(51, 42)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(56, 19)
        Me.Label32.TabIndex = 37
        Me.Label32.Text = "Label7"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ComboBox22)
        Me.GroupBox6.Controls.Add(Me.ComboBox23)
        Me.GroupBox6.Controls.Add(Me.ComboBox24)
        Me.GroupBox6.Controls.Add(Me.ComboBox25)
        Me.GroupBox6.Controls.Add(Me.ComboBox26)
        Me.GroupBox6.Controls.Add(Me.ComboBox27)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox6.TabIndex = 19
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "THEORY"
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox22.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox22.TabIndex = 30
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox23.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox23.TabIndex = 29
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox24.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox24.TabIndex = 28
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox25.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox25.TabIndex = 27
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox26.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox26.TabIndex = 26
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox27.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox27.TabIndex = 25
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(51, 298)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 19)
        Me.Label33.TabIndex = 24
        Me.Label33.Text = "Label6"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(51, 246)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 19)
        Me.Label34.TabIndex = 23
        Me.Label34.Text = "Label5"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(51, 193)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 19)
        Me.Label35.TabIndex = 22
        Me.Label35.Text = "Label4"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(51, 142)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 19)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "Label3"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(51, 93)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(56, 19)
        Me.Label48.TabIndex = 20
        Me.Label48.Text = "Label2"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(51, 42)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 19)
        Me.Label49.TabIndex = 19
        Me.Label49.Text = "Label1"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.TextBox5)
        Me.GroupBox44.Controls.Add(Me.TextBox6)
        Me.GroupBox44.Controls.Add(Me.Label113)
        Me.GroupBox44.Controls.Add(Me.Label114)
        Me.GroupBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox44.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox44.TabIndex = 24
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Clock Board"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(75, 54)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(108, 22)
        Me.TextBox5.TabIndex = 3
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(75, 21)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(108, 22)
        Me.TextBox6.TabIndex = 2
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(18, 54)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(39, 16)
        Me.Label113.TabIndex = 1
        Me.Label113.Text = "Date"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(17, 23)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(37, 16)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "Time"
        '
        'Button33
        '
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.Location = New System.Drawing.Point(1127, 544)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(72, 26)
        Me.Button33.TabIndex = 23
        Me.Button33.Text = "EXIT"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(1091, 338)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(131, 39)
        Me.Button34.TabIndex = 22
        Me.Button34.Text = "REFRESH"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button35.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(1091, 257)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(131, 39)
        Me.Button35.TabIndex = 21
        Me.Button35.Text = "CGCP"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.ComboBox91)
        Me.GroupBox45.Controls.Add(Me.Label115)
        Me.GroupBox45.Controls.Add(Me.ComboBox92)
        Me.GroupBox45.Controls.Add(Me.Label116)
        Me.GroupBox45.Controls.Add(Me.ComboBox93)
        Me.GroupBox45.Controls.Add(Me.Label117)
        Me.GroupBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox45.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox45.TabIndex = 20
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "PRACTICAL"
        '
        'ComboBox91
        '
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox91.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox91.TabIndex = 33
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(51, 148)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(74, 19)
        Me.Label115.TabIndex = 39
        Me.Label115.Text = "Label115"
        '
        'ComboBox92
        '
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox92.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox92.TabIndex = 32
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(51, 95)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(74, 19)
        Me.Label116.TabIndex = 38
        Me.Label116.Text = "Label116"
        '
        'ComboBox93
        '
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox93.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox93.TabIndex = 31
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(51, 42)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(74, 19)
        Me.Label117.TabIndex = 37
    End Sub

End Class
