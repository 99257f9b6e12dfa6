Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.ComboBox466.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox466.TabIndex = 27
        '
        'ComboBox467
        '
        Me.ComboBox467.FormattingEnabled = True
        Me.ComboBox467.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox467.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox467.Name = "ComboBox467"
        Me.ComboBox467.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox467.TabIndex = 26
        '
        'ComboBox468
        '
        Me.ComboBox468.FormattingEnabled = True
        Me.ComboBox468.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox468.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox468.Name = "ComboBox468"
        Me.ComboBox468.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox468.TabIndex = 25
        '
        'Label583
        '
        Me.Label583.AutoSize = True
        Me.Label583.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label583.Location = New System.Drawing.Point(51, 298)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(26, 19)
        Me.Label583.TabIndex = 24
        Me.Label583.Text = "6  "
        '
        'Label584
        '
        Me.Label584.AutoSize = True
        Me.Label584.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label584.Location = New System.Drawing.Point(51, 246)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(26, 19)
        Me.Label584.TabIndex = 23
        Me.Label584.Text = "5  "
        '
        'Label585
        '
        Me.Label585.AutoSize = True
        Me.Label585.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.Location = New System.Drawing.Point(51, 193)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(233, 19)
        Me.Label585.TabIndex = 22
        Me.Label585.Text = "4  MG1402 Operations Research"
        '
        'Label586
        '
        Me.Label586.AutoSize = True
        Me.Label586.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label586.Location = New System.Drawing.Point(51, 142)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(205, 19)
        Me.Label586.TabIndex = 21
        Me.Label586.Text = "3  EE1403 Solid State Drives"
        '
        'Label587
        '
        Me.Label587.AutoSize = True
        Me.Label587.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label587.Location = New System.Drawing.Point(51, 93)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(368, 19)
        Me.Label587.TabIndex = 20
        Me.Label587.Text = "2  EE1402 Power System Protection and Switchgear"
        '
        'Label588
        '
        Me.Label588.AutoSize = True
        Me.Label588.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label588.Location = New System.Drawing.Point(51, 42)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(341, 19)
        Me.Label588.TabIndex = 19
        Me.Label588.Text = "1  EE1401 Power System Operation and Control"
        '
        'TabPage53
        '
        Me.TabPage53.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage53.Controls.Add(Me.GroupBox177)
        Me.TabPage53.Controls.Add(Me.Button159)
        Me.TabPage53.Controls.Add(Me.Button160)
        Me.TabPage53.Controls.Add(Me.Button161)
        Me.TabPage53.Controls.Add(Me.GroupBox178)
        Me.TabPage53.Controls.Add(Me.GroupBox179)
        Me.TabPage53.Location = New System.Drawing.Point(4, 22)
        Me.TabPage53.Name = "TabPage53"
        Me.TabPage53.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage53.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage53.TabIndex = 7
        Me.TabPage53.Text = "SEM-8"
        '
        'GroupBox177
        '
        Me.GroupBox177.Controls.Add(Me.TextBox103)
        Me.GroupBox177.Controls.Add(Me.TextBox104)
        Me.GroupBox177.Controls.Add(Me.Label523)
        Me.GroupBox177.Controls.Add(Me.Label524)
        Me.GroupBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox177.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox177.Name = "GroupBox177"
        Me.GroupBox177.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox177.TabIndex = 25
        Me.GroupBox177.TabStop = False
        Me.GroupBox177.Text = "Clock Board"
        '
        'TextBox103
        '
        Me.TextBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox103.Location = New System.Drawing.Point(75, 54)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(78, 22)
        Me.TextBox103.TabIndex = 3
        '
        'TextBox104
        '
        Me.TextBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox104.Location = New System.Drawing.Point(75, 21)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(78, 22)
        Me.TextBox104.TabIndex = 2
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.Location = New System.Drawing.Point(18, 54)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(39, 16)
        Me.Label523.TabIndex = 1
        Me.Label523.Text = "Date"
        '
        'Label524
        '
        Me.Label524.AutoSize = True
        Me.Label524.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label524.Location = New System.Drawing.Point(17, 23)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(37, 16)
        Me.Label524.TabIndex = 0
        Me.Label524.Text = "Time"
        '
        'Button159
        '
        Me.Button159.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button159.Location = New System.Drawing.Point(1127, 544)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(72, 26)
        Me.Button159.TabIndex = 23
        Me.Button159.Text = "EXIT"
        Me.Button159.UseVisualStyleBackColor = True
        '
        'Button160
        '
        Me.Button160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button160.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button160.Location = New System.Drawing.Point(1091, 338)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(131, 39)
        Me.Button160.TabIndex = 22
        Me.Button160.Text = "REFRESH"
        Me.Button160.UseVisualStyleBackColor = True
        '
        'Button161
        '
        Me.Button161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button161.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button161.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button161.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button161.Location = New System.Drawing.Point(1091, 257)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(131, 39)
        Me.Button161.TabIndex = 21
        Me.Button161.Text = "GPA"
        Me.Button161.UseVisualStyleBackColor = True
        '
        'GroupBox178
        '
        Me.GroupBox178.Controls.Add(Me.ComboBox471)
        Me.GroupBox178.Controls.Add(Me.Label593)
        Me.GroupBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox178.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox178.Name = "GroupBox178"
        Me.GroupBox178.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox178.TabIndex = 20
        Me.GroupBox178.TabStop = False
        Me.GroupBox178.Text = "PRACTICAL"
        '
        'ComboBox471
        '
        Me.ComboBox471.FormattingEnabled = True
        Me.ComboBox471.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox471.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox471.Name = "ComboBox471"
        Me.ComboBox471.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox471.TabIndex = 31
        '
        'Label593
        '
        Me.Label593.AutoSize = True
        Me.Label593.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label593.Location = New System.Drawing.Point(51, 42)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(133, 19)
        Me.Label593.TabIndex = 37
        Me.Label593.Text = "5  EE1455 Project"
        '
        'GroupBox179
        '
        Me.GroupBox179.Controls.Add(Me.ComboBox470)
        Me.GroupBox179.Controls.Add(Me.ComboBox472)
        Me.GroupBox179.Controls.Add(Me.ComboBox474)
        Me.GroupBox179.Controls.Add(Me.ComboBox475)
        Me.GroupBox179.Controls.Add(Me.ComboBox476)
        Me.GroupBox179.Controls.Add(Me.ComboBox477)
        Me.GroupBox179.Controls.Add(Me.Label596)
        Me.GroupBox179.Controls.Add(Me.Label597)
        Me.GroupBox179.Controls.Add(Me.Label598)
        Me.GroupBox179.Controls.Add(Me.Label599)
        Me.GroupBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox179.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox179.Name = "GroupBox179"
        Me.GroupBox179.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox179.TabIndex = 19
        Me.GroupBox179.TabStop = False
        Me.GroupBox179.Text = "THEORY"
        '
        'ComboBox470
        '
        Me.ComboBox470.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox470.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox470.FormattingEnabled = True
        Me.ComboBox470.Items.AddRange(New Object() {"EE1005 Power Quality", "EI1002 Process Control", "IC1401 Virtual Instrumentation", "CS1452 Neural Network and Fuzzy Logic Control", "EE1006 Electric Safety and Quality"})
        Me.ComboBox470.Location = New System.Drawing.Point(76, 190)
        Me.ComboBox470.Name = "ComboBox470"
        Me.ComboBox470.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox470.TabIndex = 36
        '
        'ComboBox472
        '
        Me.ComboBox472.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox472.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox472.FormattingEnabled = True
        Me.ComboBox472.Items.AddRange(New Object() {"CS1031 Operating Systems", "EE1004 Power System Transients", "CS1032 Internetworking Technology", "EC1021 Mobile Communication", "CS1033 Data Communication and Networks"})
        Me.ComboBox472.Location = New System.Drawing.Point(74, 137)
        Me.ComboBox472.Name = "ComboBox472"
        Me.ComboBox472.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox472.TabIndex = 35
        '
        'ComboBox474
        '
        Me.ComboBox474.FormattingEnabled = True
        Me.ComboBox474.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox474.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox474.Name = "ComboBox474"
        Me.ComboBox474.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox474.TabIndex = 28
        '
        'ComboBox475
        '
        Me.ComboBox475.FormattingEnabled = True
        Me.ComboBox475.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox475.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox475.Name = "ComboBox475"
        Me.ComboBox475.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox475.TabIndex = 27
        '
        'ComboBox476
        '
        Me.ComboBox476.FormattingEnabled = True
        Me.ComboBox476.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox476.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox476.Name = "ComboBox476"
        Me.ComboBox476.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox476.TabIndex = 26
        '
        'ComboBox477
        '
        Me.ComboBox477.FormattingEnabled = True
        Me.ComboBox477.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox477.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox477.Name = "ComboBox477"
        Me.ComboBox477.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox477.TabIndex = 25
        '
        'Label596
        '
        Me.Label596.AutoSize = True
        Me.Label596.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label596.Location = New System.Drawing.Point(51, 193)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(26, 19)
        Me.Label596.TabIndex = 22
        Me.Label596.Text = "4  "
        '
        'Label597
        '
        Me.Label597.AutoSize = True
        Me.Label597.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label597.Location = New System.Drawing.Point(51, 142)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(26, 19)
        Me.Label597.TabIndex = 21
        Me.Label597.Text = "3  "
        '
        'Label598
        '
        Me.Label598.AutoSize = True
        Me.Label598.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label598.Location = New System.Drawing.Point(51, 93)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(471, 19)
        Me.Label598.TabIndex = 20
        Me.Label598.Text = "2  EE1452 Electric Energy Generation, Conservation and Utilization"
        '
        'Label599
        '
        Me.Label599.AutoSize = True
        Me.Label599.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.Location = New System.Drawing.Point(51, 42)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(272, 19)
        Me.Label599.TabIndex = 19
        Me.Label599.Text = "1  EE1451 Renewable Energy Sources"
        '
        'TabPage54
        '
        Me.TabPage54.Controls.Add(Me.TabControl7)
        Me.TabPage54.Location = New System.Drawing.Point(4, 22)
        Me.TabPage54.Name = "TabPage54"
        Me.TabPage54.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage54.Size = New System.Drawing.Size(1347, 749)
        Me.TabPage54.TabIndex = 4
        Me.TabPage54.Text = "MECH"
        Me.TabPage54.ToolTipText = "Computer Science & Engineering"
        Me.TabPage54.UseVisualStyleBackColor = True
        '
        'TabControl7
        '
        Me.TabControl7.Controls.Add(Me.TabPage55)
        Me.TabControl7.Controls.Add(Me.TabPage56)
        Me.TabControl7.Controls.Add(Me.TabPage57)
        Me.TabControl7.Controls.Add(Me.TabPage58)
        Me.TabControl7.Controls.Add(Me.TabPage59)
        Me.TabControl7.Controls.Add(Me.TabPage60)
        Me.TabControl7.Controls.Add(Me.TabPage61)
        Me.TabControl7.Controls.Add(Me.TabPage62)
        Me.TabControl7.Location = New System.Drawing.Point(0, 4)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(1352, 669)
        Me.TabControl7.TabIndex = 0
        '
        'TabPage55
        '
        Me.TabPage55.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage55.Controls.Add(Me.GroupBox181)
        Me.TabPage55.Controls.Add(Me.Button81)
        Me.TabPage55.Controls.Add(Me.Button162)
        Me.TabPage55.Controls.Add(Me.Button163)
        Me.TabPage55.Controls.Add(Me.GroupBox182)
        Me.TabPage55.Controls.Add(Me.GroupBox183)
        Me.TabPage55.Location = New System.Drawing.Point(4, 22)
        Me.TabPage55.Name = "TabPage55"
        Me.TabPage55.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage55.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage55.TabIndex = 0
        Me.TabPage55.Text = "SEM-1"
        '
        'GroupBox181
        '
        Me.GroupBox181.Controls.Add(Me.TextBox107)
        Me.GroupBox181.Controls.Add(Me.TextBox108)
        Me.GroupBox181.Controls.Add(Me.Label545)
        Me.GroupBox181.Controls.Add(Me.Label546)
        Me.GroupBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox181.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox181.Name = "GroupBox181"
        Me.GroupBox181.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox181.TabIndex = 25
        Me.GroupBox181.TabStop = False
        Me.GroupBox181.Text = "Clock Board"
        '
        'TextBox107
        '
        Me.TextBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox107.Location = New System.Drawing.Point(75, 54)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(78, 22)
        Me.TextBox107.TabIndex = 3
        '
        'TextBox108
        '
        Me.TextBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox108.Location = New System.Drawing.Point(75, 21)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(78, 22)
        Me.TextBox108.TabIndex = 2
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.Location = New System.Drawing.Point(18, 54)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(39, 16)
        Me.Label545.TabIndex = 1
        Me.Label545.Text = "Date"
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.Location = New System.Drawing.Point(17, 23)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(37, 16)
        Me.Label546.TabIndex = 0
        Me.Label546.Text = "Time"
        '
        'Button81
        '
        Me.Button81.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button81.Location = New System.Drawing.Point(1127, 544)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(72, 26)
        Me.Button81.TabIndex = 23
        Me.Button81.Text = "EXIT"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button162
        '
        Me.Button162.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button162.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button162.Location = New System.Drawing.Point(1091, 338)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(131, 39)
        Me.Button162.TabIndex = 22
        Me.Button162.Text = "REFRESH"
        Me.Button162.UseVisualStyleBackColor = True
        '
        'Button163
        '
        Me.Button163.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button163.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button163.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button163.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button163.Location = New System.Drawing.Point(1091, 257)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(131, 39)
        Me.Button163.TabIndex = 21
        Me.Button163.Text = "GPA"
        Me.Button163.UseVisualStyleBackColor = True
        '
        'GroupBox182
        '
        Me.GroupBox182.Controls.Add(Me.ComboBox478)
        Me.GroupBox182.Controls.Add(Me.Label556)
        Me.GroupBox182.Controls.Add(Me.ComboBox479)
        Me.GroupBox182.Controls.Add(Me.Label557)
        Me.GroupBox182.Controls.Add(Me.ComboBox480)
        Me.GroupBox182.Controls.Add(Me.Label567)
        Me.GroupBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox182.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox182.Name = "GroupBox182"
        Me.GroupBox182.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox182.TabIndex = 20
        Me.GroupBox182.TabStop = False
        Me.GroupBox182.Text = "PRACTICAL"
        '
        'ComboBox478
        '
        Me.ComboBox478.Enabled = False
        Me.ComboBox478.FormattingEnabled = True
        Me.ComboBox478.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox478.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox478.Name = "ComboBox478"
        Me.ComboBox478.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox478.TabIndex = 33
        '
        'Label556
        '
        Me.Label556.AutoSize = True
        Me.Label556.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.Location = New System.Drawing.Point(51, 148)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(343, 19)
        Me.Label556.TabIndex = 39
        Me.Label556.Text = "9  HS1104 Physics and Chemistry Laboratory I *"
        '
        'ComboBox479
        '
        Me.ComboBox479.FormattingEnabled = True
        Me.ComboBox479.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox479.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox479.Name = "ComboBox479"
        Me.ComboBox479.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox479.TabIndex = 32
        '
        'Label557
        '
        Me.Label557.AutoSize = True
        Me.Label557.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.Black
        Me.Label557.Location = New System.Drawing.Point(51, 95)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(317, 19)
        Me.Label557.TabIndex = 38
        Me.Label557.Text = "8  GE1101 Engineering Practices Laboratory"
        '
        'ComboBox480
        '
        Me.ComboBox480.FormattingEnabled = True
        Me.ComboBox480.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox480.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox480.Name = "ComboBox480"
        Me.ComboBox480.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox480.TabIndex = 31
        '
        'Label567
        '
        Me.Label567.AutoSize = True
        Me.Label567.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label567.Location = New System.Drawing.Point(51, 42)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(303, 19)
        Me.Label567.TabIndex = 37
        Me.Label567.Text = "7  CS1102 Computer Practice Laboratory I"
        '
        'GroupBox183
        '
        Me.GroupBox183.Controls.Add(Me.ComboBox481)
        Me.GroupBox183.Controls.Add(Me.ComboBox482)
        Me.GroupBox183.Controls.Add(Me.ComboBox483)
        Me.GroupBox183.Controls.Add(Me.ComboBox484)
        Me.GroupBox183.Controls.Add(Me.ComboBox485)
        Me.GroupBox183.Controls.Add(Me.ComboBox486)
        Me.GroupBox183.Controls.Add(Me.Label568)
        Me.GroupBox183.Controls.Add(Me.Label578)
        Me.GroupBox183.Controls.Add(Me.Label579)
        Me.GroupBox183.Controls.Add(Me.Label580)
        Me.GroupBox183.Controls.Add(Me.Label589)
        Me.GroupBox183.Controls.Add(Me.Label590)
        Me.GroupBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox183.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox183.Name = "GroupBox183"
        Me.GroupBox183.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox183.TabIndex = 19
        Me.GroupBox183.TabStop = False
        Me.GroupBox183.Text = "THEORY"
        '
        'ComboBox481
        '
        Me.ComboBox481.FormattingEnabled = True
        Me.ComboBox481.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox481.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox481.Name = "ComboBox481"
        Me.ComboBox481.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox481.TabIndex = 30
        '
        'ComboBox482
        '
        Me.ComboBox482.FormattingEnabled = True
        Me.ComboBox482.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox482.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox482.Name = "ComboBox482"
        Me.ComboBox482.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox482.TabIndex = 29
        '
        'ComboBox483
        '
        Me.ComboBox483.FormattingEnabled = True
        Me.ComboBox483.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox483.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox483.Name = "ComboBox483"
        Me.ComboBox483.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox483.TabIndex = 28
        '
        'ComboBox484
        '
        Me.ComboBox484.FormattingEnabled = True
        Me.ComboBox484.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox484.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox484.Name = "ComboBox484"
        Me.ComboBox484.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox484.TabIndex = 27
        '
        'ComboBox485
        '
        Me.ComboBox485.FormattingEnabled = True
        Me.ComboBox485.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox485.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox485.Name = "ComboBox485"
        Me.ComboBox485.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox485.TabIndex = 26
        '
        'ComboBox486
        '
        Me.ComboBox486.FormattingEnabled = True
        Me.ComboBox486.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox486.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox486.Name = "ComboBox486"
        Me.ComboBox486.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox486.TabIndex = 25
        '
        'Label568
        '
        Me.Label568.AutoSize = True
        Me.Label568.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label568.Location = New System.Drawing.Point(51, 298)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(407, 19)
        Me.Label568.TabIndex = 24
        Me.Label568.Text = "6  CS1101 Fundamentals of Computing and Programming"
        '
        'Label578
        '
        Me.Label578.AutoSize = True
        Me.Label578.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label578.Location = New System.Drawing.Point(51, 246)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(236, 19)
        Me.Label578.TabIndex = 23
        Me.Label578.Text = "5  ME1101 Engineering Graphics"
        '
        'Label579
        '
        Me.Label579.AutoSize = True
        Me.Label579.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label579.Location = New System.Drawing.Point(51, 193)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(251, 19)
        Me.Label579.TabIndex = 22
        Me.Label579.Text = "4  HS1103 Engineering Chemistry I"
        '
        'Label580
        '
        Me.Label580.AutoSize = True
        Me.Label580.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label580.Location = New System.Drawing.Point(51, 142)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(232, 19)
        Me.Label580.TabIndex = 21
        Me.Label580.Text = "3  HS1102 Engineering Physics I"
        '
        'Label589
        '
        Me.Label589.AutoSize = True
        Me.Label589.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label589.Location = New System.Drawing.Point(51, 93)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(185, 19)
        Me.Label589.TabIndex = 20
        Me.Label589.Text = "2  MA1101 Mathematics I"
        '
        'Label590
        '
        Me.Label590.AutoSize = True
        Me.Label590.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label590.Location = New System.Drawing.Point(51, 42)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(213, 19)
        Me.Label590.TabIndex = 19
        Me.Label590.Text = "1  HS1101 Technical English I"
        '
        'TabPage56
        '
        Me.TabPage56.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage56.Controls.Add(Me.GroupBox184)
        Me.TabPage56.Controls.Add(Me.Button164)
        Me.TabPage56.Controls.Add(Me.Button165)
        Me.TabPage56.Controls.Add(Me.Button166)
        Me.TabPage56.Controls.Add(Me.GroupBox185)
        Me.TabPage56.Controls.Add(Me.GroupBox186)
        Me.TabPage56.Location = New System.Drawing.Point(4, 22)
        Me.TabPage56.Name = "TabPage56"
        Me.TabPage56.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage56.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage56.TabIndex = 1
        Me.TabPage56.Text = "SEM-2"
        '
        'GroupBox184
        '
        Me.GroupBox184.Controls.Add(Me.TextBox109)
        Me.GroupBox184.Controls.Add(Me.TextBox110)
        Me.GroupBox184.Controls.Add(Me.Label591)
        Me.GroupBox184.Controls.Add(Me.Label592)
        Me.GroupBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox184.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox184.Name = "GroupBox184"
        Me.GroupBox184.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox184.TabIndex = 25
        Me.GroupBox184.TabStop = False
        Me.GroupBox184.Text = "Clock Board"
        '
        'TextBox109
        '
        Me.TextBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox109.Location = New System.Drawing.Point(75, 54)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(78, 22)
        Me.TextBox109.TabIndex = 3
        '
        'TextBox110
        '
        Me.TextBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox110.Location = New System.Drawing.Point(75, 21)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New System.Drawing.Size(78, 22)
        Me.TextBox110.TabIndex = 2
        '
        'Label591
        '
        Me.Label591.AutoSize = True
        Me.Label591.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label591.Location = New System.Drawing.Point(18, 54)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(39, 16)
        Me.Label591.TabIndex = 1
        Me.Label591.Text = "Date"
        '
        'Label592
        '
        Me.Label592.AutoSize = True
        Me.Label592.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label592.Location = New System.Drawing.Point(17, 23)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(37, 16)
        Me.Label592.TabIndex = 0
        Me.Label592.Text = "Time"
        '
        'Button164
        '
        Me.Button164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button164.Location = New System.Drawing.Point(1127, 544)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(72, 26)
        Me.Button164.TabIndex = 23
        Me.Button164.Text = "EXIT"
        Me.Button164.UseVisualStyleBackColor = True
        '
        'Button165
        '
        Me.Button165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button165.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button165.Location = New System.Drawing.Point(1091, 338)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(131, 39)
        Me.Button165.TabIndex = 22
        Me.Button165.Text = "REFRESH"
        Me.Button165.UseVisualStyleBackColor = True
        '
        'Button166
        '
        Me.Button166.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button166.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button166.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button166.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button166.Location = New System.Drawing.Point(1091, 257)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(131, 39)
        Me.Button166.TabIndex = 21
        Me.Button166.Text = "GPA"
        Me.Button166.UseVisualStyleBackColor = True
        '
        'GroupBox185
        '
        Me.GroupBox185.Controls.Add(Me.ComboBox487)
        Me.GroupBox185.Controls.Add(Me.Label594)
        Me.GroupBox185.Controls.Add(Me.ComboBox488)
        Me.GroupBox185.Controls.Add(Me.Label595)
        Me.GroupBox185.Controls.Add(Me.ComboBox489)
        Me.GroupBox185.Controls.Add(Me.Label600)
        Me.GroupBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox185.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox185.Name = "GroupBox185"
        Me.GroupBox185.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox185.TabIndex = 20
        Me.GroupBox185.TabStop = False
        Me.GroupBox185.Text = "PRACTICAL"
        '
        'ComboBox487
        '
        Me.ComboBox487.FormattingEnabled = True
        Me.ComboBox487.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox487.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox487.Name = "ComboBox487"
        Me.ComboBox487.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox487.TabIndex = 33
        '
        'Label594
        '
        Me.Label594.AutoSize = True
        Me.Label594.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label594.Location = New System.Drawing.Point(51, 148)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(360, 19)
        Me.Label594.TabIndex = 39
        Me.Label594.Text = "9  ME1151 Computer Aided Drafting and Modeling"
        '
        'ComboBox488
        '
        Me.ComboBox488.FormattingEnabled = True
        Me.ComboBox488.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox488.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox488.Name = "ComboBox488"
        Me.ComboBox488.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox488.TabIndex = 32
        '
        'Label595
        '
        Me.Label595.AutoSize = True
        Me.Label595.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label595.ForeColor = System.Drawing.Color.Black
        Me.Label595.Location = New System.Drawing.Point(51, 95)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(344, 19)
        Me.Label595.TabIndex = 38
        Me.Label595.Text = "8  HS1154 Physics and Chemistry Laboratory II*"
        '
        'ComboBox489
        '
        Me.ComboBox489.FormattingEnabled = True
        Me.ComboBox489.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox489.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox489.Name = "ComboBox489"
        Me.ComboBox489.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox489.TabIndex = 31
        '
        'Label600
        '
        Me.Label600.AutoSize = True
        Me.Label600.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label600.Location = New System.Drawing.Point(51, 42)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(315, 19)
        Me.Label600.TabIndex = 37
        Me.Label600.Text = "7  CS1151 Computer Practice Laboratory II*"
        '
        'GroupBox186
        '
        Me.GroupBox186.Controls.Add(Me.ComboBox490)
        Me.GroupBox186.Controls.Add(Me.ComboBox491)
        Me.GroupBox186.Controls.Add(Me.ComboBox492)
        Me.GroupBox186.Controls.Add(Me.ComboBox493)
        Me.GroupBox186.Controls.Add(Me.ComboBox494)
        Me.GroupBox186.Controls.Add(Me.ComboBox495)
        Me.GroupBox186.Controls.Add(Me.Label601)
        Me.GroupBox186.Controls.Add(Me.Label602)
        Me.GroupBox186.Controls.Add(Me.Label603)
        Me.GroupBox186.Controls.Add(Me.Label604)
        Me.GroupBox186.Controls.Add(Me.Label605)
        Me.GroupBox186.Controls.Add(Me.Label606)
        Me.GroupBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox186.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox186.Name = "GroupBox186"
        Me.GroupBox186.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox186.TabIndex = 19
        Me.GroupBox186.TabStop = False
        Me.GroupBox186.Text = "THEORY"
        '
        'ComboBox490
        '
        Me.ComboBox490.FormattingEnabled = True
        Me.ComboBox490.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox490.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox490.Name = "ComboBox490"
        Me.ComboBox490.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox490.TabIndex = 30
        '
        'ComboBox491
        '
        Me.ComboBox491.FormattingEnabled = True
        Me.ComboBox491.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox491.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox491.Name = "ComboBox491"
        Me.ComboBox491.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox491.TabIndex = 29
        '
        'ComboBox492
        '
        Me.ComboBox492.FormattingEnabled = True
        Me.ComboBox492.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox492.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox492.Name = "ComboBox492"
        Me.ComboBox492.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox492.TabIndex = 28
        '
        'ComboBox493
        '
        Me.ComboBox493.FormattingEnabled = True
        Me.ComboBox493.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox493.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox493.Name = "ComboBox493"
        Me.ComboBox493.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox493.TabIndex = 27
        '
        'ComboBox494
        '
        Me.ComboBox494.FormattingEnabled = True
        Me.ComboBox494.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox494.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox494.Name = "ComboBox494"
        Me.ComboBox494.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox494.TabIndex = 26
        '
        'ComboBox495
        '
        Me.ComboBox495.FormattingEnabled = True
        Me.ComboBox495.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox495.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox495.Name = "ComboBox495"
        Me.ComboBox495.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox495.TabIndex = 25
        '
        'Label601
        '
        Me.Label601.AutoSize = True
        Me.Label601.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label601.Location = New System.Drawing.Point(51, 298)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(384, 19)
        Me.Label601.TabIndex = 24
        Me.Label601.Text = "6  EE1153 Basic Electrical and Electronics Engineering"
        '
        'Label602
        '
        Me.Label602.AutoSize = True
        Me.Label602.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label602.Location = New System.Drawing.Point(51, 246)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(243, 19)
        Me.Label602.TabIndex = 23
        Me.Label602.Text = "5  CE1151 Engineering Mechanics"
        '
        'Label603
        '
        Me.Label603.AutoSize = True
        Me.Label603.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label603.Location = New System.Drawing.Point(51, 193)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(263, 19)
        Me.Label603.TabIndex = 22
        Me.Label603.Text = "4  HS1153 Engineering Chemistry II*"
        '
        'Label604
        '
        Me.Label604.AutoSize = True
        Me.Label604.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label604.Location = New System.Drawing.Point(51, 142)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(244, 19)
        Me.Label604.TabIndex = 21
        Me.Label604.Text = "3  HS1152 Engineering Physics II*"
        '
        'Label605
        '
        Me.Label605.AutoSize = True
        Me.Label605.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label605.Location = New System.Drawing.Point(51, 93)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(197, 19)
        Me.Label605.TabIndex = 20
        Me.Label605.Text = "2  MA1151 Mathematics II*"
        '
        'Label606
        '
        Me.Label606.AutoSize = True
        Me.Label606.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label606.Location = New System.Drawing.Point(51, 42)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(225, 19)
        Me.Label606.TabIndex = 19
        Me.Label606.Text = "1  HS1151 Technical English II*"
        '
        'TabPage57
        '
        Me.TabPage57.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage57.Controls.Add(Me.GroupBox187)
        Me.TabPage57.Controls.Add(Me.Button167)
        Me.TabPage57.Controls.Add(Me.Button168)
        Me.TabPage57.Controls.Add(Me.Button169)
    End Sub

End Class
