Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'ComboBox440
        '
        Me.ComboBox440.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox440.Name = "ComboBox440"
        Me.ComboBox440.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox440.TabIndex = 26
        '
        'ComboBox441
        '
        Me.ComboBox441.FormattingEnabled = True
        Me.ComboBox441.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox441.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox441.Name = "ComboBox441"
        Me.ComboBox441.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox441.TabIndex = 25
        '
        'Label550
        '
        Me.Label550.AutoSize = True
        Me.Label550.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.Location = New System.Drawing.Point(51, 298)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(225, 19)
        Me.Label550.TabIndex = 24
        Me.Label550.Text = "6  EC1261 Digital Logic Circuits"
        '
        'Label551
        '
        Me.Label551.AutoSize = True
        Me.Label551.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.Location = New System.Drawing.Point(51, 246)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(380, 19)
        Me.Label551.TabIndex = 23
        Me.Label551.Text = "5  EC1260 Linear Integrated Circuits and Applications"
        '
        'Label552
        '
        Me.Label552.AutoSize = True
        Me.Label552.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.Location = New System.Drawing.Point(51, 193)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(196, 19)
        Me.Label552.TabIndex = 22
        Me.Label552.Text = "4  EE1253 Control Systems"
        '
        'Label553
        '
        Me.Label553.AutoSize = True
        Me.Label553.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.Location = New System.Drawing.Point(51, 142)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(255, 19)
        Me.Label553.TabIndex = 21
        Me.Label553.Text = "3  EE1252 Power Plant Engineering"
        '
        'Label554
        '
        Me.Label554.AutoSize = True
        Me.Label554.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.Location = New System.Drawing.Point(51, 93)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(225, 19)
        Me.Label554.TabIndex = 20
        Me.Label554.Text = "2  EE1251 Electrical Machines I"
        '
        'Label555
        '
        Me.Label555.AutoSize = True
        Me.Label555.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.Location = New System.Drawing.Point(51, 42)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(224, 19)
        Me.Label555.TabIndex = 19
        Me.Label555.Text = "1  MA1251 Numerical Methods"
        '
        'TabPage50
        '
        Me.TabPage50.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage50.Controls.Add(Me.GroupBox168)
        Me.TabPage50.Controls.Add(Me.Button150)
        Me.TabPage50.Controls.Add(Me.Button151)
        Me.TabPage50.Controls.Add(Me.Button152)
        Me.TabPage50.Controls.Add(Me.GroupBox169)
        Me.TabPage50.Controls.Add(Me.GroupBox170)
        Me.TabPage50.Location = New System.Drawing.Point(4, 22)
        Me.TabPage50.Name = "TabPage50"
        Me.TabPage50.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage50.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage50.TabIndex = 4
        Me.TabPage50.Text = "SEM-5"
        '
        'GroupBox168
        '
        Me.GroupBox168.Controls.Add(Me.TextBox97)
        Me.GroupBox168.Controls.Add(Me.TextBox98)
        Me.GroupBox168.Controls.Add(Me.Label330)
        Me.GroupBox168.Controls.Add(Me.Label331)
        Me.GroupBox168.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox168.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox168.Name = "GroupBox168"
        Me.GroupBox168.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox168.TabIndex = 25
        Me.GroupBox168.TabStop = False
        Me.GroupBox168.Text = "Clock Board"
        '
        'TextBox97
        '
        Me.TextBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox97.Location = New System.Drawing.Point(75, 54)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(78, 22)
        Me.TextBox97.TabIndex = 3
        '
        'TextBox98
        '
        Me.TextBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox98.Location = New System.Drawing.Point(75, 21)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(78, 22)
        Me.TextBox98.TabIndex = 2
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.Location = New System.Drawing.Point(18, 54)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(39, 16)
        Me.Label330.TabIndex = 1
        Me.Label330.Text = "Date"
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label331.Location = New System.Drawing.Point(17, 23)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(37, 16)
        Me.Label331.TabIndex = 0
        Me.Label331.Text = "Time"
        '
        'Button150
        '
        Me.Button150.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button150.Location = New System.Drawing.Point(1127, 544)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(72, 26)
        Me.Button150.TabIndex = 23
        Me.Button150.Text = "EXIT"
        Me.Button150.UseVisualStyleBackColor = True
        '
        'Button151
        '
        Me.Button151.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button151.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button151.Location = New System.Drawing.Point(1091, 338)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(131, 39)
        Me.Button151.TabIndex = 22
        Me.Button151.Text = "REFRESH"
        Me.Button151.UseVisualStyleBackColor = True
        '
        'Button152
        '
        Me.Button152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button152.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button152.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button152.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button152.Location = New System.Drawing.Point(1091, 257)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(131, 39)
        Me.Button152.TabIndex = 21
        Me.Button152.Text = "GPA"
        Me.Button152.UseVisualStyleBackColor = True
        '
        'GroupBox169
        '
        Me.GroupBox169.Controls.Add(Me.ComboBox442)
        Me.GroupBox169.Controls.Add(Me.Label558)
        Me.GroupBox169.Controls.Add(Me.ComboBox443)
        Me.GroupBox169.Controls.Add(Me.Label559)
        Me.GroupBox169.Controls.Add(Me.ComboBox444)
        Me.GroupBox169.Controls.Add(Me.Label560)
        Me.GroupBox169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox169.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox169.Name = "GroupBox169"
        Me.GroupBox169.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox169.TabIndex = 20
        Me.GroupBox169.TabStop = False
        Me.GroupBox169.Text = "PRACTICAL"
        '
        'ComboBox442
        '
        Me.ComboBox442.FormattingEnabled = True
        Me.ComboBox442.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox442.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox442.Name = "ComboBox442"
        Me.ComboBox442.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox442.TabIndex = 33
        '
        'Label558
        '
        Me.Label558.AutoSize = True
        Me.Label558.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label558.Location = New System.Drawing.Point(51, 148)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(372, 19)
        Me.Label558.TabIndex = 39
        Me.Label558.Text = "9  CS1313 Object Oriented Programming Laboratory"
        '
        'ComboBox443
        '
        Me.ComboBox443.FormattingEnabled = True
        Me.ComboBox443.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox443.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox443.Name = "ComboBox443"
        Me.ComboBox443.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox443.TabIndex = 32
        '
        'Label559
        '
        Me.Label559.AutoSize = True
        Me.Label559.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label559.ForeColor = System.Drawing.Color.Black
        Me.Label559.Location = New System.Drawing.Point(51, 95)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(335, 19)
        Me.Label559.TabIndex = 38
        Me.Label559.Text = "8  EC1309 Digital Signal Processing Laboratory"
        '
        'ComboBox444
        '
        Me.ComboBox444.FormattingEnabled = True
        Me.ComboBox444.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox444.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox444.Name = "ComboBox444"
        Me.ComboBox444.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox444.TabIndex = 31
        '
        'Label560
        '
        Me.Label560.AutoSize = True
        Me.Label560.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label560.Location = New System.Drawing.Point(51, 42)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(313, 19)
        Me.Label560.TabIndex = 37
        Me.Label560.Text = "7  EE1303 Electrical Machines II Laboratory"
        '
        'GroupBox170
        '
        Me.GroupBox170.Controls.Add(Me.ComboBox445)
        Me.GroupBox170.Controls.Add(Me.ComboBox446)
        Me.GroupBox170.Controls.Add(Me.ComboBox447)
        Me.GroupBox170.Controls.Add(Me.ComboBox448)
        Me.GroupBox170.Controls.Add(Me.ComboBox449)
        Me.GroupBox170.Controls.Add(Me.ComboBox450)
        Me.GroupBox170.Controls.Add(Me.Label561)
        Me.GroupBox170.Controls.Add(Me.Label562)
        Me.GroupBox170.Controls.Add(Me.Label563)
        Me.GroupBox170.Controls.Add(Me.Label564)
        Me.GroupBox170.Controls.Add(Me.Label565)
        Me.GroupBox170.Controls.Add(Me.Label566)
        Me.GroupBox170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox170.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox170.Name = "GroupBox170"
        Me.GroupBox170.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox170.TabIndex = 19
        Me.GroupBox170.TabStop = False
        Me.GroupBox170.Text = "THEORY"
        '
        'ComboBox445
        '
        Me.ComboBox445.FormattingEnabled = True
        Me.ComboBox445.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox445.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox445.Name = "ComboBox445"
        Me.ComboBox445.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox445.TabIndex = 30
        '
        'ComboBox446
        '
        Me.ComboBox446.FormattingEnabled = True
        Me.ComboBox446.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox446.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox446.Name = "ComboBox446"
        Me.ComboBox446.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox446.TabIndex = 29
        '
        'ComboBox447
        '
        Me.ComboBox447.FormattingEnabled = True
        Me.ComboBox447.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox447.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox447.Name = "ComboBox447"
        Me.ComboBox447.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox447.TabIndex = 28
        '
        'ComboBox448
        '
        Me.ComboBox448.FormattingEnabled = True
        Me.ComboBox448.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox448.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox448.Name = "ComboBox448"
        Me.ComboBox448.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox448.TabIndex = 27
        '
        'ComboBox449
        '
        Me.ComboBox449.FormattingEnabled = True
        Me.ComboBox449.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox449.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox449.Name = "ComboBox449"
        Me.ComboBox449.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox449.TabIndex = 26
        '
        'ComboBox450
        '
        Me.ComboBox450.FormattingEnabled = True
        Me.ComboBox450.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox450.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox450.Name = "ComboBox450"
        Me.ComboBox450.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox450.TabIndex = 25
        '
        'Label561
        '
        Me.Label561.AutoSize = True
        Me.Label561.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label561.Location = New System.Drawing.Point(51, 298)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(289, 19)
        Me.Label561.TabIndex = 24
        Me.Label561.Text = "6  CS1312 Object Oriented Programming"
        '
        'Label562
        '
        Me.Label562.AutoSize = True
        Me.Label562.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label562.Location = New System.Drawing.Point(51, 246)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(369, 19)
        Me.Label562.TabIndex = 23
        Me.Label562.Text = "5  EC1308 Principles of Communication Engineering"
        '
        'Label563
        '
        Me.Label563.AutoSize = True
        Me.Label563.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label563.Location = New System.Drawing.Point(51, 193)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(252, 19)
        Me.Label563.TabIndex = 22
        Me.Label563.Text = "4  EC1307 Digital Signal Processing"
        '
        'Label564
        '
        Me.Label564.AutoSize = True
        Me.Label564.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label564.Location = New System.Drawing.Point(51, 142)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(381, 19)
        Me.Label564.TabIndex = 21
        Me.Label564.Text = "3  EE1302 Transmission and Distribution Engineering"
        '
        'Label565
        '
        Me.Label565.AutoSize = True
        Me.Label565.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label565.Location = New System.Drawing.Point(51, 93)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(230, 19)
        Me.Label565.TabIndex = 20
        Me.Label565.Text = "2  EE1301 Electrical Machines II"
        '
        'Label566
        '
        Me.Label566.AutoSize = True
        Me.Label566.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label566.Location = New System.Drawing.Point(51, 42)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(269, 19)
        Me.Label566.TabIndex = 19
        Me.Label566.Text = "1  MG1301 Total Quality Management"
        '
        'TabPage51
        '
        Me.TabPage51.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage51.Controls.Add(Me.GroupBox180)
        Me.TabPage51.Controls.Add(Me.Button153)
        Me.TabPage51.Controls.Add(Me.Button154)
        Me.TabPage51.Controls.Add(Me.Button155)
        Me.TabPage51.Controls.Add(Me.GroupBox172)
        Me.TabPage51.Controls.Add(Me.GroupBox173)
        Me.TabPage51.Location = New System.Drawing.Point(4, 22)
        Me.TabPage51.Name = "TabPage51"
        Me.TabPage51.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage51.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage51.TabIndex = 5
        Me.TabPage51.Text = "SEM-6"
        '
        'GroupBox180
        '
        Me.GroupBox180.Controls.Add(Me.TextBox105)
        Me.GroupBox180.Controls.Add(Me.TextBox106)
        Me.GroupBox180.Controls.Add(Me.Label534)
        Me.GroupBox180.Controls.Add(Me.Label535)
        Me.GroupBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox180.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox180.Name = "GroupBox180"
        Me.GroupBox180.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox180.TabIndex = 25
        Me.GroupBox180.TabStop = False
        Me.GroupBox180.Text = "Clock Board"
        '
        'TextBox105
        '
        Me.TextBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox105.Location = New System.Drawing.Point(75, 54)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(78, 22)
        Me.TextBox105.TabIndex = 3
        '
        'TextBox106
        '
        Me.TextBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox106.Location = New System.Drawing.Point(75, 21)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(78, 22)
        Me.TextBox106.TabIndex = 2
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.Location = New System.Drawing.Point(18, 54)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(39, 16)
        Me.Label534.TabIndex = 1
        Me.Label534.Text = "Date"
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.Location = New System.Drawing.Point(17, 23)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(37, 16)
        Me.Label535.TabIndex = 0
        Me.Label535.Text = "Time"
        '
        'Button153
        '
        Me.Button153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button153.Location = New System.Drawing.Point(1127, 544)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(72, 26)
        Me.Button153.TabIndex = 23
        Me.Button153.Text = "EXIT"
        Me.Button153.UseVisualStyleBackColor = True
        '
        'Button154
        '
        Me.Button154.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button154.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button154.Location = New System.Drawing.Point(1091, 338)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(131, 39)
        Me.Button154.TabIndex = 22
        Me.Button154.Text = "REFRESH"
        Me.Button154.UseVisualStyleBackColor = True
        '
        'Button155
        '
        Me.Button155.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button155.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button155.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button155.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button155.Location = New System.Drawing.Point(1091, 257)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(131, 39)
        Me.Button155.TabIndex = 21
        Me.Button155.Text = "GPA"
        Me.Button155.UseVisualStyleBackColor = True
        '
        'GroupBox172
        '
        Me.GroupBox172.Controls.Add(Me.ComboBox451)
        Me.GroupBox172.Controls.Add(Me.Label569)
        Me.GroupBox172.Controls.Add(Me.ComboBox452)
        Me.GroupBox172.Controls.Add(Me.Label570)
        Me.GroupBox172.Controls.Add(Me.ComboBox453)
        Me.GroupBox172.Controls.Add(Me.Label571)
        Me.GroupBox172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox172.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox172.Name = "GroupBox172"
        Me.GroupBox172.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox172.TabIndex = 20
        Me.GroupBox172.TabStop = False
        Me.GroupBox172.Text = "PRACTICAL"
        '
        'ComboBox451
        '
        Me.ComboBox451.FormattingEnabled = True
        Me.ComboBox451.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox451.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox451.Name = "ComboBox451"
        Me.ComboBox451.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox451.TabIndex = 33
        '
        'Label569
        '
        Me.Label569.AutoSize = True
        Me.Label569.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label569.Location = New System.Drawing.Point(51, 148)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(376, 19)
        Me.Label569.TabIndex = 39
        Me.Label569.Text = "9  HS1301 Communication and Soft Skills Laboratory"
        '
        'ComboBox452
        '
        Me.ComboBox452.FormattingEnabled = True
        Me.ComboBox452.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox452.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox452.Name = "ComboBox452"
        Me.ComboBox452.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox452.TabIndex = 32
        '
        'Label570
        '
        Me.Label570.AutoSize = True
        Me.Label570.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label570.ForeColor = System.Drawing.Color.Black
        Me.Label570.Location = New System.Drawing.Point(51, 95)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(420, 19)
        Me.Label570.TabIndex = 38
        Me.Label570.Text = "8  EC1304 Microprocessor and Microcontroller Laboratory"
        '
        'ComboBox453
        '
        Me.ComboBox453.FormattingEnabled = True
        Me.ComboBox453.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox453.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox453.Name = "ComboBox453"
        Me.ComboBox453.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox453.TabIndex = 31
        '
        'Label571
        '
        Me.Label571.AutoSize = True
        Me.Label571.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label571.Location = New System.Drawing.Point(51, 42)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(250, 19)
        Me.Label571.TabIndex = 37
        Me.Label571.Text = "7  EC1356 VLSI Design Laboratory"
        '
        'GroupBox173
        '
        Me.GroupBox173.Controls.Add(Me.GroupBox171)
        Me.GroupBox173.Controls.Add(Me.ComboBox454)
        Me.GroupBox173.Controls.Add(Me.ComboBox455)
        Me.GroupBox173.Controls.Add(Me.ComboBox456)
        Me.GroupBox173.Controls.Add(Me.ComboBox457)
        Me.GroupBox173.Controls.Add(Me.ComboBox458)
        Me.GroupBox173.Controls.Add(Me.ComboBox459)
        Me.GroupBox173.Controls.Add(Me.Label572)
        Me.GroupBox173.Controls.Add(Me.Label573)
        Me.GroupBox173.Controls.Add(Me.Label574)
        Me.GroupBox173.Controls.Add(Me.Label575)
        Me.GroupBox173.Controls.Add(Me.Label576)
        Me.GroupBox173.Controls.Add(Me.Label577)
        Me.GroupBox173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox173.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox173.Name = "GroupBox173"
        Me.GroupBox173.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox173.TabIndex = 19
        Me.GroupBox173.TabStop = False
        Me.GroupBox173.Text = "THEORY"
        '
        'GroupBox171
        '
        Me.GroupBox171.Controls.Add(Me.TextBox99)
        Me.GroupBox171.Controls.Add(Me.TextBox100)
        Me.GroupBox171.Controls.Add(Me.Label503)
        Me.GroupBox171.Controls.Add(Me.Label504)
        Me.GroupBox171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox171.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox171.Name = "GroupBox171"
        Me.GroupBox171.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox171.TabIndex = 25
        Me.GroupBox171.TabStop = False
        Me.GroupBox171.Text = "Clock Board"
        '
        'TextBox99
        '
        Me.TextBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox99.Location = New System.Drawing.Point(75, 54)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(78, 22)
        Me.TextBox99.TabIndex = 3
        '
        'TextBox100
        '
        Me.TextBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox100.Location = New System.Drawing.Point(75, 21)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(78, 22)
        Me.TextBox100.TabIndex = 2
        '
        'Label503
        '
        Me.Label503.AutoSize = True
        Me.Label503.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label503.Location = New System.Drawing.Point(18, 54)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(39, 16)
        Me.Label503.TabIndex = 1
        Me.Label503.Text = "Date"
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label504.Location = New System.Drawing.Point(17, 23)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(37, 16)
        Me.Label504.TabIndex = 0
        Me.Label504.Text = "Time"
        '
        'ComboBox454
        '
        Me.ComboBox454.FormattingEnabled = True
        Me.ComboBox454.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox454.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox454.Name = "ComboBox454"
        Me.ComboBox454.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox454.TabIndex = 30
        '
        'ComboBox455
        '
        Me.ComboBox455.FormattingEnabled = True
        Me.ComboBox455.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox455.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox455.Name = "ComboBox455"
        Me.ComboBox455.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox455.TabIndex = 29
        '
        'ComboBox456
        '
        Me.ComboBox456.FormattingEnabled = True
        Me.ComboBox456.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox456.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox456.Name = "ComboBox456"
        Me.ComboBox456.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox456.TabIndex = 28
        '
        'ComboBox457
        '
        Me.ComboBox457.FormattingEnabled = True
        Me.ComboBox457.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox457.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox457.Name = "ComboBox457"
        Me.ComboBox457.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox457.TabIndex = 27
        '
        'ComboBox458
        '
        Me.ComboBox458.FormattingEnabled = True
        Me.ComboBox458.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox458.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox458.Name = "ComboBox458"
        Me.ComboBox458.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox458.TabIndex = 26
        '
        'ComboBox459
        '
        Me.ComboBox459.FormattingEnabled = True
        Me.ComboBox459.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox459.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox459.Name = "ComboBox459"
        Me.ComboBox459.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox459.TabIndex = 25
        '
        'Label572
        '
        Me.Label572.AutoSize = True
        Me.Label572.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label572.Location = New System.Drawing.Point(51, 298)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(255, 19)
        Me.Label572.TabIndex = 24
        Me.Label572.Text = "6  EE1354 Modern Control Systems"
        '
        'Label573
        '
        Me.Label573.AutoSize = True
        Me.Label573.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label573.Location = New System.Drawing.Point(51, 246)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(337, 19)
        Me.Label573.TabIndex = 23
        Me.Label573.Text = "5  EC1301 Microprocessor and Microcontroller"
        '
        'Label574
        '
        Me.Label574.AutoSize = True
        Me.Label574.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label574.Location = New System.Drawing.Point(51, 193)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(209, 19)
        Me.Label574.TabIndex = 22
        Me.Label574.Text = "4  EE1353 Power Electronics"
        '
        'Label575
        '
        Me.Label575.AutoSize = True
        Me.Label575.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label575.Location = New System.Drawing.Point(51, 142)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(260, 19)
        Me.Label575.TabIndex = 21
        Me.Label575.Text = "3  EE1352 Electrical Machine Design"
        '
        'Label576
        '
        Me.Label576.AutoSize = True
        Me.Label576.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label576.Location = New System.Drawing.Point(51, 93)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(167, 19)
        Me.Label576.TabIndex = 20
        Me.Label576.Text = "2  EC1354 VLSI Design"
        '
        'Label577
        '
        Me.Label577.AutoSize = True
        Me.Label577.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label577.Location = New System.Drawing.Point(51, 42)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(243, 19)
        Me.Label577.TabIndex = 19
        Me.Label577.Text = "1  EE1351 Power System Analysis"
        '
        'TabPage52
        '
        Me.TabPage52.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage52.Controls.Add(Me.GroupBox174)
        Me.TabPage52.Controls.Add(Me.Button156)
        Me.TabPage52.Controls.Add(Me.Button157)
        Me.TabPage52.Controls.Add(Me.Button158)
        Me.TabPage52.Controls.Add(Me.GroupBox175)
        Me.TabPage52.Controls.Add(Me.GroupBox176)
        Me.TabPage52.Location = New System.Drawing.Point(4, 22)
        Me.TabPage52.Name = "TabPage52"
        Me.TabPage52.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage52.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage52.TabIndex = 6
        Me.TabPage52.Text = "SEM-7"
        '
        'GroupBox174
        '
        Me.GroupBox174.Controls.Add(Me.TextBox101)
        Me.GroupBox174.Controls.Add(Me.TextBox102)
        Me.GroupBox174.Controls.Add(Me.Label506)
        Me.GroupBox174.Controls.Add(Me.Label507)
        Me.GroupBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox174.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox174.Name = "GroupBox174"
        Me.GroupBox174.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox174.TabIndex = 25
        Me.GroupBox174.TabStop = False
        Me.GroupBox174.Text = "Clock Board"
        '
        'TextBox101
        '
        Me.TextBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox101.Location = New System.Drawing.Point(75, 54)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(78, 22)
        Me.TextBox101.TabIndex = 3
        '
        'TextBox102
        '
        Me.TextBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox102.Location = New System.Drawing.Point(75, 21)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(78, 22)
        Me.TextBox102.TabIndex = 2
        '
        'Label506
        '
        Me.Label506.AutoSize = True
        Me.Label506.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.Location = New System.Drawing.Point(18, 54)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(39, 16)
        Me.Label506.TabIndex = 1
        Me.Label506.Text = "Date"
        '
        'Label507
        '
        Me.Label507.AutoSize = True
        Me.Label507.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label507.Location = New System.Drawing.Point(17, 23)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(37, 16)
        Me.Label507.TabIndex = 0
        Me.Label507.Text = "Time"
        '
        'Button156
        '
        Me.Button156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button156.Location = New System.Drawing.Point(1127, 544)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(72, 26)
        Me.Button156.TabIndex = 23
        Me.Button156.Text = "EXIT"
        Me.Button156.UseVisualStyleBackColor = True
        '
        'Button157
        '
        Me.Button157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button157.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button157.Location = New System.Drawing.Point(1091, 338)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(131, 39)
        Me.Button157.TabIndex = 22
        Me.Button157.Text = "REFRESH"
        Me.Button157.UseVisualStyleBackColor = True
        '
        'Button158
        '
        Me.Button158.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button158.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button158.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button158.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button158.Location = New System.Drawing.Point(1091, 257)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(131, 39)
        Me.Button158.TabIndex = 21
        Me.Button158.Text = "GPA"
        Me.Button158.UseVisualStyleBackColor = True
        '
        'GroupBox175
        '
        Me.GroupBox175.Controls.Add(Me.ComboBox461)
        Me.GroupBox175.Controls.Add(Me.Label581)
        Me.GroupBox175.Controls.Add(Me.ComboBox462)
        Me.GroupBox175.Controls.Add(Me.Label582)
        Me.GroupBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox175.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox175.Name = "GroupBox175"
        Me.GroupBox175.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox175.TabIndex = 20
        Me.GroupBox175.TabStop = False
        Me.GroupBox175.Text = "PRACTICAL"
        '
        'ComboBox461
        '
        Me.ComboBox461.FormattingEnabled = True
        Me.ComboBox461.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox461.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox461.Name = "ComboBox461"
        Me.ComboBox461.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox461.TabIndex = 32
        '
        'Label581
        '
        Me.Label581.AutoSize = True
        Me.Label581.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label581.ForeColor = System.Drawing.Color.Black
        Me.Label581.Location = New System.Drawing.Point(51, 95)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(371, 19)
        Me.Label581.TabIndex = 38
        Me.Label581.Text = "8  EE1405 Power Electronics and Drives Laboratory"
        '
        'ComboBox462
        '
        Me.ComboBox462.FormattingEnabled = True
        Me.ComboBox462.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox462.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox462.Name = "ComboBox462"
        Me.ComboBox462.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox462.TabIndex = 31
        '
        'Label582
        '
        Me.Label582.AutoSize = True
        Me.Label582.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label582.Location = New System.Drawing.Point(51, 42)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(342, 19)
        Me.Label582.TabIndex = 37
        Me.Label582.Text = "7  EE1404 Power System Simulation Laboratory"
        '
        'GroupBox176
        '
        Me.GroupBox176.Controls.Add(Me.ComboBox460)
        Me.GroupBox176.Controls.Add(Me.ComboBox469)
        Me.GroupBox176.Controls.Add(Me.ComboBox463)
        Me.GroupBox176.Controls.Add(Me.ComboBox464)
        Me.GroupBox176.Controls.Add(Me.ComboBox465)
        Me.GroupBox176.Controls.Add(Me.ComboBox466)
        Me.GroupBox176.Controls.Add(Me.ComboBox467)
        Me.GroupBox176.Controls.Add(Me.ComboBox468)
        Me.GroupBox176.Controls.Add(Me.Label583)
        Me.GroupBox176.Controls.Add(Me.Label584)
        Me.GroupBox176.Controls.Add(Me.Label585)
        Me.GroupBox176.Controls.Add(Me.Label586)
        Me.GroupBox176.Controls.Add(Me.Label587)
        Me.GroupBox176.Controls.Add(Me.Label588)
        Me.GroupBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox176.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox176.Name = "GroupBox176"
        Me.GroupBox176.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox176.TabIndex = 19
        Me.GroupBox176.TabStop = False
        Me.GroupBox176.Text = "THEORY"
        '
        'ComboBox460
        '
        Me.ComboBox460.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox460.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox460.FormattingEnabled = True
        Me.ComboBox460.Items.AddRange(New Object() {"IC1001 Adaptive Control", "IC1016 Bio-Medical Instrumentation", "EC1020 Embedded System Design", "EE1002 Power System Dynamics", "EE1003 High Voltage Engineering"})
        Me.ComboBox460.Location = New System.Drawing.Point(76, 295)
        Me.ComboBox460.Name = "ComboBox460"
        Me.ComboBox460.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox460.TabIndex = 36
        '
        'ComboBox469
        '
        Me.ComboBox469.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox469.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox469.FormattingEnabled = True
        Me.ComboBox469.Items.AddRange(New Object() {"GE1301 Professional Ethics and Human Values", "EE1001 Special Electrical Machines", "CS1358 Computer Architecture", "CS1029 Artificial Intelligence and Expert Systems", "CS1030 Network Analysis and Synthesis"})
        Me.ComboBox469.Location = New System.Drawing.Point(74, 242)
        Me.ComboBox469.Name = "ComboBox469"
        Me.ComboBox469.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox469.TabIndex = 35
        '
        'ComboBox463
        '
        Me.ComboBox463.FormattingEnabled = True
        Me.ComboBox463.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox463.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox463.Name = "ComboBox463"
        Me.ComboBox463.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox463.TabIndex = 30
        '
        'ComboBox464
        '
        Me.ComboBox464.FormattingEnabled = True
        Me.ComboBox464.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox464.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox464.Name = "ComboBox464"
        Me.ComboBox464.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox464.TabIndex = 29
        '
        'ComboBox465
        '
        Me.ComboBox465.FormattingEnabled = True
        Me.ComboBox465.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox465.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox465.Name = "ComboBox465"
        Me.ComboBox465.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox465.TabIndex = 28
        '
        'ComboBox466
        '
        Me.ComboBox466.FormattingEnabled = True
        Me.ComboBox466.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox466.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox466.Name = "ComboBox466"
    End Sub
End Class
