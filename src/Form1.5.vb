Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'GroupBox149
        '
        Me.GroupBox149.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox149.TabIndex = 19
        Me.GroupBox149.TabStop = False
        Me.GroupBox149.Text = "THEORY"
        '
        'ComboBox473
        '
        Me.ComboBox473.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox473.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox473.FormattingEnabled = True
        Me.ComboBox473.Items.AddRange(New Object() {"EC1010 Advanced Electronic System Design", "EC1011 Optoelectronic Devices", "EC1012 Telecommunication System Modeling and Simulation", "EC1013 Radar and Navigational Aids", "EC1014 Engineering Acoustics", "EC1015 Robotics", "CS1002 Digital Image Processing", "EC1016 Wireless Networks", "CS1028 Network Security", "CS1020 Soft Computing", "GE1001 Intellectual Property Rights", "GE1002 Indian Constitution and Society"})
        Me.ComboBox473.Location = New System.Drawing.Point(75, 293)
        Me.ComboBox473.Name = "ComboBox473"
        Me.ComboBox473.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox473.TabIndex = 37
        '
        'ComboBox382
        '
        Me.ComboBox382.FormattingEnabled = True
        Me.ComboBox382.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox382.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox382.Name = "ComboBox382"
        Me.ComboBox382.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox382.TabIndex = 30
        '
        'ComboBox383
        '
        Me.ComboBox383.FormattingEnabled = True
        Me.ComboBox383.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox383.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox383.Name = "ComboBox383"
        Me.ComboBox383.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox383.TabIndex = 29
        '
        'ComboBox384
        '
        Me.ComboBox384.FormattingEnabled = True
        Me.ComboBox384.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox384.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox384.Name = "ComboBox384"
        Me.ComboBox384.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox384.TabIndex = 28
        '
        'ComboBox385
        '
        Me.ComboBox385.FormattingEnabled = True
        Me.ComboBox385.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox385.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox385.Name = "ComboBox385"
        Me.ComboBox385.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox385.TabIndex = 27
        '
        'ComboBox386
        '
        Me.ComboBox386.FormattingEnabled = True
        Me.ComboBox386.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox386.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox386.Name = "ComboBox386"
        Me.ComboBox386.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox386.TabIndex = 26
        '
        'ComboBox387
        '
        Me.ComboBox387.FormattingEnabled = True
        Me.ComboBox387.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox387.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox387.Name = "ComboBox387"
        Me.ComboBox387.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox387.TabIndex = 25
        '
        'Label484
        '
        Me.Label484.AutoSize = True
        Me.Label484.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label484.Location = New System.Drawing.Point(51, 298)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(26, 19)
        Me.Label484.TabIndex = 24
        Me.Label484.Text = "6  "
        '
        'Label485
        '
        Me.Label485.AutoSize = True
        Me.Label485.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label485.Location = New System.Drawing.Point(51, 246)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(167, 19)
        Me.Label485.TabIndex = 23
        Me.Label485.Text = "5  EC1354 VLSI Design"
        '
        'Label486
        '
        Me.Label486.AutoSize = True
        Me.Label486.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label486.Location = New System.Drawing.Point(51, 193)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(242, 19)
        Me.Label486.TabIndex = 22
        Me.Label486.Text = "4  CS1358 Computer Architecture"
        '
        'Label487
        '
        Me.Label487.AutoSize = True
        Me.Label487.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.Location = New System.Drawing.Point(51, 142)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(311, 19)
        Me.Label487.TabIndex = 21
        Me.Label487.Text = "3  EC1352 Antennas and Wave Propagation"
        '
        'Label488
        '
        Me.Label488.AutoSize = True
        Me.Label488.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label488.Location = New System.Drawing.Point(51, 93)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(223, 19)
        Me.Label488.TabIndex = 20
        Me.Label488.Text = "2  CS1302 Computer Networks"
        '
        'Label489
        '
        Me.Label489.AutoSize = True
        Me.Label489.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label489.Location = New System.Drawing.Point(51, 42)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(323, 19)
        Me.Label489.TabIndex = 19
        Me.Label489.Text = "1  EC1351 Digital Communication Techniques"
        '
        'TabPage44
        '
        Me.TabPage44.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage44.Controls.Add(Me.GroupBox150)
        Me.TabPage44.Controls.Add(Me.Button132)
        Me.TabPage44.Controls.Add(Me.Button133)
        Me.TabPage44.Controls.Add(Me.Button134)
        Me.TabPage44.Controls.Add(Me.GroupBox151)
        Me.TabPage44.Controls.Add(Me.GroupBox152)
        Me.TabPage44.Location = New System.Drawing.Point(4, 22)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage44.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage44.TabIndex = 6
        Me.TabPage44.Text = "SEM-7"
        '
        'GroupBox150
        '
        Me.GroupBox150.Controls.Add(Me.TextBox85)
        Me.GroupBox150.Controls.Add(Me.TextBox86)
        Me.GroupBox150.Controls.Add(Me.Label490)
        Me.GroupBox150.Controls.Add(Me.Label491)
        Me.GroupBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox150.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox150.Name = "GroupBox150"
        Me.GroupBox150.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox150.TabIndex = 25
        Me.GroupBox150.TabStop = False
        Me.GroupBox150.Text = "Clock Board"
        '
        'TextBox85
        '
        Me.TextBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox85.Location = New System.Drawing.Point(75, 54)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(78, 22)
        Me.TextBox85.TabIndex = 3
        '
        'TextBox86
        '
        Me.TextBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox86.Location = New System.Drawing.Point(75, 21)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(78, 22)
        Me.TextBox86.TabIndex = 2
        '
        'Label490
        '
        Me.Label490.AutoSize = True
        Me.Label490.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label490.Location = New System.Drawing.Point(18, 54)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(39, 16)
        Me.Label490.TabIndex = 1
        Me.Label490.Text = "Date"
        '
        'Label491
        '
        Me.Label491.AutoSize = True
        Me.Label491.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label491.Location = New System.Drawing.Point(17, 23)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(37, 16)
        Me.Label491.TabIndex = 0
        Me.Label491.Text = "Time"
        '
        'Button132
        '
        Me.Button132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button132.Location = New System.Drawing.Point(1127, 544)
        Me.Button132.Name = "Button132"
        Me.Button132.Size = New System.Drawing.Size(72, 26)
        Me.Button132.TabIndex = 23
        Me.Button132.Text = "EXIT"
        Me.Button132.UseVisualStyleBackColor = True
        '
        'Button133
        '
        Me.Button133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button133.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button133.Location = New System.Drawing.Point(1091, 338)
        Me.Button133.Name = "Button133"
        Me.Button133.Size = New System.Drawing.Size(131, 39)
        Me.Button133.TabIndex = 22
        Me.Button133.Text = "REFRESH"
        Me.Button133.UseVisualStyleBackColor = True
        '
        'Button134
        '
        Me.Button134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button134.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button134.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button134.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button134.Location = New System.Drawing.Point(1091, 257)
        Me.Button134.Name = "Button134"
        Me.Button134.Size = New System.Drawing.Size(131, 39)
        Me.Button134.TabIndex = 21
        Me.Button134.Text = "GPA"
        Me.Button134.UseVisualStyleBackColor = True
        '
        'GroupBox151
        '
        Me.GroupBox151.Controls.Add(Me.ComboBox388)
        Me.GroupBox151.Controls.Add(Me.Label492)
        Me.GroupBox151.Controls.Add(Me.ComboBox389)
        Me.GroupBox151.Controls.Add(Me.Label493)
        Me.GroupBox151.Controls.Add(Me.ComboBox390)
        Me.GroupBox151.Controls.Add(Me.Label494)
        Me.GroupBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox151.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox151.Name = "GroupBox151"
        Me.GroupBox151.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox151.TabIndex = 20
        Me.GroupBox151.TabStop = False
        Me.GroupBox151.Text = "PRACTICAL"
        '
        'ComboBox388
        '
        Me.ComboBox388.FormattingEnabled = True
        Me.ComboBox388.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox388.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox388.Name = "ComboBox388"
        Me.ComboBox388.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox388.TabIndex = 33
        '
        'Label492
        '
        Me.Label492.AutoSize = True
        Me.Label492.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label492.Location = New System.Drawing.Point(51, 148)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(340, 19)
        Me.Label492.TabIndex = 39
        Me.Label492.Text = "9  EC1406 Electronic System Design Laboratory"
        '
        'ComboBox389
        '
        Me.ComboBox389.FormattingEnabled = True
        Me.ComboBox389.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox389.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox389.Name = "ComboBox389"
        Me.ComboBox389.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox389.TabIndex = 32
        '
        'Label493
        '
        Me.Label493.AutoSize = True
        Me.Label493.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label493.ForeColor = System.Drawing.Color.Black
        Me.Label493.Location = New System.Drawing.Point(51, 95)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(324, 19)
        Me.Label493.TabIndex = 38
        Me.Label493.Text = "8  EC1405 Optical and Microwave Laboratory"
        '
        'ComboBox390
        '
        Me.ComboBox390.FormattingEnabled = True
        Me.ComboBox390.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox390.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox390.Name = "ComboBox390"
        Me.ComboBox390.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox390.TabIndex = 31
        '
        'Label494
        '
        Me.Label494.AutoSize = True
        Me.Label494.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label494.Location = New System.Drawing.Point(51, 42)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(301, 19)
        Me.Label494.TabIndex = 37
        Me.Label494.Text = "7  EC1404 Embedded Systems Laboratory"
        '
        'GroupBox152
        '
        Me.GroupBox152.Controls.Add(Me.ComboBox397)
        Me.GroupBox152.Controls.Add(Me.ComboBox398)
        Me.GroupBox152.Controls.Add(Me.ComboBox391)
        Me.GroupBox152.Controls.Add(Me.ComboBox392)
        Me.GroupBox152.Controls.Add(Me.ComboBox393)
        Me.GroupBox152.Controls.Add(Me.ComboBox394)
        Me.GroupBox152.Controls.Add(Me.ComboBox395)
        Me.GroupBox152.Controls.Add(Me.ComboBox396)
        Me.GroupBox152.Controls.Add(Me.Label495)
        Me.GroupBox152.Controls.Add(Me.Label496)
        Me.GroupBox152.Controls.Add(Me.Label497)
        Me.GroupBox152.Controls.Add(Me.Label498)
        Me.GroupBox152.Controls.Add(Me.Label499)
        Me.GroupBox152.Controls.Add(Me.Label500)
        Me.GroupBox152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox152.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox152.Name = "GroupBox152"
        Me.GroupBox152.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox152.TabIndex = 19
        Me.GroupBox152.TabStop = False
        Me.GroupBox152.Text = "THEORY"
        '
        'ComboBox397
        '
        Me.ComboBox397.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox397.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox397.FormattingEnabled = True
        Me.ComboBox397.Items.AddRange(New Object() {"EC1001 Medical Electronics", "EC1002 Speech Processing", "EC1003 Advanced Microprocessors", "EC1004 Advanced Digital Signal Processing", "EC1005 Electromagnetic Interference and Compatibility", "EC1006 Power Electronics", "EC1007 Television and Video Engineering", "GE1301 Professional Ethics and Human Values", "CS1026 Operating Systems", "CS1027 Internet and Java Programming", "EC1008 Computer Hardware and Interfacing", "EC1009 High Speed Networks"})
        Me.ComboBox397.Location = New System.Drawing.Point(76, 295)
        Me.ComboBox397.Name = "ComboBox397"
        Me.ComboBox397.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox397.TabIndex = 36
        '
        'ComboBox398
        '
        Me.ComboBox398.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox398.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox398.FormattingEnabled = True
        Me.ComboBox398.Items.AddRange(New Object() {"EC1001 Medical Electronics", "EC1002 Speech Processing", "EC1003 Advanced Microprocessors", "EC1004 Advanced Digital Signal Processing", "EC1005 Electromagnetic Interference and Compatibility", "EC1006 Power Electronics", "EC1007 Television and Video Engineering", "GE1301 Professional Ethics and Human Values", "CS1026 Operating Systems", "CS1027 Internet and Java Programming", "EC1008 Computer Hardware and Interfacing", "EC1009 High Speed Networks"})
        Me.ComboBox398.Location = New System.Drawing.Point(74, 242)
        Me.ComboBox398.Name = "ComboBox398"
        Me.ComboBox398.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox398.TabIndex = 35
        '
        'ComboBox391
        '
        Me.ComboBox391.FormattingEnabled = True
        Me.ComboBox391.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox391.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox391.Name = "ComboBox391"
        Me.ComboBox391.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox391.TabIndex = 30
        '
        'ComboBox392
        '
        Me.ComboBox392.FormattingEnabled = True
        Me.ComboBox392.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox392.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox392.Name = "ComboBox392"
        Me.ComboBox392.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox392.TabIndex = 29
        '
        'ComboBox393
        '
        Me.ComboBox393.FormattingEnabled = True
        Me.ComboBox393.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox393.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox393.Name = "ComboBox393"
        Me.ComboBox393.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox393.TabIndex = 28
        '
        'ComboBox394
        '
        Me.ComboBox394.FormattingEnabled = True
        Me.ComboBox394.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox394.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox394.Name = "ComboBox394"
        Me.ComboBox394.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox394.TabIndex = 27
        '
        'ComboBox395
        '
        Me.ComboBox395.FormattingEnabled = True
        Me.ComboBox395.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox395.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox395.Name = "ComboBox395"
        Me.ComboBox395.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox395.TabIndex = 26
        '
        'ComboBox396
        '
        Me.ComboBox396.FormattingEnabled = True
        Me.ComboBox396.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox396.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox396.Name = "ComboBox396"
        Me.ComboBox396.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox396.TabIndex = 25
        '
        'Label495
        '
        Me.Label495.AutoSize = True
        Me.Label495.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label495.Location = New System.Drawing.Point(51, 298)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(26, 19)
        Me.Label495.TabIndex = 24
        Me.Label495.Text = "6  "
        '
        'Label496
        '
        Me.Label496.AutoSize = True
        Me.Label496.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label496.Location = New System.Drawing.Point(51, 246)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(26, 19)
        Me.Label496.TabIndex = 23
        Me.Label496.Text = "5  "
        '
        'Label497
        '
        Me.Label497.AutoSize = True
        Me.Label497.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.Location = New System.Drawing.Point(51, 193)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(250, 19)
        Me.Label497.TabIndex = 22
        Me.Label497.Text = "4  EC1403 Satellite Communication"
        '
        'Label498
        '
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.Location = New System.Drawing.Point(51, 142)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(247, 19)
        Me.Label498.TabIndex = 21
        Me.Label498.Text = "3  EC1402 Microwave Engineering"
        '
        'Label499
        '
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.Location = New System.Drawing.Point(51, 93)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(344, 19)
        Me.Label499.TabIndex = 20
        Me.Label499.Text = "2  EC1401 Optical Communication and Networks"
        '
        'Label500
        '
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.Location = New System.Drawing.Point(51, 42)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(218, 19)
        Me.Label500.TabIndex = 19
        Me.Label500.Text = "1  EC1308 Embedded Systems"
        '
        'TabPage45
        '
        Me.TabPage45.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage45.Controls.Add(Me.GroupBox153)
        Me.TabPage45.Controls.Add(Me.Button135)
        Me.TabPage45.Controls.Add(Me.Button136)
        Me.TabPage45.Controls.Add(Me.Button137)
        Me.TabPage45.Controls.Add(Me.GroupBox154)
        Me.TabPage45.Controls.Add(Me.GroupBox155)
        Me.TabPage45.Location = New System.Drawing.Point(4, 22)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage45.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage45.TabIndex = 7
        Me.TabPage45.Text = "SEM-8"
        '
        'GroupBox153
        '
        Me.GroupBox153.Controls.Add(Me.TextBox87)
        Me.GroupBox153.Controls.Add(Me.TextBox88)
        Me.GroupBox153.Controls.Add(Me.Label501)
        Me.GroupBox153.Controls.Add(Me.Label502)
        Me.GroupBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox153.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox153.Name = "GroupBox153"
        Me.GroupBox153.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox153.TabIndex = 25
        Me.GroupBox153.TabStop = False
        Me.GroupBox153.Text = "Clock Board"
        '
        'TextBox87
        '
        Me.TextBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox87.Location = New System.Drawing.Point(75, 54)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(78, 22)
        Me.TextBox87.TabIndex = 3
        '
        'TextBox88
        '
        Me.TextBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox88.Location = New System.Drawing.Point(75, 21)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(78, 22)
        Me.TextBox88.TabIndex = 2
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.Location = New System.Drawing.Point(18, 54)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(39, 16)
        Me.Label501.TabIndex = 1
        Me.Label501.Text = "Date"
        '
        'Label502
        '
        Me.Label502.AutoSize = True
        Me.Label502.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label502.Location = New System.Drawing.Point(17, 23)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(37, 16)
        Me.Label502.TabIndex = 0
        Me.Label502.Text = "Time"
        '
        'Button135
        '
        Me.Button135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button135.Location = New System.Drawing.Point(1127, 544)
        Me.Button135.Name = "Button135"
        Me.Button135.Size = New System.Drawing.Size(72, 26)
        Me.Button135.TabIndex = 23
        Me.Button135.Text = "EXIT"
        Me.Button135.UseVisualStyleBackColor = True
        '
        'Button136
        '
        Me.Button136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button136.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button136.Location = New System.Drawing.Point(1091, 338)
        Me.Button136.Name = "Button136"
        Me.Button136.Size = New System.Drawing.Size(131, 39)
        Me.Button136.TabIndex = 22
        Me.Button136.Text = "REFRESH"
        Me.Button136.UseVisualStyleBackColor = True
        '
        'Button137
        '
        Me.Button137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button137.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button137.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button137.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button137.Location = New System.Drawing.Point(1091, 257)
        Me.Button137.Name = "Button137"
        Me.Button137.Size = New System.Drawing.Size(131, 39)
        Me.Button137.TabIndex = 21
        Me.Button137.Text = "GPA"
        Me.Button137.UseVisualStyleBackColor = True
        '
        'GroupBox154
        '
        Me.GroupBox154.Controls.Add(Me.ComboBox399)
        Me.GroupBox154.Controls.Add(Me.Label505)
        Me.GroupBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox154.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox154.Name = "GroupBox154"
        Me.GroupBox154.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox154.TabIndex = 20
        Me.GroupBox154.TabStop = False
        Me.GroupBox154.Text = "PRACTICAL"
        '
        'ComboBox399
        '
        Me.ComboBox399.FormattingEnabled = True
        Me.ComboBox399.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox399.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox399.Name = "ComboBox399"
        Me.ComboBox399.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox399.TabIndex = 31
        '
        'Label505
        '
        Me.Label505.AutoSize = True
        Me.Label505.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label505.Location = New System.Drawing.Point(51, 42)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(176, 19)
        Me.Label505.TabIndex = 37
        Me.Label505.Text = "5  EC1455 Project Work"
        '
        'GroupBox155
        '
        Me.GroupBox155.Controls.Add(Me.ComboBox400)
        Me.GroupBox155.Controls.Add(Me.ComboBox401)
        Me.GroupBox155.Controls.Add(Me.ComboBox402)
        Me.GroupBox155.Controls.Add(Me.ComboBox403)
        Me.GroupBox155.Controls.Add(Me.ComboBox404)
        Me.GroupBox155.Controls.Add(Me.ComboBox405)
        Me.GroupBox155.Controls.Add(Me.Label508)
        Me.GroupBox155.Controls.Add(Me.Label509)
        Me.GroupBox155.Controls.Add(Me.Label510)
        Me.GroupBox155.Controls.Add(Me.Label511)
        Me.GroupBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox155.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox155.Name = "GroupBox155"
        Me.GroupBox155.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox155.TabIndex = 19
        Me.GroupBox155.TabStop = False
        Me.GroupBox155.Text = "THEORY"
        '
        'ComboBox400
        '
        Me.ComboBox400.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox400.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox400.FormattingEnabled = True
        Me.ComboBox400.Items.AddRange(New Object() {"EC1010 Advanced Electronic System Design", "EC1011 Optoelectronic Devices", "EC1012 Telecommunication System Modeling and Simulation", "EC1013 Radar and Navigational Aids", "EC1014 Engineering Acoustics", "EC1015 Robotics", "CS1002 Digital Image Processing", "EC1016 Wireless Networks", "CS1028 Network Security", "CS1020 Soft Computing", "GE1001 Intellectual Property Rights", "GE1002 Indian Constitution and Society"})
        Me.ComboBox400.Location = New System.Drawing.Point(76, 191)
        Me.ComboBox400.Name = "ComboBox400"
        Me.ComboBox400.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox400.TabIndex = 36
        '
        'ComboBox401
        '
        Me.ComboBox401.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox401.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox401.FormattingEnabled = True
        Me.ComboBox401.Items.AddRange(New Object() {"EC1010 Advanced Electronic System Design", "EC1011 Optoelectronic Devices", "EC1012 Telecommunication System Modeling and Simulation", "EC1013 Radar and Navigational Aids", "EC1014 Engineering Acoustics", "EC1015 Robotics", "CS1002 Digital Image Processing", "EC1016 Wireless Networks", "CS1028 Network Security", "CS1020 Soft Computing", "GE1001 Intellectual Property Rights", "GE1002 Indian Constitution and Society"})
        Me.ComboBox401.Location = New System.Drawing.Point(74, 138)
        Me.ComboBox401.Name = "ComboBox401"
        Me.ComboBox401.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox401.TabIndex = 35
        '
        'ComboBox402
        '
        Me.ComboBox402.FormattingEnabled = True
        Me.ComboBox402.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox402.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox402.Name = "ComboBox402"
        Me.ComboBox402.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox402.TabIndex = 28
        '
        'ComboBox403
        '
        Me.ComboBox403.FormattingEnabled = True
        Me.ComboBox403.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox403.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox403.Name = "ComboBox403"
        Me.ComboBox403.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox403.TabIndex = 27
        '
        'ComboBox404
        '
        Me.ComboBox404.FormattingEnabled = True
        Me.ComboBox404.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox404.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox404.Name = "ComboBox404"
        Me.ComboBox404.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox404.TabIndex = 26
        '
        'ComboBox405
        '
        Me.ComboBox405.FormattingEnabled = True
        Me.ComboBox405.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox405.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox405.Name = "ComboBox405"
        Me.ComboBox405.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox405.TabIndex = 25
        '
        'Label508
        '
        Me.Label508.AutoSize = True
        Me.Label508.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label508.Location = New System.Drawing.Point(51, 193)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(26, 19)
        Me.Label508.TabIndex = 22
        Me.Label508.Text = "4  "
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.Location = New System.Drawing.Point(51, 142)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(26, 19)
        Me.Label509.TabIndex = 21
        Me.Label509.Text = "3  "
        '
        'Label510
        '
        Me.Label510.AutoSize = True
        Me.Label510.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.Location = New System.Drawing.Point(51, 93)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(337, 19)
        Me.Label510.TabIndex = 20
        Me.Label510.Text = "2  EC1451 Mobile and Wireless Communication"
        '
        'Label511
        '
        Me.Label511.AutoSize = True
        Me.Label511.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label511.Location = New System.Drawing.Point(51, 42)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(269, 19)
        Me.Label511.TabIndex = 19
        Me.Label511.Text = "1  MG1301 Total Quality Management"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TabControl6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1347, 749)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "EEE"
        Me.TabPage4.ToolTipText = "Electronics & Electrical Engineering"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl6
        '
        Me.TabControl6.Controls.Add(Me.TabPage46)
        Me.TabControl6.Controls.Add(Me.TabPage47)
        Me.TabControl6.Controls.Add(Me.TabPage48)
        Me.TabControl6.Controls.Add(Me.TabPage49)
        Me.TabControl6.Controls.Add(Me.TabPage50)
        Me.TabControl6.Controls.Add(Me.TabPage51)
        Me.TabControl6.Controls.Add(Me.TabPage52)
        Me.TabControl6.Controls.Add(Me.TabPage53)
        Me.TabControl6.Location = New System.Drawing.Point(0, 4)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(1352, 641)
        Me.TabControl6.TabIndex = 1
        '
        'TabPage46
        '
        Me.TabPage46.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage46.Controls.Add(Me.GroupBox156)
        Me.TabPage46.Controls.Add(Me.Button138)
        Me.TabPage46.Controls.Add(Me.Button139)
        Me.TabPage46.Controls.Add(Me.Button140)
        Me.TabPage46.Controls.Add(Me.GroupBox157)
        Me.TabPage46.Controls.Add(Me.GroupBox158)
        Me.TabPage46.Location = New System.Drawing.Point(4, 22)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage46.TabIndex = 0
        Me.TabPage46.Text = "SEM-1"
        '
        'GroupBox156
        '
        Me.GroupBox156.Controls.Add(Me.TextBox89)
        Me.GroupBox156.Controls.Add(Me.TextBox90)
        Me.GroupBox156.Controls.Add(Me.Label512)
        Me.GroupBox156.Controls.Add(Me.Label513)
        Me.GroupBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox156.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox156.Name = "GroupBox156"
        Me.GroupBox156.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox156.TabIndex = 24
        Me.GroupBox156.TabStop = False
        Me.GroupBox156.Text = "Clock Board"
        '
        'TextBox89
        '
        Me.TextBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox89.Location = New System.Drawing.Point(75, 54)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(78, 22)
        Me.TextBox89.TabIndex = 3
        '
        'TextBox90
        '
        Me.TextBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox90.Location = New System.Drawing.Point(75, 21)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(78, 22)
        Me.TextBox90.TabIndex = 2
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.Location = New System.Drawing.Point(18, 54)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(39, 16)
        Me.Label512.TabIndex = 1
        Me.Label512.Text = "Date"
        '
        'Label513
        '
        Me.Label513.AutoSize = True
        Me.Label513.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label513.Location = New System.Drawing.Point(17, 23)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(37, 16)
        Me.Label513.TabIndex = 0
        Me.Label513.Text = "Time"
        '
        'Button138
        '
        Me.Button138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button138.Location = New System.Drawing.Point(1127, 544)
        Me.Button138.Name = "Button138"
        Me.Button138.Size = New System.Drawing.Size(72, 26)
        Me.Button138.TabIndex = 23
        Me.Button138.Text = "EXIT"
        Me.Button138.UseVisualStyleBackColor = True
        '
        'Button139
        '
        Me.Button139.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button139.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button139.Location = New System.Drawing.Point(1091, 338)
        Me.Button139.Name = "Button139"
        Me.Button139.Size = New System.Drawing.Size(131, 39)
        Me.Button139.TabIndex = 22
        Me.Button139.Text = "REFRESH"
        Me.Button139.UseVisualStyleBackColor = True
        '
        'Button140
        '
        Me.Button140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button140.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button140.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button140.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button140.Location = New System.Drawing.Point(1091, 257)
        Me.Button140.Name = "Button140"
        Me.Button140.Size = New System.Drawing.Size(131, 39)
        Me.Button140.TabIndex = 21
        Me.Button140.Text = "GPA"
        Me.Button140.UseVisualStyleBackColor = True
        '
        'GroupBox157
        '
        Me.GroupBox157.Controls.Add(Me.ComboBox406)
        Me.GroupBox157.Controls.Add(Me.Label514)
        Me.GroupBox157.Controls.Add(Me.ComboBox407)
        Me.GroupBox157.Controls.Add(Me.Label515)
        Me.GroupBox157.Controls.Add(Me.ComboBox408)
        Me.GroupBox157.Controls.Add(Me.Label516)
        Me.GroupBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox157.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox157.Name = "GroupBox157"
        Me.GroupBox157.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox157.TabIndex = 20
        Me.GroupBox157.TabStop = False
        Me.GroupBox157.Text = "PRACTICAL"
        '
        'ComboBox406
        '
        Me.ComboBox406.Enabled = False
        Me.ComboBox406.FormattingEnabled = True
        Me.ComboBox406.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox406.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox406.Name = "ComboBox406"
        Me.ComboBox406.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox406.TabIndex = 33
        '
        'Label514
        '
        Me.Label514.AutoSize = True
        Me.Label514.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label514.Location = New System.Drawing.Point(51, 148)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(343, 19)
        Me.Label514.TabIndex = 39
        Me.Label514.Text = "9  HS1104 Physics and Chemistry Laboratory I *"
        '
        'ComboBox407
        '
        Me.ComboBox407.FormattingEnabled = True
        Me.ComboBox407.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox407.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox407.Name = "ComboBox407"
        Me.ComboBox407.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox407.TabIndex = 32
        '
        'Label515
        '
        Me.Label515.AutoSize = True
        Me.Label515.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.Black
        Me.Label515.Location = New System.Drawing.Point(51, 95)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(317, 19)
        Me.Label515.TabIndex = 38
        Me.Label515.Text = "8  GE1101 Engineering Practices Laboratory"
        '
        'ComboBox408
        '
        Me.ComboBox408.FormattingEnabled = True
        Me.ComboBox408.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox408.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox408.Name = "ComboBox408"
        Me.ComboBox408.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox408.TabIndex = 31
        '
        'Label516
        '
        Me.Label516.AutoSize = True
        Me.Label516.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label516.Location = New System.Drawing.Point(51, 42)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(303, 19)
        Me.Label516.TabIndex = 37
        Me.Label516.Text = "7  CS1102 Computer Practice Laboratory I"
        '
        'GroupBox158
        '
        Me.GroupBox158.Controls.Add(Me.ComboBox409)
        Me.GroupBox158.Controls.Add(Me.ComboBox410)
        Me.GroupBox158.Controls.Add(Me.ComboBox411)
        Me.GroupBox158.Controls.Add(Me.ComboBox412)
        Me.GroupBox158.Controls.Add(Me.ComboBox413)
        Me.GroupBox158.Controls.Add(Me.ComboBox414)
        Me.GroupBox158.Controls.Add(Me.Label517)
        Me.GroupBox158.Controls.Add(Me.Label518)
        Me.GroupBox158.Controls.Add(Me.Label519)
        Me.GroupBox158.Controls.Add(Me.Label520)
        Me.GroupBox158.Controls.Add(Me.Label521)
        Me.GroupBox158.Controls.Add(Me.Label522)
        Me.GroupBox158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox158.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox158.Name = "GroupBox158"
        Me.GroupBox158.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox158.TabIndex = 19
        Me.GroupBox158.TabStop = False
        Me.GroupBox158.Text = "THEORY"
        '
        'ComboBox409
        '
        Me.ComboBox409.FormattingEnabled = True
    End Sub

End Class
