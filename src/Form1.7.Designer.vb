Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'ComboBox409
        '
        Me.ComboBox409.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox409.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox409.Name = "ComboBox409"
        Me.ComboBox409.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox409.TabIndex = 30
        '
        'ComboBox410
        '
        Me.ComboBox410.FormattingEnabled = True
        Me.ComboBox410.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox410.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox410.Name = "ComboBox410"
        Me.ComboBox410.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox410.TabIndex = 29
        '
        'ComboBox411
        '
        Me.ComboBox411.FormattingEnabled = True
        Me.ComboBox411.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox411.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox411.Name = "ComboBox411"
        Me.ComboBox411.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox411.TabIndex = 28
        '
        'ComboBox412
        '
        Me.ComboBox412.FormattingEnabled = True
        Me.ComboBox412.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox412.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox412.Name = "ComboBox412"
        Me.ComboBox412.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox412.TabIndex = 27
        '
        'ComboBox413
        '
        Me.ComboBox413.FormattingEnabled = True
        Me.ComboBox413.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox413.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox413.Name = "ComboBox413"
        Me.ComboBox413.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox413.TabIndex = 26
        '
        'ComboBox414
        '
        Me.ComboBox414.FormattingEnabled = True
        Me.ComboBox414.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox414.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox414.Name = "ComboBox414"
        Me.ComboBox414.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox414.TabIndex = 25
        '
        'Label517
        '
        Me.Label517.AutoSize = True
        Me.Label517.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label517.Location = New System.Drawing.Point(51, 298)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(407, 19)
        Me.Label517.TabIndex = 24
        Me.Label517.Text = "6  CS1101 Fundamentals of Computing and Programming"
        '
        'Label518
        '
        Me.Label518.AutoSize = True
        Me.Label518.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label518.Location = New System.Drawing.Point(51, 246)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(236, 19)
        Me.Label518.TabIndex = 23
        Me.Label518.Text = "5  ME1101 Engineering Graphics"
        '
        'Label519
        '
        Me.Label519.AutoSize = True
        Me.Label519.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label519.Location = New System.Drawing.Point(51, 193)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(251, 19)
        Me.Label519.TabIndex = 22
        Me.Label519.Text = "4  HS1103 Engineering Chemistry I"
        '
        'Label520
        '
        Me.Label520.AutoSize = True
        Me.Label520.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label520.Location = New System.Drawing.Point(51, 142)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(232, 19)
        Me.Label520.TabIndex = 21
        Me.Label520.Text = "3  HS1102 Engineering Physics I"
        '
        'Label521
        '
        Me.Label521.AutoSize = True
        Me.Label521.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label521.Location = New System.Drawing.Point(51, 93)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(185, 19)
        Me.Label521.TabIndex = 20
        Me.Label521.Text = "2  MA1101 Mathematics I"
        '
        'Label522
        '
        Me.Label522.AutoSize = True
        Me.Label522.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label522.Location = New System.Drawing.Point(51, 42)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(213, 19)
        Me.Label522.TabIndex = 19
        Me.Label522.Text = "1  HS1101 Technical English I"
        '
        'TabPage47
        '
        Me.TabPage47.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage47.Controls.Add(Me.GroupBox159)
        Me.TabPage47.Controls.Add(Me.Button141)
        Me.TabPage47.Controls.Add(Me.Button142)
        Me.TabPage47.Controls.Add(Me.Button143)
        Me.TabPage47.Controls.Add(Me.GroupBox160)
        Me.TabPage47.Controls.Add(Me.GroupBox161)
        Me.TabPage47.Location = New System.Drawing.Point(4, 22)
        Me.TabPage47.Name = "TabPage47"
        Me.TabPage47.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage47.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage47.TabIndex = 1
        Me.TabPage47.Text = "SEM-2"
        '
        'GroupBox159
        '
        Me.GroupBox159.Controls.Add(Me.TextBox91)
        Me.GroupBox159.Controls.Add(Me.TextBox92)
        Me.GroupBox159.Controls.Add(Me.Label151)
        Me.GroupBox159.Controls.Add(Me.Label152)
        Me.GroupBox159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox159.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox159.Name = "GroupBox159"
        Me.GroupBox159.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox159.TabIndex = 25
        Me.GroupBox159.TabStop = False
        Me.GroupBox159.Text = "Clock Board"
        '
        'TextBox91
        '
        Me.TextBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox91.Location = New System.Drawing.Point(75, 54)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(78, 22)
        Me.TextBox91.TabIndex = 3
        '
        'TextBox92
        '
        Me.TextBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox92.Location = New System.Drawing.Point(75, 21)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(78, 22)
        Me.TextBox92.TabIndex = 2
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(18, 54)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(39, 16)
        Me.Label151.TabIndex = 1
        Me.Label151.Text = "Date"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(17, 23)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(37, 16)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "Time"
        '
        'Button141
        '
        Me.Button141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button141.Location = New System.Drawing.Point(1127, 544)
        Me.Button141.Name = "Button141"
        Me.Button141.Size = New System.Drawing.Size(72, 26)
        Me.Button141.TabIndex = 23
        Me.Button141.Text = "EXIT"
        Me.Button141.UseVisualStyleBackColor = True
        '
        'Button142
        '
        Me.Button142.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button142.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button142.Location = New System.Drawing.Point(1091, 338)
        Me.Button142.Name = "Button142"
        Me.Button142.Size = New System.Drawing.Size(131, 39)
        Me.Button142.TabIndex = 22
        Me.Button142.Text = "REFRESH"
        Me.Button142.UseVisualStyleBackColor = True
        '
        'Button143
        '
        Me.Button143.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button143.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button143.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button143.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button143.Location = New System.Drawing.Point(1091, 257)
        Me.Button143.Name = "Button143"
        Me.Button143.Size = New System.Drawing.Size(131, 39)
        Me.Button143.TabIndex = 21
        Me.Button143.Text = "GPA"
        Me.Button143.UseVisualStyleBackColor = True
        '
        'GroupBox160
        '
        Me.GroupBox160.Controls.Add(Me.ComboBox415)
        Me.GroupBox160.Controls.Add(Me.Label525)
        Me.GroupBox160.Controls.Add(Me.ComboBox416)
        Me.GroupBox160.Controls.Add(Me.Label526)
        Me.GroupBox160.Controls.Add(Me.ComboBox417)
        Me.GroupBox160.Controls.Add(Me.Label527)
        Me.GroupBox160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox160.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox160.Name = "GroupBox160"
        Me.GroupBox160.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox160.TabIndex = 20
        Me.GroupBox160.TabStop = False
        Me.GroupBox160.Text = "PRACTICAL"
        '
        'ComboBox415
        '
        Me.ComboBox415.FormattingEnabled = True
        Me.ComboBox415.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox415.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox415.Name = "ComboBox415"
        Me.ComboBox415.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox415.TabIndex = 33
        '
        'Label525
        '
        Me.Label525.AutoSize = True
        Me.Label525.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label525.Location = New System.Drawing.Point(51, 148)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(286, 19)
        Me.Label525.TabIndex = 39
        Me.Label525.Text = "9  EE1154 Electrical Circuits Laboratory"
        '
        'ComboBox416
        '
        Me.ComboBox416.FormattingEnabled = True
        Me.ComboBox416.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox416.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox416.Name = "ComboBox416"
        Me.ComboBox416.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox416.TabIndex = 32
        '
        'Label526
        '
        Me.Label526.AutoSize = True
        Me.Label526.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.Black
        Me.Label526.Location = New System.Drawing.Point(51, 95)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(318, 19)
        Me.Label526.TabIndex = 38
        Me.Label526.Text = "8  HS1154 Physics & Chemistry Laboratory II*"
        '
        'ComboBox417
        '
        Me.ComboBox417.FormattingEnabled = True
        Me.ComboBox417.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox417.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox417.Name = "ComboBox417"
        Me.ComboBox417.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox417.TabIndex = 31
        '
        'Label527
        '
        Me.Label527.AutoSize = True
        Me.Label527.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label527.Location = New System.Drawing.Point(51, 42)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(315, 19)
        Me.Label527.TabIndex = 37
        Me.Label527.Text = "7  CS1151 Computer Practice Laboratory II*"
        '
        'GroupBox161
        '
        Me.GroupBox161.Controls.Add(Me.ComboBox418)
        Me.GroupBox161.Controls.Add(Me.ComboBox419)
        Me.GroupBox161.Controls.Add(Me.ComboBox420)
        Me.GroupBox161.Controls.Add(Me.ComboBox421)
        Me.GroupBox161.Controls.Add(Me.ComboBox422)
        Me.GroupBox161.Controls.Add(Me.ComboBox423)
        Me.GroupBox161.Controls.Add(Me.Label528)
        Me.GroupBox161.Controls.Add(Me.Label529)
        Me.GroupBox161.Controls.Add(Me.Label530)
        Me.GroupBox161.Controls.Add(Me.Label531)
        Me.GroupBox161.Controls.Add(Me.Label532)
        Me.GroupBox161.Controls.Add(Me.Label533)
        Me.GroupBox161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox161.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox161.Name = "GroupBox161"
        Me.GroupBox161.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox161.TabIndex = 19
        Me.GroupBox161.TabStop = False
        Me.GroupBox161.Text = "THEORY"
        '
        'ComboBox418
        '
        Me.ComboBox418.FormattingEnabled = True
        Me.ComboBox418.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox418.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox418.Name = "ComboBox418"
        Me.ComboBox418.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox418.TabIndex = 30
        '
        'ComboBox419
        '
        Me.ComboBox419.FormattingEnabled = True
        Me.ComboBox419.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox419.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox419.Name = "ComboBox419"
        Me.ComboBox419.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox419.TabIndex = 29
        '
        'ComboBox420
        '
        Me.ComboBox420.FormattingEnabled = True
        Me.ComboBox420.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox420.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox420.Name = "ComboBox420"
        Me.ComboBox420.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox420.TabIndex = 28
        '
        'ComboBox421
        '
        Me.ComboBox421.FormattingEnabled = True
        Me.ComboBox421.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox421.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox421.Name = "ComboBox421"
        Me.ComboBox421.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox421.TabIndex = 27
        '
        'ComboBox422
        '
        Me.ComboBox422.FormattingEnabled = True
        Me.ComboBox422.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox422.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox422.Name = "ComboBox422"
        Me.ComboBox422.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox422.TabIndex = 26
        '
        'ComboBox423
        '
        Me.ComboBox423.FormattingEnabled = True
        Me.ComboBox423.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox423.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox423.Name = "ComboBox423"
        Me.ComboBox423.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox423.TabIndex = 25
        '
        'Label528
        '
        Me.Label528.AutoSize = True
        Me.Label528.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label528.Location = New System.Drawing.Point(51, 298)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(318, 19)
        Me.Label528.TabIndex = 24
        Me.Label528.Text = "6  GE1151 Basic Civil & Mechanical Engineerin"
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.Location = New System.Drawing.Point(51, 246)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(183, 19)
        Me.Label529.TabIndex = 23
        Me.Label529.Text = "5  EE1151 Circuit Theory"
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.Location = New System.Drawing.Point(51, 193)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(263, 19)
        Me.Label530.TabIndex = 22
        Me.Label530.Text = "4  HS1153 Engineering Chemistry II*"
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.Location = New System.Drawing.Point(51, 142)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(244, 19)
        Me.Label531.TabIndex = 21
        Me.Label531.Text = "3  HS1152 Engineering Physics II*"
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.Location = New System.Drawing.Point(51, 93)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(197, 19)
        Me.Label532.TabIndex = 20
        Me.Label532.Text = "2  MA1151 Mathematics II*"
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.Location = New System.Drawing.Point(51, 42)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(225, 19)
        Me.Label533.TabIndex = 19
        Me.Label533.Text = "1  HS1151 Technical English II*"
        '
        'TabPage48
        '
        Me.TabPage48.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage48.Controls.Add(Me.GroupBox162)
        Me.TabPage48.Controls.Add(Me.Button144)
        Me.TabPage48.Controls.Add(Me.Button145)
        Me.TabPage48.Controls.Add(Me.Button146)
        Me.TabPage48.Controls.Add(Me.GroupBox163)
        Me.TabPage48.Controls.Add(Me.GroupBox164)
        Me.TabPage48.Location = New System.Drawing.Point(4, 22)
        Me.TabPage48.Name = "TabPage48"
        Me.TabPage48.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage48.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage48.TabIndex = 2
        Me.TabPage48.Text = "SEM-3"
        '
        'GroupBox162
        '
        Me.GroupBox162.BackColor = System.Drawing.Color.DodgerBlue
        Me.GroupBox162.Controls.Add(Me.TextBox93)
        Me.GroupBox162.Controls.Add(Me.TextBox94)
        Me.GroupBox162.Controls.Add(Me.Label154)
        Me.GroupBox162.Controls.Add(Me.Label155)
        Me.GroupBox162.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox162.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox162.Name = "GroupBox162"
        Me.GroupBox162.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox162.TabIndex = 25
        Me.GroupBox162.TabStop = False
        Me.GroupBox162.Text = "Clock Board"
        '
        'TextBox93
        '
        Me.TextBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox93.Location = New System.Drawing.Point(75, 54)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(78, 22)
        Me.TextBox93.TabIndex = 3
        '
        'TextBox94
        '
        Me.TextBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox94.Location = New System.Drawing.Point(75, 21)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(78, 22)
        Me.TextBox94.TabIndex = 2
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(18, 54)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(39, 16)
        Me.Label154.TabIndex = 1
        Me.Label154.Text = "Date"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(17, 23)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(37, 16)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "Time"
        '
        'Button144
        '
        Me.Button144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button144.Location = New System.Drawing.Point(1127, 544)
        Me.Button144.Name = "Button144"
        Me.Button144.Size = New System.Drawing.Size(72, 26)
        Me.Button144.TabIndex = 23
        Me.Button144.Text = "EXIT"
        Me.Button144.UseVisualStyleBackColor = True
        '
        'Button145
        '
        Me.Button145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button145.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button145.Location = New System.Drawing.Point(1091, 338)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(131, 39)
        Me.Button145.TabIndex = 22
        Me.Button145.Text = "REFRESH"
        Me.Button145.UseVisualStyleBackColor = True
        '
        'Button146
        '
        Me.Button146.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button146.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button146.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button146.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button146.Location = New System.Drawing.Point(1091, 257)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(131, 39)
        Me.Button146.TabIndex = 21
        Me.Button146.Text = "GPA"
        Me.Button146.UseVisualStyleBackColor = True
        '
        'GroupBox163
        '
        Me.GroupBox163.Controls.Add(Me.ComboBox424)
        Me.GroupBox163.Controls.Add(Me.Label536)
        Me.GroupBox163.Controls.Add(Me.ComboBox425)
        Me.GroupBox163.Controls.Add(Me.Label537)
        Me.GroupBox163.Controls.Add(Me.ComboBox426)
        Me.GroupBox163.Controls.Add(Me.Label538)
        Me.GroupBox163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox163.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox163.Name = "GroupBox163"
        Me.GroupBox163.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox163.TabIndex = 20
        Me.GroupBox163.TabStop = False
        Me.GroupBox163.Text = "PRACTICAL"
        '
        'ComboBox424
        '
        Me.ComboBox424.FormattingEnabled = True
        Me.ComboBox424.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox424.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox424.Name = "ComboBox424"
        Me.ComboBox424.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox424.TabIndex = 33
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.Location = New System.Drawing.Point(51, 148)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(411, 19)
        Me.Label536.TabIndex = 39
        Me.Label536.Text = "9  EI1203 Measurements and Instrumentation Laboratory"
        '
        'ComboBox425
        '
        Me.ComboBox425.FormattingEnabled = True
        Me.ComboBox425.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox425.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox425.Name = "ComboBox425"
        Me.ComboBox425.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox425.TabIndex = 32
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.ForeColor = System.Drawing.Color.Black
        Me.Label537.Location = New System.Drawing.Point(51, 95)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(274, 19)
        Me.Label537.TabIndex = 38
        Me.Label537.Text = "8  CS1203 Data Structures Laboratory"
        '
        'ComboBox426
        '
        Me.ComboBox426.FormattingEnabled = True
        Me.ComboBox426.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox426.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox426.Name = "ComboBox426"
        Me.ComboBox426.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox426.TabIndex = 31
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.Location = New System.Drawing.Point(51, 42)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(368, 19)
        Me.Label538.TabIndex = 37
        Me.Label538.Text = "7  EC1210 Electron Devices and Circuits Laboratory"
        '
        'GroupBox164
        '
        Me.GroupBox164.Controls.Add(Me.ComboBox427)
        Me.GroupBox164.Controls.Add(Me.ComboBox428)
        Me.GroupBox164.Controls.Add(Me.ComboBox429)
        Me.GroupBox164.Controls.Add(Me.ComboBox430)
        Me.GroupBox164.Controls.Add(Me.ComboBox431)
        Me.GroupBox164.Controls.Add(Me.ComboBox432)
        Me.GroupBox164.Controls.Add(Me.Label539)
        Me.GroupBox164.Controls.Add(Me.Label540)
        Me.GroupBox164.Controls.Add(Me.Label541)
        Me.GroupBox164.Controls.Add(Me.Label542)
        Me.GroupBox164.Controls.Add(Me.Label543)
        Me.GroupBox164.Controls.Add(Me.Label544)
        Me.GroupBox164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox164.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox164.Name = "GroupBox164"
        Me.GroupBox164.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox164.TabIndex = 19
        Me.GroupBox164.TabStop = False
        Me.GroupBox164.Text = "THEORY"
        '
        'ComboBox427
        '
        Me.ComboBox427.FormattingEnabled = True
        Me.ComboBox427.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox427.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox427.Name = "ComboBox427"
        Me.ComboBox427.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox427.TabIndex = 30
        '
        'ComboBox428
        '
        Me.ComboBox428.FormattingEnabled = True
        Me.ComboBox428.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox428.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox428.Name = "ComboBox428"
        Me.ComboBox428.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox428.TabIndex = 29
        '
        'ComboBox429
        '
        Me.ComboBox429.FormattingEnabled = True
        Me.ComboBox429.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox429.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox429.Name = "ComboBox429"
        Me.ComboBox429.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox429.TabIndex = 28
        '
        'ComboBox430
        '
        Me.ComboBox430.FormattingEnabled = True
        Me.ComboBox430.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox430.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox430.Name = "ComboBox430"
        Me.ComboBox430.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox430.TabIndex = 27
        '
        'ComboBox431
        '
        Me.ComboBox431.FormattingEnabled = True
        Me.ComboBox431.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox431.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox431.Name = "ComboBox431"
        Me.ComboBox431.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox431.TabIndex = 26
        '
        'ComboBox432
        '
        Me.ComboBox432.FormattingEnabled = True
        Me.ComboBox432.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox432.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox432.Name = "ComboBox432"
        Me.ComboBox432.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox432.TabIndex = 25
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.Location = New System.Drawing.Point(51, 298)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(191, 19)
        Me.Label539.TabIndex = 24
        Me.Label539.Text = "6  CS1201 Data Structures"
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.Location = New System.Drawing.Point(51, 246)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(285, 19)
        Me.Label540.TabIndex = 23
        Me.Label540.Text = "5  EC1209 Electron Devices and Circuits"
        '
        'Label541
        '
        Me.Label541.AutoSize = True
        Me.Label541.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label541.Location = New System.Drawing.Point(51, 193)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(359, 19)
        Me.Label541.TabIndex = 22
        Me.Label541.Text = "4  HS1201 Environmental Science and Engineering"
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.Location = New System.Drawing.Point(51, 142)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(249, 19)
        Me.Label542.TabIndex = 21
        Me.Label542.Text = "3  EE1201 Electromagnetic Theory"
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.Location = New System.Drawing.Point(51, 93)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(328, 19)
        Me.Label543.TabIndex = 20
        Me.Label543.Text = "2  EI1202 Measurements and Instrumentation"
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.Location = New System.Drawing.Point(51, 42)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(404, 19)
        Me.Label544.TabIndex = 19
        Me.Label544.Text = "1  MA1201 Transforms and Partial Differential Equations"
        '
        'TabPage49
        '
        Me.TabPage49.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage49.Controls.Add(Me.GroupBox165)
        Me.TabPage49.Controls.Add(Me.Button147)
        Me.TabPage49.Controls.Add(Me.Button148)
        Me.TabPage49.Controls.Add(Me.Button149)
        Me.TabPage49.Controls.Add(Me.GroupBox166)
        Me.TabPage49.Controls.Add(Me.GroupBox167)
        Me.TabPage49.Location = New System.Drawing.Point(4, 22)
        Me.TabPage49.Name = "TabPage49"
        Me.TabPage49.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage49.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage49.TabIndex = 3
        Me.TabPage49.Text = "SEM-4"
        '
        'GroupBox165
        '
        Me.GroupBox165.Controls.Add(Me.TextBox95)
        Me.GroupBox165.Controls.Add(Me.TextBox96)
        Me.GroupBox165.Controls.Add(Me.Label327)
        Me.GroupBox165.Controls.Add(Me.Label328)
        Me.GroupBox165.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox165.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox165.Name = "GroupBox165"
        Me.GroupBox165.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox165.TabIndex = 25
        Me.GroupBox165.TabStop = False
        Me.GroupBox165.Text = "Clock Board"
        '
        'TextBox95
        '
        Me.TextBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox95.Location = New System.Drawing.Point(75, 54)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(78, 22)
        Me.TextBox95.TabIndex = 3
        '
        'TextBox96
        '
        Me.TextBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox96.Location = New System.Drawing.Point(75, 21)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(78, 22)
        Me.TextBox96.TabIndex = 2
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.Location = New System.Drawing.Point(18, 54)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(39, 16)
        Me.Label327.TabIndex = 1
        Me.Label327.Text = "Date"
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.Location = New System.Drawing.Point(17, 23)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(37, 16)
        Me.Label328.TabIndex = 0
        Me.Label328.Text = "Time"
        '
        'Button147
        '
        Me.Button147.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button147.Location = New System.Drawing.Point(1127, 544)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(72, 26)
        Me.Button147.TabIndex = 23
        Me.Button147.Text = "EXIT"
        Me.Button147.UseVisualStyleBackColor = True
        '
        'Button148
        '
        Me.Button148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button148.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button148.Location = New System.Drawing.Point(1091, 338)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(131, 39)
        Me.Button148.TabIndex = 22
        Me.Button148.Text = "REFRESH"
        Me.Button148.UseVisualStyleBackColor = True
        '
        'Button149
        '
        Me.Button149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button149.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button149.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button149.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button149.Location = New System.Drawing.Point(1091, 257)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(131, 39)
        Me.Button149.TabIndex = 21
        Me.Button149.Text = "GPA"
        Me.Button149.UseVisualStyleBackColor = True
        '
        'GroupBox166
        '
        Me.GroupBox166.Controls.Add(Me.ComboBox433)
        Me.GroupBox166.Controls.Add(Me.Label547)
        Me.GroupBox166.Controls.Add(Me.ComboBox434)
        Me.GroupBox166.Controls.Add(Me.Label548)
        Me.GroupBox166.Controls.Add(Me.ComboBox435)
        Me.GroupBox166.Controls.Add(Me.Label549)
        Me.GroupBox166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox166.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox166.Name = "GroupBox166"
        Me.GroupBox166.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox166.TabIndex = 20
        Me.GroupBox166.TabStop = False
        Me.GroupBox166.Text = "PRACTICAL"
        '
        'ComboBox433
        '
        Me.ComboBox433.FormattingEnabled = True
        Me.ComboBox433.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox433.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox433.Name = "ComboBox433"
        Me.ComboBox433.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox433.TabIndex = 33
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.Location = New System.Drawing.Point(51, 148)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(308, 19)
        Me.Label547.TabIndex = 39
        Me.Label547.Text = "9  EE1255 Electrical Machines I Laboratory"
        '
        'ComboBox434
        '
        Me.ComboBox434.FormattingEnabled = True
        Me.ComboBox434.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox434.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox434.Name = "ComboBox434"
        Me.ComboBox434.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox434.TabIndex = 32
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.Black
        Me.Label548.Location = New System.Drawing.Point(51, 95)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(343, 19)
        Me.Label548.TabIndex = 38
        Me.Label548.Text = "8  EC1262 Linear and Digital Integrated Circuits "
        '
        'ComboBox435
        '
        Me.ComboBox435.FormattingEnabled = True
        Me.ComboBox435.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox435.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox435.Name = "ComboBox435"
        Me.ComboBox435.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox435.TabIndex = 31
        '
        'Label549
        '
        Me.Label549.AutoSize = True
        Me.Label549.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.Location = New System.Drawing.Point(51, 42)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(279, 19)
        Me.Label549.TabIndex = 37
        Me.Label549.Text = "7  EE1254 Control Systems Laboratory"
        '
        'GroupBox167
        '
        Me.GroupBox167.Controls.Add(Me.ComboBox436)
        Me.GroupBox167.Controls.Add(Me.ComboBox437)
        Me.GroupBox167.Controls.Add(Me.ComboBox438)
        Me.GroupBox167.Controls.Add(Me.ComboBox439)
        Me.GroupBox167.Controls.Add(Me.ComboBox440)
        Me.GroupBox167.Controls.Add(Me.ComboBox441)
        Me.GroupBox167.Controls.Add(Me.Label550)
        Me.GroupBox167.Controls.Add(Me.Label551)
        Me.GroupBox167.Controls.Add(Me.Label552)
        Me.GroupBox167.Controls.Add(Me.Label553)
        Me.GroupBox167.Controls.Add(Me.Label554)
        Me.GroupBox167.Controls.Add(Me.Label555)
        Me.GroupBox167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox167.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox167.Name = "GroupBox167"
        Me.GroupBox167.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox167.TabIndex = 19
        Me.GroupBox167.TabStop = False
        Me.GroupBox167.Text = "THEORY"
        '
        'ComboBox436
        '
        Me.ComboBox436.FormattingEnabled = True
        Me.ComboBox436.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox436.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox436.Name = "ComboBox436"
        Me.ComboBox436.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox436.TabIndex = 30
        '
        'ComboBox437
        '
        Me.ComboBox437.FormattingEnabled = True
        Me.ComboBox437.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox437.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox437.Name = "ComboBox437"
        Me.ComboBox437.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox437.TabIndex = 29
        '
        'ComboBox438
        '
        Me.ComboBox438.FormattingEnabled = True
        Me.ComboBox438.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox438.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox438.Name = "ComboBox438"
        Me.ComboBox438.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox438.TabIndex = 28
        '
        'ComboBox439
        '
        Me.ComboBox439.FormattingEnabled = True
        Me.ComboBox439.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox439.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox439.Name = "ComboBox439"
        Me.ComboBox439.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox439.TabIndex = 27
        '
        'ComboBox440
        '
        Me.ComboBox440.FormattingEnabled = True
        Me.ComboBox440.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
    End Sub

End Class
