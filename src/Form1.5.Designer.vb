Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label326
        '
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(37, 16)
        Me.Label326.TabIndex = 0
        Me.Label326.Text = "Time"
        '
        'Button87
        '
        Me.Button87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button87.Location = New System.Drawing.Point(1127, 544)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(72, 26)
        Me.Button87.TabIndex = 23
        Me.Button87.Text = "EXIT"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button88.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.Location = New System.Drawing.Point(1091, 338)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(131, 39)
        Me.Button88.TabIndex = 22
        Me.Button88.Text = "REFRESH"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button89.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button89.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button89.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.Location = New System.Drawing.Point(1091, 257)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(131, 39)
        Me.Button89.TabIndex = 21
        Me.Button89.Text = "GPA"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'GroupBox106
        '
        Me.GroupBox106.Controls.Add(Me.ComboBox255)
        Me.GroupBox106.Controls.Add(Me.Label329)
        Me.GroupBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox106.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox106.Name = "GroupBox106"
        Me.GroupBox106.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox106.TabIndex = 20
        Me.GroupBox106.TabStop = False
        Me.GroupBox106.Text = "PRACTICAL"
        '
        'ComboBox255
        '
        Me.ComboBox255.FormattingEnabled = True
        Me.ComboBox255.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox255.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox255.Name = "ComboBox255"
        Me.ComboBox255.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox255.TabIndex = 31
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.Location = New System.Drawing.Point(51, 42)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(172, 19)
        Me.Label329.TabIndex = 37
        Me.Label329.Text = "5  IT1455 Project Work"
        '
        'GroupBox107
        '
        Me.GroupBox107.Controls.Add(Me.ComboBox256)
        Me.GroupBox107.Controls.Add(Me.ComboBox257)
        Me.GroupBox107.Controls.Add(Me.ComboBox258)
        Me.GroupBox107.Controls.Add(Me.ComboBox259)
        Me.GroupBox107.Controls.Add(Me.ComboBox260)
        Me.GroupBox107.Controls.Add(Me.ComboBox261)
        Me.GroupBox107.Controls.Add(Me.Label332)
        Me.GroupBox107.Controls.Add(Me.Label333)
        Me.GroupBox107.Controls.Add(Me.Label334)
        Me.GroupBox107.Controls.Add(Me.Label335)
        Me.GroupBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox107.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox107.Name = "GroupBox107"
        Me.GroupBox107.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox107.TabIndex = 19
        Me.GroupBox107.TabStop = False
        Me.GroupBox107.Text = "THEORY"
        '
        'ComboBox256
        '
        Me.ComboBox256.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox256.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox256.FormattingEnabled = True
        Me.ComboBox256.Items.AddRange(New Object() {"IT1003 Enterprise Resource Planning", "CS1022 Resource Management Techniques", "CS1014 User Interface Design", "CS1015 Information Security", "IT1004 Business Process Model", "CS1025 Requirements Engineering", "CS1023 Software Quality Management"})
        Me.ComboBox256.Location = New System.Drawing.Point(76, 191)
        Me.ComboBox256.Name = "ComboBox256"
        Me.ComboBox256.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox256.TabIndex = 36
        '
        'ComboBox257
        '
        Me.ComboBox257.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox257.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox257.FormattingEnabled = True
        Me.ComboBox257.Items.AddRange(New Object() {"EC1018 High Performance Microprocessors", "CS1011 Parallel Computing", "CS1009 Advanced Databases", "IT1002 Nano Computing", "CS1016 Software Testing", "CS1024 Software Metrics", "CS1012 Knowledge Based Decision Support Systems"})
        Me.ComboBox257.Location = New System.Drawing.Point(74, 138)
        Me.ComboBox257.Name = "ComboBox257"
        Me.ComboBox257.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox257.TabIndex = 35
        '
        'ComboBox258
        '
        Me.ComboBox258.FormattingEnabled = True
        Me.ComboBox258.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox258.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox258.Name = "ComboBox258"
        Me.ComboBox258.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox258.TabIndex = 28
        '
        'ComboBox259
        '
        Me.ComboBox259.FormattingEnabled = True
        Me.ComboBox259.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox259.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox259.Name = "ComboBox259"
        Me.ComboBox259.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox259.TabIndex = 27
        '
        'ComboBox260
        '
        Me.ComboBox260.FormattingEnabled = True
        Me.ComboBox260.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox260.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox260.Name = "ComboBox260"
        Me.ComboBox260.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox260.TabIndex = 26
        '
        'ComboBox261
        '
        Me.ComboBox261.FormattingEnabled = True
        Me.ComboBox261.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox261.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox261.Name = "ComboBox261"
        Me.ComboBox261.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox261.TabIndex = 25
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label332.Location = New System.Drawing.Point(51, 193)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(26, 19)
        Me.Label332.TabIndex = 22
        Me.Label332.Text = "4  "
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label333.Location = New System.Drawing.Point(51, 142)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(26, 19)
        Me.Label333.TabIndex = 21
        Me.Label333.Text = "3  "
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.Location = New System.Drawing.Point(51, 93)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(346, 19)
        Me.Label334.TabIndex = 20
        Me.Label334.Text = "2  IT1452 Fundamentals of Pervasive Computing"
        '
        'Label335
        '
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.Location = New System.Drawing.Point(51, 42)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(238, 19)
        Me.Label335.TabIndex = 19
        Me.Label335.Text = "1  IT1451 XML and Web Services"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TabControl5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1347, 749)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "ECE"
        Me.TabPage3.ToolTipText = "Electronics & Communication Engineering"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage30)
        Me.TabControl5.Controls.Add(Me.TabPage39)
        Me.TabControl5.Controls.Add(Me.TabPage40)
        Me.TabControl5.Controls.Add(Me.TabPage41)
        Me.TabControl5.Controls.Add(Me.TabPage42)
        Me.TabControl5.Controls.Add(Me.TabPage43)
        Me.TabControl5.Controls.Add(Me.TabPage44)
        Me.TabControl5.Controls.Add(Me.TabPage45)
        Me.TabControl5.Location = New System.Drawing.Point(0, 4)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(1352, 641)
        Me.TabControl5.TabIndex = 1
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage30.Controls.Add(Me.GroupBox132)
        Me.TabPage30.Controls.Add(Me.Button114)
        Me.TabPage30.Controls.Add(Me.Button115)
        Me.TabPage30.Controls.Add(Me.Button116)
        Me.TabPage30.Controls.Add(Me.GroupBox133)
        Me.TabPage30.Controls.Add(Me.GroupBox134)
        Me.TabPage30.Location = New System.Drawing.Point(4, 22)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage30.TabIndex = 0
        Me.TabPage30.Text = "SEM-1"
        '
        'GroupBox132
        '
        Me.GroupBox132.Controls.Add(Me.TextBox73)
        Me.GroupBox132.Controls.Add(Me.TextBox74)
        Me.GroupBox132.Controls.Add(Me.Label424)
        Me.GroupBox132.Controls.Add(Me.Label425)
        Me.GroupBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox132.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox132.Name = "GroupBox132"
        Me.GroupBox132.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox132.TabIndex = 25
        Me.GroupBox132.TabStop = False
        Me.GroupBox132.Text = "Clock Board"
        '
        'TextBox73
        '
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.Location = New System.Drawing.Point(75, 54)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(78, 22)
        Me.TextBox73.TabIndex = 3
        '
        'TextBox74
        '
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.Location = New System.Drawing.Point(75, 21)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(78, 22)
        Me.TextBox74.TabIndex = 2
        '
        'Label424
        '
        Me.Label424.AutoSize = True
        Me.Label424.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(18, 54)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(39, 16)
        Me.Label424.TabIndex = 1
        Me.Label424.Text = "Date"
        '
        'Label425
        '
        Me.Label425.AutoSize = True
        Me.Label425.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(17, 23)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(37, 16)
        Me.Label425.TabIndex = 0
        Me.Label425.Text = "Time"
        '
        'Button114
        '
        Me.Button114.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button114.Location = New System.Drawing.Point(1127, 544)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(72, 26)
        Me.Button114.TabIndex = 23
        Me.Button114.Text = "EXIT"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button115.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button115.Location = New System.Drawing.Point(1091, 338)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(131, 39)
        Me.Button115.TabIndex = 22
        Me.Button115.Text = "REFRESH"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button116.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button116.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button116.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button116.Location = New System.Drawing.Point(1091, 257)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(131, 39)
        Me.Button116.TabIndex = 21
        Me.Button116.Text = "GPA"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'GroupBox133
        '
        Me.GroupBox133.Controls.Add(Me.ComboBox334)
        Me.GroupBox133.Controls.Add(Me.Label426)
        Me.GroupBox133.Controls.Add(Me.ComboBox335)
        Me.GroupBox133.Controls.Add(Me.Label427)
        Me.GroupBox133.Controls.Add(Me.ComboBox336)
        Me.GroupBox133.Controls.Add(Me.Label428)
        Me.GroupBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox133.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox133.Name = "GroupBox133"
        Me.GroupBox133.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox133.TabIndex = 20
        Me.GroupBox133.TabStop = False
        Me.GroupBox133.Text = "PRACTICAL"
        '
        'ComboBox334
        '
        Me.ComboBox334.Enabled = False
        Me.ComboBox334.FormattingEnabled = True
        Me.ComboBox334.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox334.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox334.Name = "ComboBox334"
        Me.ComboBox334.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox334.TabIndex = 33
        '
        'Label426
        '
        Me.Label426.AutoSize = True
        Me.Label426.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.Location = New System.Drawing.Point(51, 148)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(343, 19)
        Me.Label426.TabIndex = 39
        Me.Label426.Text = "9  HS1104 Physics and Chemistry Laboratory I *"
        '
        'ComboBox335
        '
        Me.ComboBox335.FormattingEnabled = True
        Me.ComboBox335.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox335.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox335.Name = "ComboBox335"
        Me.ComboBox335.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox335.TabIndex = 32
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Location = New System.Drawing.Point(51, 95)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(317, 19)
        Me.Label427.TabIndex = 38
        Me.Label427.Text = "8  GE1101 Engineering Practices Laboratory"
        '
        'ComboBox336
        '
        Me.ComboBox336.FormattingEnabled = True
        Me.ComboBox336.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox336.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox336.Name = "ComboBox336"
        Me.ComboBox336.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox336.TabIndex = 31
        '
        'Label428
        '
        Me.Label428.AutoSize = True
        Me.Label428.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(51, 42)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(303, 19)
        Me.Label428.TabIndex = 37
        Me.Label428.Text = "7  CS1102 Computer Practice Laboratory I"
        '
        'GroupBox134
        '
        Me.GroupBox134.Controls.Add(Me.ComboBox337)
        Me.GroupBox134.Controls.Add(Me.ComboBox338)
        Me.GroupBox134.Controls.Add(Me.ComboBox339)
        Me.GroupBox134.Controls.Add(Me.ComboBox340)
        Me.GroupBox134.Controls.Add(Me.ComboBox341)
        Me.GroupBox134.Controls.Add(Me.ComboBox342)
        Me.GroupBox134.Controls.Add(Me.Label429)
        Me.GroupBox134.Controls.Add(Me.Label430)
        Me.GroupBox134.Controls.Add(Me.Label431)
        Me.GroupBox134.Controls.Add(Me.Label432)
        Me.GroupBox134.Controls.Add(Me.Label433)
        Me.GroupBox134.Controls.Add(Me.Label434)
        Me.GroupBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox134.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox134.Name = "GroupBox134"
        Me.GroupBox134.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox134.TabIndex = 19
        Me.GroupBox134.TabStop = False
        Me.GroupBox134.Text = "THEORY"
        '
        'ComboBox337
        '
        Me.ComboBox337.FormattingEnabled = True
        Me.ComboBox337.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox337.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox337.Name = "ComboBox337"
        Me.ComboBox337.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox337.TabIndex = 30
        '
        'ComboBox338
        '
        Me.ComboBox338.FormattingEnabled = True
        Me.ComboBox338.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox338.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox338.Name = "ComboBox338"
        Me.ComboBox338.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox338.TabIndex = 29
        '
        'ComboBox339
        '
        Me.ComboBox339.FormattingEnabled = True
        Me.ComboBox339.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox339.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox339.Name = "ComboBox339"
        Me.ComboBox339.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox339.TabIndex = 28
        '
        'ComboBox340
        '
        Me.ComboBox340.FormattingEnabled = True
        Me.ComboBox340.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox340.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox340.Name = "ComboBox340"
        Me.ComboBox340.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox340.TabIndex = 27
        '
        'ComboBox341
        '
        Me.ComboBox341.FormattingEnabled = True
        Me.ComboBox341.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox341.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox341.Name = "ComboBox341"
        Me.ComboBox341.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox341.TabIndex = 26
        '
        'ComboBox342
        '
        Me.ComboBox342.FormattingEnabled = True
        Me.ComboBox342.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox342.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox342.Name = "ComboBox342"
        Me.ComboBox342.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox342.TabIndex = 25
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label429.Location = New System.Drawing.Point(51, 298)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(407, 19)
        Me.Label429.TabIndex = 24
        Me.Label429.Text = "6  CS1101 Fundamentals of Computing and Programming"
        '
        'Label430
        '
        Me.Label430.AutoSize = True
        Me.Label430.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(51, 246)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(236, 19)
        Me.Label430.TabIndex = 23
        Me.Label430.Text = "5  ME1101 Engineering Graphics"
        '
        'Label431
        '
        Me.Label431.AutoSize = True
        Me.Label431.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(51, 193)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(251, 19)
        Me.Label431.TabIndex = 22
        Me.Label431.Text = "4  HS1103 Engineering Chemistry I"
        '
        'Label432
        '
        Me.Label432.AutoSize = True
        Me.Label432.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.Location = New System.Drawing.Point(51, 142)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(232, 19)
        Me.Label432.TabIndex = 21
        Me.Label432.Text = "3  HS1102 Engineering Physics I"
        '
        'Label433
        '
        Me.Label433.AutoSize = True
        Me.Label433.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.Location = New System.Drawing.Point(51, 93)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(185, 19)
        Me.Label433.TabIndex = 20
        Me.Label433.Text = "2  MA1101 Mathematics I"
        '
        'Label434
        '
        Me.Label434.AutoSize = True
        Me.Label434.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.Location = New System.Drawing.Point(51, 42)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(213, 19)
        Me.Label434.TabIndex = 19
        Me.Label434.Text = "1  HS1101 Technical English I"
        '
        'TabPage39
        '
        Me.TabPage39.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage39.Controls.Add(Me.GroupBox135)
        Me.TabPage39.Controls.Add(Me.Button117)
        Me.TabPage39.Controls.Add(Me.Button118)
        Me.TabPage39.Controls.Add(Me.Button119)
        Me.TabPage39.Controls.Add(Me.GroupBox136)
        Me.TabPage39.Controls.Add(Me.GroupBox137)
        Me.TabPage39.Location = New System.Drawing.Point(4, 22)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage39.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage39.TabIndex = 1
        Me.TabPage39.Text = "SEM-2"
        '
        'GroupBox135
        '
        Me.GroupBox135.Controls.Add(Me.TextBox75)
        Me.GroupBox135.Controls.Add(Me.TextBox76)
        Me.GroupBox135.Controls.Add(Me.Label435)
        Me.GroupBox135.Controls.Add(Me.Label436)
        Me.GroupBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox135.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox135.Name = "GroupBox135"
        Me.GroupBox135.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox135.TabIndex = 25
        Me.GroupBox135.TabStop = False
        Me.GroupBox135.Text = "Clock Board"
        '
        'TextBox75
        '
        Me.TextBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox75.Location = New System.Drawing.Point(75, 54)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(78, 22)
        Me.TextBox75.TabIndex = 3
        '
        'TextBox76
        '
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.Location = New System.Drawing.Point(75, 21)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(78, 22)
        Me.TextBox76.TabIndex = 2
        '
        'Label435
        '
        Me.Label435.AutoSize = True
        Me.Label435.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.Location = New System.Drawing.Point(18, 54)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(39, 16)
        Me.Label435.TabIndex = 1
        Me.Label435.Text = "Date"
        '
        'Label436
        '
        Me.Label436.AutoSize = True
        Me.Label436.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(17, 23)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(37, 16)
        Me.Label436.TabIndex = 0
        Me.Label436.Text = "Time"
        '
        'Button117
        '
        Me.Button117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button117.Location = New System.Drawing.Point(1127, 544)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(72, 26)
        Me.Button117.TabIndex = 23
        Me.Button117.Text = "EXIT"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button118.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button118.Location = New System.Drawing.Point(1091, 338)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(131, 39)
        Me.Button118.TabIndex = 22
        Me.Button118.Text = "REFRESH"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button119.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button119.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button119.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button119.Location = New System.Drawing.Point(1091, 257)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(131, 39)
        Me.Button119.TabIndex = 21
        Me.Button119.Text = "GPA"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'GroupBox136
        '
        Me.GroupBox136.Controls.Add(Me.ComboBox343)
        Me.GroupBox136.Controls.Add(Me.Label437)
        Me.GroupBox136.Controls.Add(Me.ComboBox344)
        Me.GroupBox136.Controls.Add(Me.Label438)
        Me.GroupBox136.Controls.Add(Me.ComboBox345)
        Me.GroupBox136.Controls.Add(Me.Label439)
        Me.GroupBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox136.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox136.Name = "GroupBox136"
        Me.GroupBox136.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox136.TabIndex = 20
        Me.GroupBox136.TabStop = False
        Me.GroupBox136.Text = "PRACTICAL"
        '
        'ComboBox343
        '
        Me.ComboBox343.FormattingEnabled = True
        Me.ComboBox343.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox343.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox343.Name = "ComboBox343"
        Me.ComboBox343.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox343.TabIndex = 33
        '
        'Label437
        '
        Me.Label437.AutoSize = True
        Me.Label437.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(51, 148)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(306, 19)
        Me.Label437.TabIndex = 39
        Me.Label437.Text = "9  EE1155 Circuits and Devices Laboratory"
        '
        'ComboBox344
        '
        Me.ComboBox344.FormattingEnabled = True
        Me.ComboBox344.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox344.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox344.Name = "ComboBox344"
        Me.ComboBox344.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox344.TabIndex = 32
        '
        'Label438
        '
        Me.Label438.AutoSize = True
        Me.Label438.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.ForeColor = System.Drawing.Color.Black
        Me.Label438.Location = New System.Drawing.Point(51, 95)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(318, 19)
        Me.Label438.TabIndex = 38
        Me.Label438.Text = "8  HS1154 Physics & Chemistry Laboratory II*"
        '
        'ComboBox345
        '
        Me.ComboBox345.FormattingEnabled = True
        Me.ComboBox345.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox345.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox345.Name = "ComboBox345"
        Me.ComboBox345.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox345.TabIndex = 31
        '
        'Label439
        '
        Me.Label439.AutoSize = True
        Me.Label439.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.Location = New System.Drawing.Point(51, 42)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(315, 19)
        Me.Label439.TabIndex = 37
        Me.Label439.Text = "7  CS1151 Computer Practice Laboratory II*"
        '
        'GroupBox137
        '
        Me.GroupBox137.Controls.Add(Me.ComboBox346)
        Me.GroupBox137.Controls.Add(Me.ComboBox347)
        Me.GroupBox137.Controls.Add(Me.ComboBox348)
        Me.GroupBox137.Controls.Add(Me.ComboBox349)
        Me.GroupBox137.Controls.Add(Me.ComboBox350)
        Me.GroupBox137.Controls.Add(Me.ComboBox351)
        Me.GroupBox137.Controls.Add(Me.Label440)
        Me.GroupBox137.Controls.Add(Me.Label441)
        Me.GroupBox137.Controls.Add(Me.Label442)
        Me.GroupBox137.Controls.Add(Me.Label443)
        Me.GroupBox137.Controls.Add(Me.Label444)
        Me.GroupBox137.Controls.Add(Me.Label445)
        Me.GroupBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox137.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox137.Name = "GroupBox137"
        Me.GroupBox137.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox137.TabIndex = 19
        Me.GroupBox137.TabStop = False
        Me.GroupBox137.Text = "THEORY"
        '
        'ComboBox346
        '
        Me.ComboBox346.FormattingEnabled = True
        Me.ComboBox346.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox346.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox346.Name = "ComboBox346"
        Me.ComboBox346.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox346.TabIndex = 30
        '
        'ComboBox347
        '
        Me.ComboBox347.FormattingEnabled = True
        Me.ComboBox347.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox347.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox347.Name = "ComboBox347"
        Me.ComboBox347.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox347.TabIndex = 29
        '
        'ComboBox348
        '
        Me.ComboBox348.FormattingEnabled = True
        Me.ComboBox348.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox348.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox348.Name = "ComboBox348"
        Me.ComboBox348.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox348.TabIndex = 28
        '
        'ComboBox349
        '
        Me.ComboBox349.FormattingEnabled = True
        Me.ComboBox349.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox349.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox349.Name = "ComboBox349"
        Me.ComboBox349.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox349.TabIndex = 27
        '
        'ComboBox350
        '
        Me.ComboBox350.FormattingEnabled = True
        Me.ComboBox350.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox350.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox350.Name = "ComboBox350"
        Me.ComboBox350.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox350.TabIndex = 26
        '
        'ComboBox351
        '
        Me.ComboBox351.FormattingEnabled = True
        Me.ComboBox351.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox351.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox351.Name = "ComboBox351"
        Me.ComboBox351.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox351.TabIndex = 25
        '
        'Label440
        '
        Me.Label440.AutoSize = True
        Me.Label440.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(51, 298)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(326, 19)
        Me.Label440.TabIndex = 24
        Me.Label440.Text = "6  GE1151 Basic Civil & Mechanical Engineering"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(51, 246)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(340, 19)
        Me.Label441.TabIndex = 23
        Me.Label441.Text = "5  EE1152 Electric Circuits and Electron Devices"
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.Location = New System.Drawing.Point(51, 193)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(263, 19)
        Me.Label442.TabIndex = 22
        Me.Label442.Text = "4  HS1153 Engineering Chemistry II*"
        '
        'Label443
        '
        Me.Label443.AutoSize = True
        Me.Label443.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label443.Location = New System.Drawing.Point(51, 142)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(244, 19)
        Me.Label443.TabIndex = 21
        Me.Label443.Text = "3  HS1152 Engineering Physics II*"
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(51, 93)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(197, 19)
        Me.Label444.TabIndex = 20
        Me.Label444.Text = "2  MA1151 Mathematics II*"
        '
        'Label445
        '
        Me.Label445.AutoSize = True
        Me.Label445.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(51, 42)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(225, 19)
        Me.Label445.TabIndex = 19
        Me.Label445.Text = "1  HS1151 Technical English II*"
        '
        'TabPage40
        '
        Me.TabPage40.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage40.Controls.Add(Me.GroupBox138)
        Me.TabPage40.Controls.Add(Me.Button120)
        Me.TabPage40.Controls.Add(Me.Button121)
        Me.TabPage40.Controls.Add(Me.Button122)
        Me.TabPage40.Controls.Add(Me.GroupBox139)
        Me.TabPage40.Controls.Add(Me.GroupBox140)
        Me.TabPage40.Location = New System.Drawing.Point(4, 22)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage40.TabIndex = 2
        Me.TabPage40.Text = "SEM-3"
        '
        'GroupBox138
        '
        Me.GroupBox138.Controls.Add(Me.TextBox77)
        Me.GroupBox138.Controls.Add(Me.TextBox78)
        Me.GroupBox138.Controls.Add(Me.Label446)
        Me.GroupBox138.Controls.Add(Me.Label447)
        Me.GroupBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox138.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox138.Name = "GroupBox138"
        Me.GroupBox138.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox138.TabIndex = 25
        Me.GroupBox138.TabStop = False
        Me.GroupBox138.Text = "Clock Board"
        '
        'TextBox77
        '
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.Location = New System.Drawing.Point(75, 54)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(78, 22)
        Me.TextBox77.TabIndex = 3
        '
        'TextBox78
        '
        Me.TextBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox78.Location = New System.Drawing.Point(75, 21)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(78, 22)
        Me.TextBox78.TabIndex = 2
        '
        'Label446
        '
        Me.Label446.AutoSize = True
        Me.Label446.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label446.Location = New System.Drawing.Point(18, 54)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(39, 16)
        Me.Label446.TabIndex = 1
        Me.Label446.Text = "Date"
        '
        'Label447
        '
        Me.Label447.AutoSize = True
        Me.Label447.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label447.Location = New System.Drawing.Point(17, 23)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(37, 16)
        Me.Label447.TabIndex = 0
        Me.Label447.Text = "Time"
        '
        'Button120
        '
        Me.Button120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button120.Location = New System.Drawing.Point(1127, 544)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(72, 26)
        Me.Button120.TabIndex = 23
        Me.Button120.Text = "EXIT"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button121.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button121.Location = New System.Drawing.Point(1091, 338)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(131, 39)
        Me.Button121.TabIndex = 22
        Me.Button121.Text = "REFRESH"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'Button122
        '
        Me.Button122.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button122.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button122.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button122.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button122.Location = New System.Drawing.Point(1091, 257)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(131, 39)
        Me.Button122.TabIndex = 21
        Me.Button122.Text = "GPA"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'GroupBox139
        '
        Me.GroupBox139.Controls.Add(Me.ComboBox352)
        Me.GroupBox139.Controls.Add(Me.Label448)
        Me.GroupBox139.Controls.Add(Me.ComboBox353)
        Me.GroupBox139.Controls.Add(Me.Label449)
        Me.GroupBox139.Controls.Add(Me.ComboBox354)
        Me.GroupBox139.Controls.Add(Me.Label450)
        Me.GroupBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox139.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox139.Name = "GroupBox139"
        Me.GroupBox139.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox139.TabIndex = 20
        Me.GroupBox139.TabStop = False
        Me.GroupBox139.Text = "PRACTICAL"
        '
        'ComboBox352
        '
        Me.ComboBox352.FormattingEnabled = True
        Me.ComboBox352.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox352.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox352.Name = "ComboBox352"
        Me.ComboBox352.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox352.TabIndex = 33
        '
        'Label448
        '
        Me.Label448.AutoSize = True
        Me.Label448.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label448.Location = New System.Drawing.Point(51, 148)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(274, 19)
        Me.Label448.TabIndex = 39
        Me.Label448.Text = "9  CS1203 Data Structures Laboratory"
        '
        'ComboBox353
        '
        Me.ComboBox353.FormattingEnabled = True
        Me.ComboBox353.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox353.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox353.Name = "ComboBox353"
        Me.ComboBox353.Size = New System.Drawing.Size(121, 21)
    End Sub


End Class
