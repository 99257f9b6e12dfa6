Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.ComboBox353.TabIndex = 32
        '
        'Label449
        '
        Me.Label449.AutoSize = True
        Me.Label449.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.Black
        Me.Label449.Location = New System.Drawing.Point(51, 95)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(301, 19)
        Me.Label449.TabIndex = 38
        Me.Label449.Text = "8  EC1205 Electronic Circuits I Laboratory"
        '
        'ComboBox354
        '
        Me.ComboBox354.FormattingEnabled = True
        Me.ComboBox354.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox354.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox354.Name = "ComboBox354"
        Me.ComboBox354.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox354.TabIndex = 31
        '
        'Label450
        '
        Me.Label450.AutoSize = True
        Me.Label450.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label450.Location = New System.Drawing.Point(51, 42)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(291, 19)
        Me.Label450.TabIndex = 37
        Me.Label450.Text = "7  EC1204 Digital Electronics Laboratory"
        '
        'GroupBox140
        '
        Me.GroupBox140.Controls.Add(Me.ComboBox355)
        Me.GroupBox140.Controls.Add(Me.ComboBox356)
        Me.GroupBox140.Controls.Add(Me.ComboBox357)
        Me.GroupBox140.Controls.Add(Me.ComboBox358)
        Me.GroupBox140.Controls.Add(Me.ComboBox359)
        Me.GroupBox140.Controls.Add(Me.ComboBox360)
        Me.GroupBox140.Controls.Add(Me.Label451)
        Me.GroupBox140.Controls.Add(Me.Label452)
        Me.GroupBox140.Controls.Add(Me.Label453)
        Me.GroupBox140.Controls.Add(Me.Label454)
        Me.GroupBox140.Controls.Add(Me.Label455)
        Me.GroupBox140.Controls.Add(Me.Label456)
        Me.GroupBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox140.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox140.Name = "GroupBox140"
        Me.GroupBox140.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox140.TabIndex = 19
        Me.GroupBox140.TabStop = False
        Me.GroupBox140.Text = "THEORY"
        '
        'ComboBox355
        '
        Me.ComboBox355.FormattingEnabled = True
        Me.ComboBox355.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox355.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox355.Name = "ComboBox355"
        Me.ComboBox355.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox355.TabIndex = 30
        '
        'ComboBox356
        '
        Me.ComboBox356.FormattingEnabled = True
        Me.ComboBox356.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox356.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox356.Name = "ComboBox356"
        Me.ComboBox356.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox356.TabIndex = 29
        '
        'ComboBox357
        '
        Me.ComboBox357.FormattingEnabled = True
        Me.ComboBox357.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox357.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox357.Name = "ComboBox357"
        Me.ComboBox357.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox357.TabIndex = 28
        '
        'ComboBox358
        '
        Me.ComboBox358.FormattingEnabled = True
        Me.ComboBox358.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox358.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox358.Name = "ComboBox358"
        Me.ComboBox358.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox358.TabIndex = 27
        '
        'ComboBox359
        '
        Me.ComboBox359.FormattingEnabled = True
        Me.ComboBox359.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox359.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox359.Name = "ComboBox359"
        Me.ComboBox359.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox359.TabIndex = 26
        '
        'ComboBox360
        '
        Me.ComboBox360.FormattingEnabled = True
        Me.ComboBox360.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox360.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox360.Name = "ComboBox360"
        Me.ComboBox360.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox360.TabIndex = 25
        '
        'Label451
        '
        Me.Label451.AutoSize = True
        Me.Label451.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label451.Location = New System.Drawing.Point(51, 298)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(218, 19)
        Me.Label451.TabIndex = 24
        Me.Label451.Text = "6  EC1203 Electronic Circuits I"
        '
        'Label452
        '
        Me.Label452.AutoSize = True
        Me.Label452.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label452.Location = New System.Drawing.Point(51, 246)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(222, 19)
        Me.Label452.TabIndex = 23
        Me.Label452.Text = "5  EC1202 Signals and Systems"
        '
        'Label453
        '
        Me.Label453.AutoSize = True
        Me.Label453.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label453.Location = New System.Drawing.Point(51, 193)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(208, 19)
        Me.Label453.TabIndex = 22
        Me.Label453.Text = "4  EC1201 Digital Electronics"
        '
        'Label454
        '
        Me.Label454.AutoSize = True
        Me.Label454.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label454.Location = New System.Drawing.Point(51, 142)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(191, 19)
        Me.Label454.TabIndex = 21
        Me.Label454.Text = "3  CS1201 Data Structures"
        '
        'Label455
        '
        Me.Label455.AutoSize = True
        Me.Label455.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label455.Location = New System.Drawing.Point(51, 93)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(234, 19)
        Me.Label455.TabIndex = 20
        Me.Label455.Text = "2  EE1204 Electrical Engineering"
        '
        'Label456
        '
        Me.Label456.AutoSize = True
        Me.Label456.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label456.Location = New System.Drawing.Point(51, 42)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(404, 19)
        Me.Label456.TabIndex = 19
        Me.Label456.Text = "1  MA1201 Transforms and Partial Differential Equations"
        '
        'TabPage41
        '
        Me.TabPage41.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage41.Controls.Add(Me.GroupBox141)
        Me.TabPage41.Controls.Add(Me.Button123)
        Me.TabPage41.Controls.Add(Me.Button124)
        Me.TabPage41.Controls.Add(Me.Button125)
        Me.TabPage41.Controls.Add(Me.GroupBox142)
        Me.TabPage41.Controls.Add(Me.GroupBox143)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage41.TabIndex = 3
        Me.TabPage41.Text = "SEM-4"
        '
        'GroupBox141
        '
        Me.GroupBox141.Controls.Add(Me.TextBox79)
        Me.GroupBox141.Controls.Add(Me.TextBox80)
        Me.GroupBox141.Controls.Add(Me.Label457)
        Me.GroupBox141.Controls.Add(Me.Label458)
        Me.GroupBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox141.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox141.Name = "GroupBox141"
        Me.GroupBox141.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox141.TabIndex = 25
        Me.GroupBox141.TabStop = False
        Me.GroupBox141.Text = "Clock Board"
        '
        'TextBox79
        '
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.Location = New System.Drawing.Point(75, 54)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(78, 22)
        Me.TextBox79.TabIndex = 3
        '
        'TextBox80
        '
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.Location = New System.Drawing.Point(75, 21)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(78, 22)
        Me.TextBox80.TabIndex = 2
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(18, 54)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(39, 16)
        Me.Label457.TabIndex = 1
        Me.Label457.Text = "Date"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(17, 23)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(37, 16)
        Me.Label458.TabIndex = 0
        Me.Label458.Text = "Time"
        '
        'Button123
        '
        Me.Button123.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button123.Location = New System.Drawing.Point(1127, 544)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(72, 26)
        Me.Button123.TabIndex = 23
        Me.Button123.Text = "EXIT"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'Button124
        '
        Me.Button124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button124.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button124.Location = New System.Drawing.Point(1091, 338)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(131, 39)
        Me.Button124.TabIndex = 22
        Me.Button124.Text = "REFRESH"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button125.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button125.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button125.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button125.Location = New System.Drawing.Point(1091, 257)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(131, 39)
        Me.Button125.TabIndex = 21
        Me.Button125.Text = "GPA"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'GroupBox142
        '
        Me.GroupBox142.Controls.Add(Me.ComboBox361)
        Me.GroupBox142.Controls.Add(Me.Label459)
        Me.GroupBox142.Controls.Add(Me.ComboBox362)
        Me.GroupBox142.Controls.Add(Me.Label460)
        Me.GroupBox142.Controls.Add(Me.ComboBox363)
        Me.GroupBox142.Controls.Add(Me.Label461)
        Me.GroupBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox142.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox142.Name = "GroupBox142"
        Me.GroupBox142.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox142.TabIndex = 20
        Me.GroupBox142.TabStop = False
        Me.GroupBox142.Text = "PRACTICAL"
        '
        'ComboBox361
        '
        Me.ComboBox361.FormattingEnabled = True
        Me.ComboBox361.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox361.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox361.Name = "ComboBox361"
        Me.ComboBox361.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox361.TabIndex = 33
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(51, 148)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(384, 19)
        Me.Label459.TabIndex = 39
        Me.Label459.Text = "9  EE1257 Electrical Engineering and Control Systems "
        '
        'ComboBox362
        '
        Me.ComboBox362.FormattingEnabled = True
        Me.ComboBox362.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox362.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox362.Name = "ComboBox362"
        Me.ComboBox362.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox362.TabIndex = 32
        '
        'Label460
        '
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.Black
        Me.Label460.Location = New System.Drawing.Point(51, 95)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(344, 19)
        Me.Label460.TabIndex = 38
        Me.Label460.Text = "8  EC1256 Linear Integrated Circuits Laboratory"
        '
        'ComboBox363
        '
        Me.ComboBox363.FormattingEnabled = True
        Me.ComboBox363.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox363.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox363.Name = "ComboBox363"
        Me.ComboBox363.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox363.TabIndex = 31
        '
        'Label461
        '
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(51, 42)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(413, 19)
        Me.Label461.TabIndex = 37
        Me.Label461.Text = "7  EC1255 Electronic Circuits II and Simulation Laboratory"
        '
        'GroupBox143
        '
        Me.GroupBox143.Controls.Add(Me.ComboBox364)
        Me.GroupBox143.Controls.Add(Me.ComboBox365)
        Me.GroupBox143.Controls.Add(Me.ComboBox366)
        Me.GroupBox143.Controls.Add(Me.ComboBox367)
        Me.GroupBox143.Controls.Add(Me.ComboBox368)
        Me.GroupBox143.Controls.Add(Me.ComboBox369)
        Me.GroupBox143.Controls.Add(Me.Label462)
        Me.GroupBox143.Controls.Add(Me.Label463)
        Me.GroupBox143.Controls.Add(Me.Label464)
        Me.GroupBox143.Controls.Add(Me.Label465)
        Me.GroupBox143.Controls.Add(Me.Label466)
        Me.GroupBox143.Controls.Add(Me.Label467)
        Me.GroupBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox143.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox143.Name = "GroupBox143"
        Me.GroupBox143.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox143.TabIndex = 19
        Me.GroupBox143.TabStop = False
        Me.GroupBox143.Text = "THEORY"
        '
        'ComboBox364
        '
        Me.ComboBox364.FormattingEnabled = True
        Me.ComboBox364.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox364.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox364.Name = "ComboBox364"
        Me.ComboBox364.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox364.TabIndex = 30
        '
        'ComboBox365
        '
        Me.ComboBox365.FormattingEnabled = True
        Me.ComboBox365.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox365.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox365.Name = "ComboBox365"
        Me.ComboBox365.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox365.TabIndex = 29
        '
        'ComboBox366
        '
        Me.ComboBox366.FormattingEnabled = True
        Me.ComboBox366.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox366.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox366.Name = "ComboBox366"
        Me.ComboBox366.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox366.TabIndex = 28
        '
        'ComboBox367
        '
        Me.ComboBox367.FormattingEnabled = True
        Me.ComboBox367.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox367.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox367.Name = "ComboBox367"
        Me.ComboBox367.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox367.TabIndex = 27
        '
        'ComboBox368
        '
        Me.ComboBox368.FormattingEnabled = True
        Me.ComboBox368.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox368.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox368.Name = "ComboBox368"
        Me.ComboBox368.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox368.TabIndex = 26
        '
        'ComboBox369
        '
        Me.ComboBox369.FormattingEnabled = True
        Me.ComboBox369.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox369.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox369.Name = "ComboBox369"
        Me.ComboBox369.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox369.TabIndex = 25
        '
        'Label462
        '
        Me.Label462.AutoSize = True
        Me.Label462.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(51, 298)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(196, 19)
        Me.Label462.TabIndex = 24
        Me.Label462.Text = "6  EE1256 Control Systems"
        '
        'Label463
        '
        Me.Label463.AutoSize = True
        Me.Label463.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label463.Location = New System.Drawing.Point(51, 246)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(261, 19)
        Me.Label463.TabIndex = 23
        Me.Label463.Text = "5  EC1254 Linear Integrated Circuits"
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(51, 193)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(240, 19)
        Me.Label464.TabIndex = 22
        Me.Label464.Text = "4  EC1253 Electromagnetic Fields"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(51, 142)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(246, 19)
        Me.Label465.TabIndex = 21
        Me.Label465.Text = "3  EC1252 Communication Theory"
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.Location = New System.Drawing.Point(51, 93)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(223, 19)
        Me.Label466.TabIndex = 20
        Me.Label466.Text = "2  EC1251 Electronic Circuits II"
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.Location = New System.Drawing.Point(51, 42)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(330, 19)
        Me.Label467.TabIndex = 19
        Me.Label467.Text = "1  MA1253 Probability and Random Processes"
        '
        'TabPage42
        '
        Me.TabPage42.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage42.Controls.Add(Me.GroupBox144)
        Me.TabPage42.Controls.Add(Me.Button126)
        Me.TabPage42.Controls.Add(Me.Button127)
        Me.TabPage42.Controls.Add(Me.Button128)
        Me.TabPage42.Controls.Add(Me.GroupBox145)
        Me.TabPage42.Controls.Add(Me.GroupBox146)
        Me.TabPage42.Location = New System.Drawing.Point(4, 22)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage42.TabIndex = 4
        Me.TabPage42.Text = "SEM-5"
        '
        'GroupBox144
        '
        Me.GroupBox144.Controls.Add(Me.TextBox81)
        Me.GroupBox144.Controls.Add(Me.TextBox82)
        Me.GroupBox144.Controls.Add(Me.Label468)
        Me.GroupBox144.Controls.Add(Me.Label469)
        Me.GroupBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox144.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox144.Name = "GroupBox144"
        Me.GroupBox144.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox144.TabIndex = 25
        Me.GroupBox144.TabStop = False
        Me.GroupBox144.Text = "Clock Board"
        '
        'TextBox81
        '
        Me.TextBox81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox81.Location = New System.Drawing.Point(75, 54)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(78, 22)
        Me.TextBox81.TabIndex = 3
        '
        'TextBox82
        '
        Me.TextBox82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox82.Location = New System.Drawing.Point(75, 21)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(78, 22)
        Me.TextBox82.TabIndex = 2
        '
        'Label468
        '
        Me.Label468.AutoSize = True
        Me.Label468.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label468.Location = New System.Drawing.Point(18, 54)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(39, 16)
        Me.Label468.TabIndex = 1
        Me.Label468.Text = "Date"
        '
        'Label469
        '
        Me.Label469.AutoSize = True
        Me.Label469.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(17, 23)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(37, 16)
        Me.Label469.TabIndex = 0
        Me.Label469.Text = "Time"
        '
        'Button126
        '
        Me.Button126.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button126.Location = New System.Drawing.Point(1127, 544)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(72, 26)
        Me.Button126.TabIndex = 23
        Me.Button126.Text = "EXIT"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button127
        '
        Me.Button127.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button127.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button127.Location = New System.Drawing.Point(1091, 338)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(131, 39)
        Me.Button127.TabIndex = 22
        Me.Button127.Text = "REFRESH"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button128.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button128.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button128.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button128.Location = New System.Drawing.Point(1091, 257)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(131, 39)
        Me.Button128.TabIndex = 21
        Me.Button128.Text = "GPA"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'GroupBox145
        '
        Me.GroupBox145.Controls.Add(Me.ComboBox370)
        Me.GroupBox145.Controls.Add(Me.Label470)
        Me.GroupBox145.Controls.Add(Me.ComboBox371)
        Me.GroupBox145.Controls.Add(Me.Label471)
        Me.GroupBox145.Controls.Add(Me.ComboBox372)
        Me.GroupBox145.Controls.Add(Me.Label472)
        Me.GroupBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox145.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox145.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox145.Name = "GroupBox145"
        Me.GroupBox145.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox145.TabIndex = 20
        Me.GroupBox145.TabStop = False
        Me.GroupBox145.Text = "PRACTICAL"
        '
        'ComboBox370
        '
        Me.ComboBox370.FormattingEnabled = True
        Me.ComboBox370.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox370.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox370.Name = "ComboBox370"
        Me.ComboBox370.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox370.TabIndex = 33
        '
        'Label470
        '
        Me.Label470.AutoSize = True
        Me.Label470.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(51, 148)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(376, 19)
        Me.Label470.TabIndex = 39
        Me.Label470.Text = "9  HS1301 Communication and Soft Skills Laboratory"
        '
        'ComboBox371
        '
        Me.ComboBox371.FormattingEnabled = True
        Me.ComboBox371.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox371.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox371.Name = "ComboBox371"
        Me.ComboBox371.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox371.TabIndex = 32
        '
        'Label471
        '
        Me.Label471.AutoSize = True
        Me.Label471.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.ForeColor = System.Drawing.Color.Black
        Me.Label471.Location = New System.Drawing.Point(51, 95)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(335, 19)
        Me.Label471.TabIndex = 38
        Me.Label471.Text = "8  EC1305 Digital Signal Processing Laboratory"
        '
        'ComboBox372
        '
        Me.ComboBox372.FormattingEnabled = True
        Me.ComboBox372.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox372.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox372.Name = "ComboBox372"
        Me.ComboBox372.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox372.TabIndex = 31
        '
        'Label472
        '
        Me.Label472.AutoSize = True
        Me.Label472.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label472.Location = New System.Drawing.Point(51, 42)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(434, 19)
        Me.Label472.TabIndex = 37
        Me.Label472.Text = "7  EC1304 Microprocessors and Microcontrollers Laboratory"
        '
        'GroupBox146
        '
        Me.GroupBox146.Controls.Add(Me.ComboBox373)
        Me.GroupBox146.Controls.Add(Me.ComboBox374)
        Me.GroupBox146.Controls.Add(Me.ComboBox375)
        Me.GroupBox146.Controls.Add(Me.ComboBox376)
        Me.GroupBox146.Controls.Add(Me.ComboBox377)
        Me.GroupBox146.Controls.Add(Me.ComboBox378)
        Me.GroupBox146.Controls.Add(Me.Label473)
        Me.GroupBox146.Controls.Add(Me.Label474)
        Me.GroupBox146.Controls.Add(Me.Label475)
        Me.GroupBox146.Controls.Add(Me.Label476)
        Me.GroupBox146.Controls.Add(Me.Label477)
        Me.GroupBox146.Controls.Add(Me.Label478)
        Me.GroupBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox146.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox146.Name = "GroupBox146"
        Me.GroupBox146.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox146.TabIndex = 19
        Me.GroupBox146.TabStop = False
        Me.GroupBox146.Text = "THEORY"
        '
        'ComboBox373
        '
        Me.ComboBox373.FormattingEnabled = True
        Me.ComboBox373.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox373.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox373.Name = "ComboBox373"
        Me.ComboBox373.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox373.TabIndex = 30
        '
        'ComboBox374
        '
        Me.ComboBox374.FormattingEnabled = True
        Me.ComboBox374.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox374.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox374.Name = "ComboBox374"
        Me.ComboBox374.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox374.TabIndex = 29
        '
        'ComboBox375
        '
        Me.ComboBox375.FormattingEnabled = True
        Me.ComboBox375.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox375.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox375.Name = "ComboBox375"
        Me.ComboBox375.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox375.TabIndex = 28
        '
        'ComboBox376
        '
        Me.ComboBox376.FormattingEnabled = True
        Me.ComboBox376.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox376.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox376.Name = "ComboBox376"
        Me.ComboBox376.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox376.TabIndex = 27
        '
        'ComboBox377
        '
        Me.ComboBox377.FormattingEnabled = True
        Me.ComboBox377.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox377.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox377.Name = "ComboBox377"
        Me.ComboBox377.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox377.TabIndex = 26
        '
        'ComboBox378
        '
        Me.ComboBox378.FormattingEnabled = True
        Me.ComboBox378.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox378.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox378.Name = "ComboBox378"
        Me.ComboBox378.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox378.TabIndex = 25
        '
        'Label473
        '
        Me.Label473.AutoSize = True
        Me.Label473.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label473.Location = New System.Drawing.Point(51, 298)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(359, 19)
        Me.Label473.TabIndex = 24
        Me.Label473.Text = "6  HS1201 Environmental Science and Engineering"
        '
        'Label474
        '
        Me.Label474.AutoSize = True
        Me.Label474.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label474.Location = New System.Drawing.Point(51, 246)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(336, 19)
        Me.Label474.TabIndex = 23
        Me.Label474.Text = "5  EC1303 Transmission Lines and Waveguides"
        '
        'Label475
        '
        Me.Label475.AutoSize = True
        Me.Label475.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(51, 193)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(252, 19)
        Me.Label475.TabIndex = 22
        Me.Label475.Text = "4  EC1302 Digital Signal Processing"
        '
        'Label476
        '
        Me.Label476.AutoSize = True
        Me.Label476.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(51, 142)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(351, 19)
        Me.Label476.TabIndex = 21
        Me.Label476.Text = "3  EC1301 Microprocessors and Microcontrollers"
        '
        'Label477
        '
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(51, 93)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(328, 19)
        Me.Label477.TabIndex = 20
        Me.Label477.Text = "2  EI1306 Measurements and Instrumentation"
        '
        'Label478
        '
        Me.Label478.AutoSize = True
        Me.Label478.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.Location = New System.Drawing.Point(51, 42)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(224, 19)
        Me.Label478.TabIndex = 19
        Me.Label478.Text = "1  MA1251 Numerical Methods"
        '
        'TabPage43
        '
        Me.TabPage43.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage43.Controls.Add(Me.GroupBox147)
        Me.TabPage43.Controls.Add(Me.Button129)
        Me.TabPage43.Controls.Add(Me.Button130)
        Me.TabPage43.Controls.Add(Me.Button131)
        Me.TabPage43.Controls.Add(Me.GroupBox148)
        Me.TabPage43.Controls.Add(Me.GroupBox149)
        Me.TabPage43.Location = New System.Drawing.Point(4, 22)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage43.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage43.TabIndex = 5
        Me.TabPage43.Text = "SEM-6"
        '
        'GroupBox147
        '
        Me.GroupBox147.Controls.Add(Me.TextBox83)
        Me.GroupBox147.Controls.Add(Me.TextBox84)
        Me.GroupBox147.Controls.Add(Me.Label479)
        Me.GroupBox147.Controls.Add(Me.Label480)
        Me.GroupBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox147.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox147.Name = "GroupBox147"
        Me.GroupBox147.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox147.TabIndex = 25
        Me.GroupBox147.TabStop = False
        Me.GroupBox147.Text = "Clock Board"
        '
        'TextBox83
        '
        Me.TextBox83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox83.Location = New System.Drawing.Point(75, 54)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(78, 22)
        Me.TextBox83.TabIndex = 3
        '
        'TextBox84
        '
        Me.TextBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox84.Location = New System.Drawing.Point(75, 21)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(78, 22)
        Me.TextBox84.TabIndex = 2
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.Location = New System.Drawing.Point(18, 54)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(39, 16)
        Me.Label479.TabIndex = 1
        Me.Label479.Text = "Date"
        '
        'Label480
        '
        Me.Label480.AutoSize = True
        Me.Label480.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label480.Location = New System.Drawing.Point(17, 23)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(37, 16)
        Me.Label480.TabIndex = 0
        Me.Label480.Text = "Time"
        '
        'Button129
        '
        Me.Button129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button129.Location = New System.Drawing.Point(1127, 544)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(72, 26)
        Me.Button129.TabIndex = 23
        Me.Button129.Text = "EXIT"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'Button130
        '
        Me.Button130.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button130.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button130.Location = New System.Drawing.Point(1091, 338)
        Me.Button130.Name = "Button130"
        Me.Button130.Size = New System.Drawing.Size(131, 39)
        Me.Button130.TabIndex = 22
        Me.Button130.Text = "REFRESH"
        Me.Button130.UseVisualStyleBackColor = True
        '
        'Button131
        '
        Me.Button131.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button131.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button131.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button131.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button131.Location = New System.Drawing.Point(1091, 257)
        Me.Button131.Name = "Button131"
        Me.Button131.Size = New System.Drawing.Size(131, 39)
        Me.Button131.TabIndex = 21
        Me.Button131.Text = "GPA"
        Me.Button131.UseVisualStyleBackColor = True
        '
        'GroupBox148
        '
        Me.GroupBox148.Controls.Add(Me.ComboBox379)
        Me.GroupBox148.Controls.Add(Me.Label481)
        Me.GroupBox148.Controls.Add(Me.ComboBox380)
        Me.GroupBox148.Controls.Add(Me.Label482)
        Me.GroupBox148.Controls.Add(Me.ComboBox381)
        Me.GroupBox148.Controls.Add(Me.Label483)
        Me.GroupBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox148.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox148.Name = "GroupBox148"
        Me.GroupBox148.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox148.TabIndex = 20
        Me.GroupBox148.TabStop = False
        Me.GroupBox148.Text = "PRACTICAL"
        '
        'ComboBox379
        '
        Me.ComboBox379.FormattingEnabled = True
        Me.ComboBox379.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox379.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox379.Name = "ComboBox379"
        Me.ComboBox379.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox379.TabIndex = 33
        '
        'Label481
        '
        Me.Label481.AutoSize = True
        Me.Label481.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label481.Location = New System.Drawing.Point(51, 148)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(250, 19)
        Me.Label481.TabIndex = 39
        Me.Label481.Text = "9  EC1356 VLSI Design Laboratory"
        '
        'ComboBox380
        '
        Me.ComboBox380.FormattingEnabled = True
        Me.ComboBox380.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox380.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox380.Name = "ComboBox380"
        Me.ComboBox380.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox380.TabIndex = 32
        '
        'Label482
        '
        Me.Label482.AutoSize = True
        Me.Label482.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.Black
        Me.Label482.Location = New System.Drawing.Point(51, 95)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(233, 19)
        Me.Label482.TabIndex = 38
        Me.Label482.Text = "8  CS1359 Networks Laboratory"
        '
        'ComboBox381
        '
        Me.ComboBox381.FormattingEnabled = True
        Me.ComboBox381.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox381.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox381.Name = "ComboBox381"
        Me.ComboBox381.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox381.TabIndex = 31
        '
        'Label483
        '
        Me.Label483.AutoSize = True
        Me.Label483.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label483.Location = New System.Drawing.Point(51, 42)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(323, 19)
        Me.Label483.TabIndex = 37
        Me.Label483.Text = "7  EC1355 Digital Communication Laboratory"
        '
        'GroupBox149
        '
        Me.GroupBox149.Controls.Add(Me.ComboBox473)
        Me.GroupBox149.Controls.Add(Me.ComboBox382)
        Me.GroupBox149.Controls.Add(Me.ComboBox383)
        Me.GroupBox149.Controls.Add(Me.ComboBox384)
        Me.GroupBox149.Controls.Add(Me.ComboBox385)
        Me.GroupBox149.Controls.Add(Me.ComboBox386)
        Me.GroupBox149.Controls.Add(Me.ComboBox387)
        Me.GroupBox149.Controls.Add(Me.Label484)
        Me.GroupBox149.Controls.Add(Me.Label485)
        Me.GroupBox149.Controls.Add(Me.Label486)
        Me.GroupBox149.Controls.Add(Me.Label487)
        Me.GroupBox149.Controls.Add(Me.Label488)
        Me.GroupBox149.Controls.Add(Me.Label489)
        Me.GroupBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox149.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox149.Name = "GroupBox149"
    End Sub

End Class
