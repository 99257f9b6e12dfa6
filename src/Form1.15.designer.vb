Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'Label117
        '
        Me.Label117.Text = "Label117"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.ComboBox94)
        Me.GroupBox46.Controls.Add(Me.ComboBox95)
        Me.GroupBox46.Controls.Add(Me.ComboBox96)
        Me.GroupBox46.Controls.Add(Me.ComboBox97)
        Me.GroupBox46.Controls.Add(Me.ComboBox98)
        Me.GroupBox46.Controls.Add(Me.ComboBox99)
        Me.GroupBox46.Controls.Add(Me.Label118)
        Me.GroupBox46.Controls.Add(Me.Label119)
        Me.GroupBox46.Controls.Add(Me.Label120)
        Me.GroupBox46.Controls.Add(Me.Label121)
        Me.GroupBox46.Controls.Add(Me.Label122)
        Me.GroupBox46.Controls.Add(Me.Label123)
        Me.GroupBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox46.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox46.TabIndex = 19
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "THEORY"
        '
        'ComboBox94
        '
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox94.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox94.TabIndex = 30
        '
        'ComboBox95
        '
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox95.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox95.TabIndex = 29
        '
        'ComboBox96
        '
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox96.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox96.TabIndex = 28
        '
        'ComboBox97
        '
        Me.ComboBox97.FormattingEnabled = True
        Me.ComboBox97.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox97.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox97.TabIndex = 27
        '
        'ComboBox98
        '
        Me.ComboBox98.FormattingEnabled = True
        Me.ComboBox98.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox98.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox98.TabIndex = 26
        '
        'ComboBox99
        '
        Me.ComboBox99.FormattingEnabled = True
        Me.ComboBox99.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox99.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox99.Name = "ComboBox99"
        Me.ComboBox99.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox99.TabIndex = 25
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(51, 298)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(74, 19)
        Me.Label118.TabIndex = 24
        Me.Label118.Text = "Label118"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(51, 246)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(74, 19)
        Me.Label119.TabIndex = 23
        Me.Label119.Text = "Label119"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(51, 193)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(74, 19)
        Me.Label120.TabIndex = 22
        Me.Label120.Text = "Label120"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(51, 142)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(74, 19)
        Me.Label121.TabIndex = 21
        Me.Label121.Text = "Label121"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(51, 93)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(74, 19)
        Me.Label122.TabIndex = 20
        Me.Label122.Text = "Label122"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(51, 42)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(74, 19)
        Me.Label123.TabIndex = 19
        Me.Label123.Text = "Label123"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.TextBox7)
        Me.GroupBox47.Controls.Add(Me.TextBox8)
        Me.GroupBox47.Controls.Add(Me.Label124)
        Me.GroupBox47.Controls.Add(Me.Label125)
        Me.GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox47.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox47.TabIndex = 24
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Clock Board"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(75, 54)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(108, 22)
        Me.TextBox7.TabIndex = 3
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(75, 21)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(108, 22)
        Me.TextBox8.TabIndex = 2
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(18, 54)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(39, 16)
        Me.Label124.TabIndex = 1
        Me.Label124.Text = "Date"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(17, 23)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(37, 16)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "Time"
        '
        'Button36
        '
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.Location = New System.Drawing.Point(1127, 544)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(72, 26)
        Me.Button36.TabIndex = 23
        Me.Button36.Text = "EXIT"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(1091, 338)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(131, 39)
        Me.Button37.TabIndex = 22
        Me.Button37.Text = "REFRESH"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button38.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button38.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(1091, 257)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(131, 39)
        Me.Button38.TabIndex = 21
        Me.Button38.Text = "CGCP"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.ComboBox100)
        Me.GroupBox48.Controls.Add(Me.Label126)
        Me.GroupBox48.Controls.Add(Me.ComboBox101)
        Me.GroupBox48.Controls.Add(Me.Label127)
        Me.GroupBox48.Controls.Add(Me.ComboBox102)
        Me.GroupBox48.Controls.Add(Me.Label128)
        Me.GroupBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox48.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox48.TabIndex = 20
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "PRACTICAL"
        '
        'ComboBox100
        '
        Me.ComboBox100.FormattingEnabled = True
        Me.ComboBox100.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox100.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox100.Name = "ComboBox100"
        Me.ComboBox100.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox100.TabIndex = 33
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(51, 148)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(74, 19)
        Me.Label126.TabIndex = 39
        Me.Label126.Text = "Label126"
        '
        'ComboBox101
        '
        Me.ComboBox101.FormattingEnabled = True
        Me.ComboBox101.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox101.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox101.Name = "ComboBox101"
        Me.ComboBox101.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox101.TabIndex = 32
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Location = New System.Drawing.Point(51, 95)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(74, 19)
        Me.Label127.TabIndex = 38
        Me.Label127.Text = "Label127"
        '
        'ComboBox102
        '
        Me.ComboBox102.FormattingEnabled = True
        Me.ComboBox102.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox102.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox102.Name = "ComboBox102"
        Me.ComboBox102.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox102.TabIndex = 31
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(51, 42)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(74, 19)
        Me.Label128.TabIndex = 37
        Me.Label128.Text = "Label128"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.ComboBox103)
        Me.GroupBox49.Controls.Add(Me.ComboBox104)
        Me.GroupBox49.Controls.Add(Me.ComboBox105)
        Me.GroupBox49.Controls.Add(Me.ComboBox106)
        Me.GroupBox49.Controls.Add(Me.ComboBox107)
        Me.GroupBox49.Controls.Add(Me.ComboBox108)
        Me.GroupBox49.Controls.Add(Me.Label129)
        Me.GroupBox49.Controls.Add(Me.Label130)
        Me.GroupBox49.Controls.Add(Me.Label131)
        Me.GroupBox49.Controls.Add(Me.Label132)
        Me.GroupBox49.Controls.Add(Me.Label133)
        Me.GroupBox49.Controls.Add(Me.Label134)
        Me.GroupBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox49.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox49.TabIndex = 19
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "THEORY"
        '
        'ComboBox103
        '
        Me.ComboBox103.FormattingEnabled = True
        Me.ComboBox103.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox103.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox103.Name = "ComboBox103"
        Me.ComboBox103.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox103.TabIndex = 30
        '
        'ComboBox104
        '
        Me.ComboBox104.FormattingEnabled = True
        Me.ComboBox104.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox104.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox104.Name = "ComboBox104"
        Me.ComboBox104.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox104.TabIndex = 29
        '
        'ComboBox105
        '
        Me.ComboBox105.FormattingEnabled = True
        Me.ComboBox105.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox105.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox105.Name = "ComboBox105"
        Me.ComboBox105.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox105.TabIndex = 28
        '
        'ComboBox106
        '
        Me.ComboBox106.FormattingEnabled = True
        Me.ComboBox106.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox106.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox106.Name = "ComboBox106"
        Me.ComboBox106.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox106.TabIndex = 27
        '
        'ComboBox107
        '
        Me.ComboBox107.FormattingEnabled = True
        Me.ComboBox107.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox107.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox107.Name = "ComboBox107"
        Me.ComboBox107.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox107.TabIndex = 26
        '
        'ComboBox108
        '
        Me.ComboBox108.FormattingEnabled = True
        Me.ComboBox108.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox108.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox108.Name = "ComboBox108"
        Me.ComboBox108.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox108.TabIndex = 25
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(51, 298)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(74, 19)
        Me.Label129.TabIndex = 24
        Me.Label129.Text = "Label129"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(51, 246)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(74, 19)
        Me.Label130.TabIndex = 23
        Me.Label130.Text = "Label130"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(51, 193)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(74, 19)
        Me.Label131.TabIndex = 22
        Me.Label131.Text = "Label131"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(51, 142)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(74, 19)
        Me.Label132.TabIndex = 21
        Me.Label132.Text = "Label132"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(51, 93)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(74, 19)
        Me.Label133.TabIndex = 20
        Me.Label133.Text = "Label133"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(51, 42)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(74, 19)
        Me.Label134.TabIndex = 19
        Me.Label134.Text = "Label134"
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.TextBox9)
        Me.GroupBox50.Controls.Add(Me.TextBox10)
        Me.GroupBox50.Controls.Add(Me.Label135)
        Me.GroupBox50.Controls.Add(Me.Label136)
        Me.GroupBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox50.TabIndex = 24
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Clock Board"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(75, 54)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(108, 22)
        Me.TextBox9.TabIndex = 3
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(75, 21)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(108, 22)
        Me.TextBox10.TabIndex = 2
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(18, 54)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(39, 16)
        Me.Label135.TabIndex = 1
        Me.Label135.Text = "Date"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(17, 23)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(37, 16)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Time"
        '
        'Button39
        '
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Location = New System.Drawing.Point(1127, 544)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(72, 26)
        Me.Button39.TabIndex = 23
        Me.Button39.Text = "EXIT"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(1091, 338)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(131, 39)
        Me.Button40.TabIndex = 22
        Me.Button40.Text = "REFRESH"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button41.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button41.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(1091, 257)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(131, 39)
        Me.Button41.TabIndex = 21
        Me.Button41.Text = "CGCP"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.ComboBox109)
        Me.GroupBox51.Controls.Add(Me.Label137)
        Me.GroupBox51.Controls.Add(Me.ComboBox110)
        Me.GroupBox51.Controls.Add(Me.Label138)
        Me.GroupBox51.Controls.Add(Me.ComboBox111)
        Me.GroupBox51.Controls.Add(Me.Label139)
        Me.GroupBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox51.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox51.TabIndex = 20
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "PRACTICAL"
        '
        'ComboBox109
        '
        Me.ComboBox109.FormattingEnabled = True
        Me.ComboBox109.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox109.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox109.Name = "ComboBox109"
        Me.ComboBox109.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox109.TabIndex = 33
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(51, 148)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(74, 19)
        Me.Label137.TabIndex = 39
        Me.Label137.Text = "Label137"
        '
        'ComboBox110
        '
        Me.ComboBox110.FormattingEnabled = True
        Me.ComboBox110.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox110.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox110.Name = "ComboBox110"
        Me.ComboBox110.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox110.TabIndex = 32
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Location = New System.Drawing.Point(51, 95)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(74, 19)
        Me.Label138.TabIndex = 38
        Me.Label138.Text = "Label138"
        '
        'ComboBox111
        '
        Me.ComboBox111.FormattingEnabled = True
        Me.ComboBox111.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox111.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox111.Name = "ComboBox111"
        Me.ComboBox111.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox111.TabIndex = 31
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(51, 42)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(74, 19)
        Me.Label139.TabIndex = 37
        Me.Label139.Text = "Label139"
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.ComboBox112)
        Me.GroupBox52.Controls.Add(Me.ComboBox113)
        Me.GroupBox52.Controls.Add(Me.ComboBox114)
        Me.GroupBox52.Controls.Add(Me.ComboBox115)
        Me.GroupBox52.Controls.Add(Me.ComboBox116)
        Me.GroupBox52.Controls.Add(Me.ComboBox117)
        Me.GroupBox52.Controls.Add(Me.Label140)
        Me.GroupBox52.Controls.Add(Me.Label141)
        Me.GroupBox52.Controls.Add(Me.Label142)
        Me.GroupBox52.Controls.Add(Me.Label143)
        Me.GroupBox52.Controls.Add(Me.Label144)
        Me.GroupBox52.Controls.Add(Me.Label145)
        Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox52.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox52.TabIndex = 19
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "THEORY"
        '
        'ComboBox112
        '
        Me.ComboBox112.FormattingEnabled = True
        Me.ComboBox112.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox112.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox112.Name = "ComboBox112"
        Me.ComboBox112.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox112.TabIndex = 30
        '
        'ComboBox113
        '
        Me.ComboBox113.FormattingEnabled = True
        Me.ComboBox113.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox113.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox113.Name = "ComboBox113"
        Me.ComboBox113.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox113.TabIndex = 29
        '
        'ComboBox114
        '
        Me.ComboBox114.FormattingEnabled = True
        Me.ComboBox114.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox114.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox114.Name = "ComboBox114"
        Me.ComboBox114.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox114.TabIndex = 28
        '
        'ComboBox115
        '
        Me.ComboBox115.FormattingEnabled = True
        Me.ComboBox115.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox115.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox115.Name = "ComboBox115"
        Me.ComboBox115.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox115.TabIndex = 27
        '
        'ComboBox116
        '
        Me.ComboBox116.FormattingEnabled = True
        Me.ComboBox116.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox116.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox116.Name = "ComboBox116"
        Me.ComboBox116.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox116.TabIndex = 26
        '
        'ComboBox117
        '
        Me.ComboBox117.FormattingEnabled = True
        Me.ComboBox117.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox117.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox117.Name = "ComboBox117"
        Me.ComboBox117.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox117.TabIndex = 25
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(51, 298)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(74, 19)
        Me.Label140.TabIndex = 24
        Me.Label140.Text = "Label140"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(51, 246)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(74, 19)
        Me.Label141.TabIndex = 23
        Me.Label141.Text = "Label141"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(51, 193)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(74, 19)
        Me.Label142.TabIndex = 22
        Me.Label142.Text = "Label142"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(51, 142)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(74, 19)
        Me.Label143.TabIndex = 21
        Me.Label143.Text = "Label143"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(51, 93)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(74, 19)
        Me.Label144.TabIndex = 20
        Me.Label144.Text = "Label144"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(51, 42)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(74, 19)
        Me.Label145.TabIndex = 19
        Me.Label145.Text = "Label145"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Controls.Add(Me.TabPage19)
        Me.TabControl1.Controls.Add(Me.TabPage20)
        Me.TabControl1.Controls.Add(Me.TabPage21)
        Me.TabControl1.Controls.Add(Me.TabPage22)
        Me.TabControl1.Location = New System.Drawing.Point(3, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1352, 641)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage15.Controls.Add(Me.GroupBox60)
        Me.TabPage15.Controls.Add(Me.Button42)
        Me.TabPage15.Controls.Add(Me.Button43)
        Me.TabPage15.Controls.Add(Me.Button44)
        Me.TabPage15.Controls.Add(Me.GroupBox61)
        Me.TabPage15.Controls.Add(Me.GroupBox62)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "SEM-1"
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.TextBox25)
        Me.GroupBox60.Controls.Add(Me.TextBox26)
        Me.GroupBox60.Controls.Add(Me.Label160)
        Me.GroupBox60.Controls.Add(Me.Label161)
        Me.GroupBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox60.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox60.TabIndex = 24
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Clock Board"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(75, 54)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(108, 22)
        Me.TextBox25.TabIndex = 3
        '
        'TextBox26
        '
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(75, 21)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(108, 22)
        Me.TextBox26.TabIndex = 2
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(18, 54)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(39, 16)
        Me.Label160.TabIndex = 1
        Me.Label160.Text = "Date"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(17, 23)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(37, 16)
        Me.Label161.TabIndex = 0
        Me.Label161.Text = "Time"
        '
        'Button42
        '
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.Location = New System.Drawing.Point(1127, 544)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(72, 26)
        Me.Button42.TabIndex = 23
        Me.Button42.Text = "EXIT"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(1091, 338)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(131, 39)
        Me.Button43.TabIndex = 22
        Me.Button43.Text = "REFRESH"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button44.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button44.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(1091, 257)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(131, 39)
        Me.Button44.TabIndex = 21
        Me.Button44.Text = "CGCP"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.ComboBox118)
        Me.GroupBox61.Controls.Add(Me.Label162)
        Me.GroupBox61.Controls.Add(Me.ComboBox119)
        Me.GroupBox61.Controls.Add(Me.Label163)
        Me.GroupBox61.Controls.Add(Me.ComboBox120)
        Me.GroupBox61.Controls.Add(Me.Label164)
        Me.GroupBox61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox61.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox61.TabIndex = 20
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "PRACTICAL"
        '
        'ComboBox118
        '
        Me.ComboBox118.FormattingEnabled = True
        Me.ComboBox118.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox118.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox118.Name = "ComboBox118"
        Me.ComboBox118.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox118.TabIndex = 33
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(51, 148)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(74, 19)
        Me.Label162.TabIndex = 39
        Me.Label162.Text = "Label162"
        '
        'ComboBox119
        '
        Me.ComboBox119.FormattingEnabled = True
        Me.ComboBox119.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox119.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox119.Name = "ComboBox119"
        Me.ComboBox119.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox119.TabIndex = 32
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(51, 95)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(74, 19)
        Me.Label163.TabIndex = 38
        Me.Label163.Text = "Label163"
        '
        'ComboBox120
        '
        Me.ComboBox120.FormattingEnabled = True
        Me.ComboBox120.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox120.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox120.Name = "ComboBox120"
        Me.ComboBox120.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox120.TabIndex = 31
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(51, 42)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(74, 19)
        Me.Label164.TabIndex = 37
        Me.Label164.Text = "Label164"
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.ComboBox121)
        Me.GroupBox62.Controls.Add(Me.ComboBox122)
        Me.GroupBox62.Controls.Add(Me.ComboBox123)
        Me.GroupBox62.Controls.Add(Me.ComboBox124)
        Me.GroupBox62.Controls.Add(Me.ComboBox125)
        Me.GroupBox62.Controls.Add(Me.ComboBox126)
        Me.GroupBox62.Controls.Add(Me.Label165)
        Me.GroupBox62.Controls.Add(Me.Label166)
        Me.GroupBox62.Controls.Add(Me.Label167)
        Me.GroupBox62.Controls.Add(Me.Label168)
        Me.GroupBox62.Controls.Add(Me.Label169)
        Me.GroupBox62.Controls.Add(Me.Label170)
        Me.GroupBox62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox62.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox62.TabIndex = 19
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "GroupBox62"
        '
        'ComboBox121
        '
        Me.ComboBox121.FormattingEnabled = True
        Me.ComboBox121.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox121.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox121.Name = "ComboBox121"
        Me.ComboBox121.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox121.TabIndex = 30
        '
        'ComboBox122
        '
        Me.ComboBox122.FormattingEnabled = True
        Me.ComboBox122.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox122.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox122.Name = "ComboBox122"
        Me.ComboBox122.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox122.TabIndex = 29
        '
        'ComboBox123
        '
        Me.ComboBox123.FormattingEnabled = True
        Me.ComboBox123.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox123.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox123.Name = "ComboBox123"
        Me.ComboBox123.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox123.TabIndex = 28
        '
        'ComboBox124
        '
        Me.ComboBox124.FormattingEnabled = True
        Me.ComboBox124.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox124.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox124.Name = "ComboBox124"
        Me.ComboBox124.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox124.TabIndex = 27
        '
        'ComboBox125
        '
        Me.ComboBox125.FormattingEnabled = True
    End Sub

End Class
