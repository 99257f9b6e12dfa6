Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ComboBox39
        '
        Me.ComboBox39.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox39.TabIndex = 31
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(51, 42)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(211, 19)
        Me.Label65.TabIndex = 37
        Me.Label65.Text = "7  EC1208 Digital Laboratory"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.ComboBox40)
        Me.GroupBox35.Controls.Add(Me.ComboBox41)
        Me.GroupBox35.Controls.Add(Me.ComboBox42)
        Me.GroupBox35.Controls.Add(Me.ComboBox43)
        Me.GroupBox35.Controls.Add(Me.ComboBox44)
        Me.GroupBox35.Controls.Add(Me.ComboBox45)
        Me.GroupBox35.Controls.Add(Me.Label66)
        Me.GroupBox35.Controls.Add(Me.Label67)
        Me.GroupBox35.Controls.Add(Me.Label68)
        Me.GroupBox35.Controls.Add(Me.Label69)
        Me.GroupBox35.Controls.Add(Me.Label70)
        Me.GroupBox35.Controls.Add(Me.Label71)
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox35.TabIndex = 19
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "THEORY"
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox40.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox40.TabIndex = 30
        '
        'ComboBox41
        '
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox41.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox41.TabIndex = 29
        '
        'ComboBox42
        '
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox42.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox42.TabIndex = 28
        '
        'ComboBox43
        '
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox43.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox43.TabIndex = 27
        '
        'ComboBox44
        '
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox44.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox44.TabIndex = 26
        '
        'ComboBox45
        '
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox45.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox45.TabIndex = 25
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(51, 298)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(359, 19)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "6  HS1201 Environmental Science and Engineering"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(51, 246)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(322, 19)
        Me.Label67.TabIndex = 23
        Me.Label67.Text = "5  EC1207 Analog and Digital Communication"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(51, 193)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(289, 19)
        Me.Label68.TabIndex = 22
        Me.Label68.Text = "4  CS1202 Object Oriented Programming"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(51, 142)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(341, 19)
        Me.Label69.TabIndex = 21
        Me.Label69.Text = "3  EC1206 Digital Principles and Systems Design"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(51, 93)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(191, 19)
        Me.Label70.TabIndex = 20
        Me.Label70.Text = "2  CS1201 Data Structures"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(51, 42)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(404, 19)
        Me.Label71.TabIndex = 19
        Me.Label71.Text = "1  MA1201 Transforms and Partial Differential Equations"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage9.Controls.Add(Me.GroupBox36)
        Me.TabPage9.Controls.Add(Me.Button18)
        Me.TabPage9.Controls.Add(Me.Button19)
        Me.TabPage9.Controls.Add(Me.Button20)
        Me.TabPage9.Controls.Add(Me.GroupBox37)
        Me.TabPage9.Controls.Add(Me.GroupBox38)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage9.TabIndex = 3
        Me.TabPage9.Text = "SEM-4"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.TextBox15)
        Me.GroupBox36.Controls.Add(Me.TextBox16)
        Me.GroupBox36.Controls.Add(Me.Label72)
        Me.GroupBox36.Controls.Add(Me.Label73)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox36.TabIndex = 25
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Clock Board"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(75, 54)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(78, 22)
        Me.TextBox15.TabIndex = 3
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(75, 21)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(78, 22)
        Me.TextBox16.TabIndex = 2
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(18, 54)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(39, 16)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "Date"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(17, 23)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(37, 16)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Time"
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Location = New System.Drawing.Point(1127, 544)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(72, 26)
        Me.Button18.TabIndex = 23
        Me.Button18.Text = "EXIT"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(1091, 338)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(131, 39)
        Me.Button19.TabIndex = 22
        Me.Button19.Text = "REFRESH"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button20.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(1091, 257)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(131, 39)
        Me.Button20.TabIndex = 21
        Me.Button20.Text = "GPA"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.ComboBox46)
        Me.GroupBox37.Controls.Add(Me.Label74)
        Me.GroupBox37.Controls.Add(Me.ComboBox47)
        Me.GroupBox37.Controls.Add(Me.Label75)
        Me.GroupBox37.Controls.Add(Me.ComboBox48)
        Me.GroupBox37.Controls.Add(Me.Label76)
        Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox37.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox37.TabIndex = 20
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "PRACTICAL"
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox46.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox46.TabIndex = 33
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(51, 148)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(284, 19)
        Me.Label74.TabIndex = 39
        Me.Label74.Text = "9  EC1258 Microprocessors Laboratory"
        '
        'ComboBox47
        '
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox47.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox47.TabIndex = 32
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(51, 95)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(383, 19)
        Me.Label75.TabIndex = 38
        Me.Label75.Text = "8  CS1256 Database Management Systems Laboratory"
        '
        'ComboBox48
        '
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox48.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox48.TabIndex = 31
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(51, 42)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(294, 19)
        Me.Label76.TabIndex = 37
        Me.Label76.Text = "7  CS1255 Operating Systems Laboratory"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.ComboBox49)
        Me.GroupBox38.Controls.Add(Me.ComboBox50)
        Me.GroupBox38.Controls.Add(Me.ComboBox51)
        Me.GroupBox38.Controls.Add(Me.ComboBox52)
        Me.GroupBox38.Controls.Add(Me.ComboBox53)
        Me.GroupBox38.Controls.Add(Me.ComboBox54)
        Me.GroupBox38.Controls.Add(Me.Label77)
        Me.GroupBox38.Controls.Add(Me.Label78)
        Me.GroupBox38.Controls.Add(Me.Label79)
        Me.GroupBox38.Controls.Add(Me.Label80)
        Me.GroupBox38.Controls.Add(Me.Label81)
        Me.GroupBox38.Controls.Add(Me.Label82)
        Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox38.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox38.TabIndex = 19
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "THEORY"
        '
        'ComboBox49
        '
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox49.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox49.TabIndex = 30
        '
        'ComboBox50
        '
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox50.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox50.TabIndex = 29
        '
        'ComboBox51
        '
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox51.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox51.TabIndex = 28
        '
        'ComboBox52
        '
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox52.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox52.TabIndex = 27
        '
        'ComboBox53
        '
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox53.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox53.TabIndex = 26
        '
        'ComboBox54
        '
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox54.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox54.TabIndex = 25
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(51, 298)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(300, 19)
        Me.Label77.TabIndex = 24
        Me.Label77.Text = "6  CS1254 Database Management Systems"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(51, 246)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(211, 19)
        Me.Label78.TabIndex = 23
        Me.Label78.Text = "5  CS1253 Operating Systems"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(51, 193)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(364, 19)
        Me.Label79.TabIndex = 22
        Me.Label79.Text = "4  CS1252 Computer Organization and Architecture"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(51, 142)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(351, 19)
        Me.Label80.TabIndex = 21
        Me.Label80.Text = "3  EC1257 Microprocessors and Microcontrollers"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(51, 93)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(319, 19)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "2  CS1251 Design and Analysis of Algorithms"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(51, 42)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(318, 19)
        Me.Label82.TabIndex = 19
        Me.Label82.Text = "1  MA1252 Probability and Queueing Theory"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage10.Controls.Add(Me.GroupBox39)
        Me.TabPage10.Controls.Add(Me.Button21)
        Me.TabPage10.Controls.Add(Me.Button22)
        Me.TabPage10.Controls.Add(Me.Button23)
        Me.TabPage10.Controls.Add(Me.GroupBox40)
        Me.TabPage10.Controls.Add(Me.GroupBox41)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage10.TabIndex = 4
        Me.TabPage10.Text = "SEM-5"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.TextBox17)
        Me.GroupBox39.Controls.Add(Me.TextBox18)
        Me.GroupBox39.Controls.Add(Me.Label83)
        Me.GroupBox39.Controls.Add(Me.Label84)
        Me.GroupBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox39.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox39.TabIndex = 25
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Clock Board"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(75, 54)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(78, 22)
        Me.TextBox17.TabIndex = 3
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(75, 21)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(78, 22)
        Me.TextBox18.TabIndex = 2
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(18, 54)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(39, 16)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "Date"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(17, 23)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(37, 16)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Time"
        '
        'Button21
        '
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Location = New System.Drawing.Point(1127, 544)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(72, 26)
        Me.Button21.TabIndex = 23
        Me.Button21.Text = "EXIT"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(1091, 338)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(131, 39)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "REFRESH"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button23.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button23.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(1091, 257)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(131, 39)
        Me.Button23.TabIndex = 21
        Me.Button23.Text = "GPA"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.ComboBox55)
        Me.GroupBox40.Controls.Add(Me.Label85)
        Me.GroupBox40.Controls.Add(Me.ComboBox56)
        Me.GroupBox40.Controls.Add(Me.Label86)
        Me.GroupBox40.Controls.Add(Me.ComboBox57)
        Me.GroupBox40.Controls.Add(Me.Label87)
        Me.GroupBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox40.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox40.TabIndex = 20
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "PRACTICAL"
        '
        'ComboBox55
        '
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox55.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox55.TabIndex = 33
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(51, 148)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(307, 19)
        Me.Label85.TabIndex = 39
        Me.Label85.Text = "9  CS1308 Visual Programming Laboratory"
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox56.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox56.TabIndex = 32
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(51, 95)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(281, 19)
        Me.Label86.TabIndex = 38
        Me.Label86.Text = "8  CS1307 System Software Laboratory"
        '
        'ComboBox57
        '
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox57.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox57.TabIndex = 31
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(51, 42)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(233, 19)
        Me.Label87.TabIndex = 37
        Me.Label87.Text = "7  CS1306 Networks Laboratory"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.ComboBox58)
        Me.GroupBox41.Controls.Add(Me.ComboBox59)
        Me.GroupBox41.Controls.Add(Me.ComboBox60)
        Me.GroupBox41.Controls.Add(Me.ComboBox61)
        Me.GroupBox41.Controls.Add(Me.ComboBox62)
        Me.GroupBox41.Controls.Add(Me.ComboBox63)
        Me.GroupBox41.Controls.Add(Me.Label88)
        Me.GroupBox41.Controls.Add(Me.Label89)
        Me.GroupBox41.Controls.Add(Me.Label90)
        Me.GroupBox41.Controls.Add(Me.Label91)
        Me.GroupBox41.Controls.Add(Me.Label92)
        Me.GroupBox41.Controls.Add(Me.Label93)
        Me.GroupBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox41.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox41.TabIndex = 19
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "THEORY"
        '
        'ComboBox58
        '
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox58.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox58.TabIndex = 30
        '
        'ComboBox59
        '
        Me.ComboBox59.FormattingEnabled = True
        Me.ComboBox59.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox59.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox59.TabIndex = 29
        '
        'ComboBox60
        '
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox60.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox60.TabIndex = 28
        '
        'ComboBox61
        '
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox61.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox61.TabIndex = 27
        '
        'ComboBox62
        '
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox62.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox62.TabIndex = 26
        '
        'ComboBox63
        '
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox63.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox63.TabIndex = 25
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(51, 298)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(224, 19)
        Me.Label88.TabIndex = 24
        Me.Label88.Text = "6  CS1305 Visual Programming"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(51, 246)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(198, 19)
        Me.Label89.TabIndex = 23
        Me.Label89.Text = "5  CS1304 System Software"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(51, 193)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(244, 19)
        Me.Label90.TabIndex = 22
        Me.Label90.Text = "4  CS1303 Theory of Computation"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(51, 142)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(223, 19)
        Me.Label91.TabIndex = 21
        Me.Label91.Text = "3  CS1302 Computer Networks"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(51, 93)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(232, 19)
        Me.Label92.TabIndex = 20
        Me.Label92.Text = "2  CS1301 Software Engineering"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(51, 42)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(237, 19)
        Me.Label93.TabIndex = 19
        Me.Label93.Text = "1  MA1301 Discrete Mathematics"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage11.Controls.Add(Me.GroupBox42)
        Me.TabPage11.Controls.Add(Me.Button24)
        Me.TabPage11.Controls.Add(Me.Button25)
        Me.TabPage11.Controls.Add(Me.Button26)
        Me.TabPage11.Controls.Add(Me.GroupBox43)
        Me.TabPage11.Controls.Add(Me.GroupBox53)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage11.TabIndex = 5
        Me.TabPage11.Text = "SEM-6"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.TextBox19)
        Me.GroupBox42.Controls.Add(Me.TextBox20)
        Me.GroupBox42.Controls.Add(Me.Label94)
        Me.GroupBox42.Controls.Add(Me.Label95)
        Me.GroupBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox42.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox42.TabIndex = 25
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Clock Board"
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(75, 54)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(78, 22)
        Me.TextBox19.TabIndex = 3
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(75, 21)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(78, 22)
        Me.TextBox20.TabIndex = 2
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(18, 54)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(39, 16)
        Me.Label94.TabIndex = 1
        Me.Label94.Text = "Date"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(17, 23)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(37, 16)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Time"
        '
        'Button24
        '
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.Location = New System.Drawing.Point(1127, 544)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(72, 26)
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "EXIT"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(1091, 338)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(131, 39)
        Me.Button25.TabIndex = 22
        Me.Button25.Text = "REFRESH"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button26.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(1091, 257)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(131, 39)
        Me.Button26.TabIndex = 21
        Me.Button26.Text = "GPA"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.ComboBox64)
        Me.GroupBox43.Controls.Add(Me.Label96)
        Me.GroupBox43.Controls.Add(Me.ComboBox65)
        Me.GroupBox43.Controls.Add(Me.Label97)
        Me.GroupBox43.Controls.Add(Me.ComboBox66)
        Me.GroupBox43.Controls.Add(Me.Label98)
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox43.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox43.TabIndex = 20
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "PRACTICAL"
        '
        'ComboBox64
        '
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox64.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox64.TabIndex = 33
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(51, 148)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(376, 19)
        Me.Label96.TabIndex = 39
        Me.Label96.Text = "9  HS1301 Communication and Soft Skills Laboratory"
        '
        'ComboBox65
        '
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox65.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox65.TabIndex = 32
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(51, 95)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(338, 19)
        Me.Label97.TabIndex = 38
        Me.Label97.Text = "8  CS1357 Graphics and Multimedia Laboratory"
        '
        'ComboBox66
        '
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox66.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox66.TabIndex = 31
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(51, 42)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(280, 19)
        Me.Label98.TabIndex = 37
        Me.Label98.Text = "7  CS1356 Compiler Design Laboratory"
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.ComboBox67)
        Me.GroupBox53.Controls.Add(Me.ComboBox68)
        Me.GroupBox53.Controls.Add(Me.ComboBox69)
        Me.GroupBox53.Controls.Add(Me.ComboBox70)
        Me.GroupBox53.Controls.Add(Me.ComboBox71)
        Me.GroupBox53.Controls.Add(Me.ComboBox72)
        Me.GroupBox53.Controls.Add(Me.Label99)
        Me.GroupBox53.Controls.Add(Me.Label100)
        Me.GroupBox53.Controls.Add(Me.Label101)
        Me.GroupBox53.Controls.Add(Me.Label102)
        Me.GroupBox53.Controls.Add(Me.Label103)
        Me.GroupBox53.Controls.Add(Me.Label104)
        Me.GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox53.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox53.TabIndex = 19
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "THEORY"
        '
        'ComboBox67
        '
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox67.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox67.TabIndex = 30
        '
        'ComboBox68
        '
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox68.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox68.TabIndex = 29
        '
        'ComboBox69
        '
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox69.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox69.TabIndex = 28
        '
        'ComboBox70
        '
        Me.ComboBox70.FormattingEnabled = True
    End Sub
End Class
