Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(51, 93)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(74, 19)
        Me.Label202.TabIndex = 20
        Me.Label202.Text = "Label202"
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(51, 42)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(74, 19)
        Me.Label203.TabIndex = 19
        Me.Label203.Text = "Label203"
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage19.Controls.Add(Me.GroupBox72)
        Me.TabPage19.Controls.Add(Me.Button54)
        Me.TabPage19.Controls.Add(Me.Button55)
        Me.TabPage19.Controls.Add(Me.Button56)
        Me.TabPage19.Controls.Add(Me.GroupBox73)
        Me.TabPage19.Controls.Add(Me.GroupBox74)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage19.TabIndex = 4
        Me.TabPage19.Text = "SEM-5"
        '
        'GroupBox72
        '
        Me.GroupBox72.Controls.Add(Me.TextBox33)
        Me.GroupBox72.Controls.Add(Me.TextBox34)
        Me.GroupBox72.Controls.Add(Me.Label204)
        Me.GroupBox72.Controls.Add(Me.Label205)
        Me.GroupBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox72.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox72.TabIndex = 24
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "Clock Board"
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(75, 54)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(108, 22)
        Me.TextBox33.TabIndex = 3
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(75, 21)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(108, 22)
        Me.TextBox34.TabIndex = 2
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(18, 54)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(39, 16)
        Me.Label204.TabIndex = 1
        Me.Label204.Text = "Date"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(17, 23)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(37, 16)
        Me.Label205.TabIndex = 0
        Me.Label205.Text = "Time"
        '
        'Button54
        '
        Me.Button54.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button54.Location = New System.Drawing.Point(1127, 544)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(72, 26)
        Me.Button54.TabIndex = 23
        Me.Button54.Text = "EXIT"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button55.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(1091, 338)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(131, 39)
        Me.Button55.TabIndex = 22
        Me.Button55.Text = "REFRESH"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button56.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button56.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button56.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(1091, 257)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(131, 39)
        Me.Button56.TabIndex = 21
        Me.Button56.Text = "CGCP"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'GroupBox73
        '
        Me.GroupBox73.Controls.Add(Me.ComboBox154)
        Me.GroupBox73.Controls.Add(Me.Label206)
        Me.GroupBox73.Controls.Add(Me.ComboBox155)
        Me.GroupBox73.Controls.Add(Me.Label207)
        Me.GroupBox73.Controls.Add(Me.ComboBox156)
        Me.GroupBox73.Controls.Add(Me.Label208)
        Me.GroupBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox73.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox73.Name = "GroupBox73"
        Me.GroupBox73.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox73.TabIndex = 20
        Me.GroupBox73.TabStop = False
        Me.GroupBox73.Text = "PRACTICAL"
        '
        'ComboBox154
        '
        Me.ComboBox154.FormattingEnabled = True
        Me.ComboBox154.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox154.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox154.Name = "ComboBox154"
        Me.ComboBox154.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox154.TabIndex = 33
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(51, 148)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(74, 19)
        Me.Label206.TabIndex = 39
        Me.Label206.Text = "Label206"
        '
        'ComboBox155
        '
        Me.ComboBox155.FormattingEnabled = True
        Me.ComboBox155.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox155.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox155.Name = "ComboBox155"
        Me.ComboBox155.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox155.TabIndex = 32
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Location = New System.Drawing.Point(51, 95)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(74, 19)
        Me.Label207.TabIndex = 38
        Me.Label207.Text = "Label207"
        '
        'ComboBox156
        '
        Me.ComboBox156.FormattingEnabled = True
        Me.ComboBox156.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox156.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox156.Name = "ComboBox156"
        Me.ComboBox156.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox156.TabIndex = 31
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.Location = New System.Drawing.Point(51, 42)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(74, 19)
        Me.Label208.TabIndex = 37
        Me.Label208.Text = "Label208"
        '
        'GroupBox74
        '
        Me.GroupBox74.Controls.Add(Me.ComboBox157)
        Me.GroupBox74.Controls.Add(Me.ComboBox158)
        Me.GroupBox74.Controls.Add(Me.ComboBox159)
        Me.GroupBox74.Controls.Add(Me.ComboBox160)
        Me.GroupBox74.Controls.Add(Me.ComboBox161)
        Me.GroupBox74.Controls.Add(Me.ComboBox162)
        Me.GroupBox74.Controls.Add(Me.Label209)
        Me.GroupBox74.Controls.Add(Me.Label210)
        Me.GroupBox74.Controls.Add(Me.Label211)
        Me.GroupBox74.Controls.Add(Me.Label212)
        Me.GroupBox74.Controls.Add(Me.Label213)
        Me.GroupBox74.Controls.Add(Me.Label214)
        Me.GroupBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox74.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox74.Name = "GroupBox74"
        Me.GroupBox74.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox74.TabIndex = 19
        Me.GroupBox74.TabStop = False
        Me.GroupBox74.Text = "THEORY"
        '
        'ComboBox157
        '
        Me.ComboBox157.FormattingEnabled = True
        Me.ComboBox157.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox157.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox157.Name = "ComboBox157"
        Me.ComboBox157.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox157.TabIndex = 30
        '
        'ComboBox158
        '
        Me.ComboBox158.FormattingEnabled = True
        Me.ComboBox158.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox158.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox158.Name = "ComboBox158"
        Me.ComboBox158.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox158.TabIndex = 29
        '
        'ComboBox159
        '
        Me.ComboBox159.FormattingEnabled = True
        Me.ComboBox159.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox159.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox159.Name = "ComboBox159"
        Me.ComboBox159.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox159.TabIndex = 28
        '
        'ComboBox160
        '
        Me.ComboBox160.FormattingEnabled = True
        Me.ComboBox160.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox160.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox160.Name = "ComboBox160"
        Me.ComboBox160.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox160.TabIndex = 27
        '
        'ComboBox161
        '
        Me.ComboBox161.FormattingEnabled = True
        Me.ComboBox161.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox161.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox161.Name = "ComboBox161"
        Me.ComboBox161.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox161.TabIndex = 26
        '
        'ComboBox162
        '
        Me.ComboBox162.FormattingEnabled = True
        Me.ComboBox162.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox162.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox162.Name = "ComboBox162"
        Me.ComboBox162.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox162.TabIndex = 25
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(51, 298)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(74, 19)
        Me.Label209.TabIndex = 24
        Me.Label209.Text = "Label209"
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.Location = New System.Drawing.Point(51, 246)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(74, 19)
        Me.Label210.TabIndex = 23
        Me.Label210.Text = "Label210"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(51, 193)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(74, 19)
        Me.Label211.TabIndex = 22
        Me.Label211.Text = "Label211"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(51, 142)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(74, 19)
        Me.Label212.TabIndex = 21
        Me.Label212.Text = "Label212"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(51, 93)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(74, 19)
        Me.Label213.TabIndex = 20
        Me.Label213.Text = "Label213"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.Location = New System.Drawing.Point(51, 42)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(74, 19)
        Me.Label214.TabIndex = 19
        Me.Label214.Text = "Label214"
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage20.Controls.Add(Me.GroupBox75)
        Me.TabPage20.Controls.Add(Me.Button57)
        Me.TabPage20.Controls.Add(Me.Button58)
        Me.TabPage20.Controls.Add(Me.Button59)
        Me.TabPage20.Controls.Add(Me.GroupBox76)
        Me.TabPage20.Controls.Add(Me.GroupBox77)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage20.TabIndex = 5
        Me.TabPage20.Text = "SEM-6"
        '
        'GroupBox75
        '
        Me.GroupBox75.Controls.Add(Me.TextBox35)
        Me.GroupBox75.Controls.Add(Me.TextBox36)
        Me.GroupBox75.Controls.Add(Me.Label215)
        Me.GroupBox75.Controls.Add(Me.Label216)
        Me.GroupBox75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox75.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox75.Name = "GroupBox75"
        Me.GroupBox75.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox75.TabIndex = 24
        Me.GroupBox75.TabStop = False
        Me.GroupBox75.Text = "Clock Board"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(75, 54)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(108, 22)
        Me.TextBox35.TabIndex = 3
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(75, 21)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(108, 22)
        Me.TextBox36.TabIndex = 2
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(18, 54)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(39, 16)
        Me.Label215.TabIndex = 1
        Me.Label215.Text = "Date"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.Location = New System.Drawing.Point(17, 23)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(37, 16)
        Me.Label216.TabIndex = 0
        Me.Label216.Text = "Time"
        '
        'Button57
        '
        Me.Button57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button57.Location = New System.Drawing.Point(1127, 544)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(72, 26)
        Me.Button57.TabIndex = 23
        Me.Button57.Text = "EXIT"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button58.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(1091, 338)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(131, 39)
        Me.Button58.TabIndex = 22
        Me.Button58.Text = "REFRESH"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button59.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button59.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button59.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.Location = New System.Drawing.Point(1091, 257)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(131, 39)
        Me.Button59.TabIndex = 21
        Me.Button59.Text = "CGCP"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'GroupBox76
        '
        Me.GroupBox76.Controls.Add(Me.ComboBox163)
        Me.GroupBox76.Controls.Add(Me.Label217)
        Me.GroupBox76.Controls.Add(Me.ComboBox164)
        Me.GroupBox76.Controls.Add(Me.Label218)
        Me.GroupBox76.Controls.Add(Me.ComboBox165)
        Me.GroupBox76.Controls.Add(Me.Label219)
        Me.GroupBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox76.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox76.Name = "GroupBox76"
        Me.GroupBox76.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox76.TabIndex = 20
        Me.GroupBox76.TabStop = False
        Me.GroupBox76.Text = "PRACTICAL"
        '
        'ComboBox163
        '
        Me.ComboBox163.FormattingEnabled = True
        Me.ComboBox163.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox163.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox163.Name = "ComboBox163"
        Me.ComboBox163.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox163.TabIndex = 33
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(51, 148)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(74, 19)
        Me.Label217.TabIndex = 39
        Me.Label217.Text = "Label217"
        '
        'ComboBox164
        '
        Me.ComboBox164.FormattingEnabled = True
        Me.ComboBox164.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox164.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox164.Name = "ComboBox164"
        Me.ComboBox164.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox164.TabIndex = 32
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Black
        Me.Label218.Location = New System.Drawing.Point(51, 95)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(74, 19)
        Me.Label218.TabIndex = 38
        Me.Label218.Text = "Label218"
        '
        'ComboBox165
        '
        Me.ComboBox165.FormattingEnabled = True
        Me.ComboBox165.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox165.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox165.Name = "ComboBox165"
        Me.ComboBox165.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox165.TabIndex = 31
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(51, 42)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(74, 19)
        Me.Label219.TabIndex = 37
        Me.Label219.Text = "Label219"
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.ComboBox166)
        Me.GroupBox77.Controls.Add(Me.ComboBox167)
        Me.GroupBox77.Controls.Add(Me.ComboBox168)
        Me.GroupBox77.Controls.Add(Me.ComboBox169)
        Me.GroupBox77.Controls.Add(Me.ComboBox170)
        Me.GroupBox77.Controls.Add(Me.ComboBox171)
        Me.GroupBox77.Controls.Add(Me.Label220)
        Me.GroupBox77.Controls.Add(Me.Label221)
        Me.GroupBox77.Controls.Add(Me.Label222)
        Me.GroupBox77.Controls.Add(Me.Label223)
        Me.GroupBox77.Controls.Add(Me.Label224)
        Me.GroupBox77.Controls.Add(Me.Label225)
        Me.GroupBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox77.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox77.TabIndex = 19
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = "THEORY"
        '
        'ComboBox166
        '
        Me.ComboBox166.FormattingEnabled = True
        Me.ComboBox166.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox166.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox166.Name = "ComboBox166"
        Me.ComboBox166.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox166.TabIndex = 30
        '
        'ComboBox167
        '
        Me.ComboBox167.FormattingEnabled = True
        Me.ComboBox167.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox167.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox167.Name = "ComboBox167"
        Me.ComboBox167.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox167.TabIndex = 29
        '
        'ComboBox168
        '
        Me.ComboBox168.FormattingEnabled = True
        Me.ComboBox168.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox168.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox168.Name = "ComboBox168"
        Me.ComboBox168.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox168.TabIndex = 28
        '
        'ComboBox169
        '
        Me.ComboBox169.FormattingEnabled = True
        Me.ComboBox169.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox169.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox169.Name = "ComboBox169"
        Me.ComboBox169.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox169.TabIndex = 27
        '
        'ComboBox170
        '
        Me.ComboBox170.FormattingEnabled = True
        Me.ComboBox170.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox170.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox170.Name = "ComboBox170"
        Me.ComboBox170.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox170.TabIndex = 26
        '
        'ComboBox171
        '
        Me.ComboBox171.FormattingEnabled = True
        Me.ComboBox171.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox171.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox171.Name = "ComboBox171"
        Me.ComboBox171.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox171.TabIndex = 25
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.Location = New System.Drawing.Point(51, 298)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(74, 19)
        Me.Label220.TabIndex = 24
        Me.Label220.Text = "Label220"
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(51, 246)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(74, 19)
        Me.Label221.TabIndex = 23
        Me.Label221.Text = "Label221"
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.Location = New System.Drawing.Point(51, 193)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(74, 19)
        Me.Label222.TabIndex = 22
        Me.Label222.Text = "Label222"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(51, 142)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(74, 19)
        Me.Label223.TabIndex = 21
        Me.Label223.Text = "Label223"
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(51, 93)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(74, 19)
        Me.Label224.TabIndex = 20
        Me.Label224.Text = "Label224"
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(51, 42)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(74, 19)
        Me.Label225.TabIndex = 19
        Me.Label225.Text = "Label225"
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage21.Controls.Add(Me.GroupBox78)
        Me.TabPage21.Controls.Add(Me.Button60)
        Me.TabPage21.Controls.Add(Me.Button61)
        Me.TabPage21.Controls.Add(Me.Button62)
        Me.TabPage21.Controls.Add(Me.GroupBox79)
        Me.TabPage21.Controls.Add(Me.GroupBox80)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage21.TabIndex = 6
        Me.TabPage21.Text = "SEM-7"
        '
        'GroupBox78
        '
        Me.GroupBox78.Controls.Add(Me.TextBox37)
        Me.GroupBox78.Controls.Add(Me.TextBox38)
        Me.GroupBox78.Controls.Add(Me.Label226)
        Me.GroupBox78.Controls.Add(Me.Label227)
        Me.GroupBox78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox78.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox78.Name = "GroupBox78"
        Me.GroupBox78.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox78.TabIndex = 24
        Me.GroupBox78.TabStop = False
        Me.GroupBox78.Text = "Clock Board"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(75, 54)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(108, 22)
        Me.TextBox37.TabIndex = 3
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(75, 21)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(108, 22)
        Me.TextBox38.TabIndex = 2
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(18, 54)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(39, 16)
        Me.Label226.TabIndex = 1
        Me.Label226.Text = "Date"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(17, 23)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(37, 16)
        Me.Label227.TabIndex = 0
        Me.Label227.Text = "Time"
        '
        'Button60
        '
        Me.Button60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button60.Location = New System.Drawing.Point(1127, 544)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(72, 26)
        Me.Button60.TabIndex = 23
        Me.Button60.Text = "EXIT"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button61.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(1091, 338)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(131, 39)
        Me.Button61.TabIndex = 22
        Me.Button61.Text = "REFRESH"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button62.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button62.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button62.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(1091, 257)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(131, 39)
        Me.Button62.TabIndex = 21
        Me.Button62.Text = "CGCP"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'GroupBox79
        '
        Me.GroupBox79.Controls.Add(Me.ComboBox172)
        Me.GroupBox79.Controls.Add(Me.Label228)
        Me.GroupBox79.Controls.Add(Me.ComboBox173)
        Me.GroupBox79.Controls.Add(Me.Label229)
        Me.GroupBox79.Controls.Add(Me.ComboBox174)
        Me.GroupBox79.Controls.Add(Me.Label230)
        Me.GroupBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox79.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox79.Name = "GroupBox79"
        Me.GroupBox79.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox79.TabIndex = 20
        Me.GroupBox79.TabStop = False
        Me.GroupBox79.Text = "PRACTICAL"
        '
        'ComboBox172
        '
        Me.ComboBox172.FormattingEnabled = True
        Me.ComboBox172.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox172.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox172.Name = "ComboBox172"
        Me.ComboBox172.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox172.TabIndex = 33
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(51, 148)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(74, 19)
        Me.Label228.TabIndex = 39
        Me.Label228.Text = "Label228"
        '
        'ComboBox173
        '
        Me.ComboBox173.FormattingEnabled = True
        Me.ComboBox173.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox173.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox173.Name = "ComboBox173"
        Me.ComboBox173.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox173.TabIndex = 32
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.Location = New System.Drawing.Point(51, 95)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(74, 19)
        Me.Label229.TabIndex = 38
        Me.Label229.Text = "Label229"
        '
        'ComboBox174
        '
        Me.ComboBox174.FormattingEnabled = True
        Me.ComboBox174.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox174.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox174.Name = "ComboBox174"
        Me.ComboBox174.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox174.TabIndex = 31
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(51, 42)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(74, 19)
        Me.Label230.TabIndex = 37
        Me.Label230.Text = "Label230"
        '
        'GroupBox80
        '
        Me.GroupBox80.Controls.Add(Me.ComboBox175)
        Me.GroupBox80.Controls.Add(Me.ComboBox176)
        Me.GroupBox80.Controls.Add(Me.ComboBox177)
        Me.GroupBox80.Controls.Add(Me.ComboBox178)
        Me.GroupBox80.Controls.Add(Me.ComboBox179)
        Me.GroupBox80.Controls.Add(Me.ComboBox180)
        Me.GroupBox80.Controls.Add(Me.Label231)
        Me.GroupBox80.Controls.Add(Me.Label232)
        Me.GroupBox80.Controls.Add(Me.Label233)
        Me.GroupBox80.Controls.Add(Me.Label234)
        Me.GroupBox80.Controls.Add(Me.Label235)
        Me.GroupBox80.Controls.Add(Me.Label236)
        Me.GroupBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox80.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox80.Name = "GroupBox80"
        Me.GroupBox80.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox80.TabIndex = 19
        Me.GroupBox80.TabStop = False
        Me.GroupBox80.Text = "THEORY"
        '
        'ComboBox175
        '
        Me.ComboBox175.FormattingEnabled = True
        Me.ComboBox175.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox175.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox175.Name = "ComboBox175"
        Me.ComboBox175.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox175.TabIndex = 30
        '
        'ComboBox176
        '
        Me.ComboBox176.FormattingEnabled = True
        Me.ComboBox176.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox176.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox176.Name = "ComboBox176"
        Me.ComboBox176.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox176.TabIndex = 29
        '
        'ComboBox177
        '
        Me.ComboBox177.FormattingEnabled = True
        Me.ComboBox177.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox177.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox177.Name = "ComboBox177"
        Me.ComboBox177.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox177.TabIndex = 28
        '
        'ComboBox178
        '
        Me.ComboBox178.FormattingEnabled = True
        Me.ComboBox178.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox178.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox178.Name = "ComboBox178"
        Me.ComboBox178.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox178.TabIndex = 27
        '
        'ComboBox179
        '
        Me.ComboBox179.FormattingEnabled = True
        Me.ComboBox179.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox179.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox179.Name = "ComboBox179"
        Me.ComboBox179.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox179.TabIndex = 26
        '
        'ComboBox180
        '
        Me.ComboBox180.FormattingEnabled = True
        Me.ComboBox180.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox180.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox180.Name = "ComboBox180"
        Me.ComboBox180.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox180.TabIndex = 25
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(51, 298)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(74, 19)
        Me.Label231.TabIndex = 24
        Me.Label231.Text = "Label231"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(51, 246)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(74, 19)
        Me.Label232.TabIndex = 23
        Me.Label232.Text = "Label232"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(51, 193)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(74, 19)
        Me.Label233.TabIndex = 22
        Me.Label233.Text = "Label233"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.Location = New System.Drawing.Point(51, 142)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(74, 19)
        Me.Label234.TabIndex = 21
        Me.Label234.Text = "Label234"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.Location = New System.Drawing.Point(51, 93)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(74, 19)
        Me.Label235.TabIndex = 20
        Me.Label235.Text = "Label235"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.Location = New System.Drawing.Point(51, 42)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(74, 19)
        Me.Label236.TabIndex = 19
        Me.Label236.Text = "Label236"
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage22.Controls.Add(Me.GroupBox81)
        Me.TabPage22.Controls.Add(Me.Button63)
        Me.TabPage22.Controls.Add(Me.Button64)
        Me.TabPage22.Controls.Add(Me.Button65)
        Me.TabPage22.Controls.Add(Me.GroupBox82)
        Me.TabPage22.Controls.Add(Me.GroupBox83)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage22.TabIndex = 7
        Me.TabPage22.Text = "SEM-8"
        '
        'GroupBox81
        '
        Me.GroupBox81.Controls.Add(Me.TextBox39)
        Me.GroupBox81.Controls.Add(Me.TextBox40)
        Me.GroupBox81.Controls.Add(Me.Label237)
        Me.GroupBox81.Controls.Add(Me.Label238)
        Me.GroupBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox81.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox81.Name = "GroupBox81"
        Me.GroupBox81.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox81.TabIndex = 24
        Me.GroupBox81.TabStop = False
        Me.GroupBox81.Text = "Clock Board"
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(75, 54)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(108, 22)
        Me.TextBox39.TabIndex = 3
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(75, 21)
        Me.TextBox40.Name = "TextBox40"
    End Sub

End Class
