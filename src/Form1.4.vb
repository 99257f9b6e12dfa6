Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Label255.Text = "4  HS1103 Engineering Chemistry I"
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label256.Location = New System.Drawing.Point(51, 142)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(232, 19)
        Label256.TabIndex = 21
        Label256.Text = "3  HS1102 Engineering Physics I"
        '
        'Label257
        '
        Label257.AutoSize = True
        Label257.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label257.Location = New System.Drawing.Point(51, 93)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(185, 19)
        Label257.TabIndex = 20
        Label257.Text = "2  MA1101 Mathematics I"
        '
        'Label258
        '
        Label258.AutoSize = True
        Label258.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label258.Location = New System.Drawing.Point(51, 42)
        Label258.Name = "Label258"
        Label258.Size = New System.Drawing.Size(213, 19)
        Label258.TabIndex = 19
        Label258.Text = "1  HS1101 Technical English I"
        '
        'TabPage23
        '
        TabPage23.BackColor = System.Drawing.Color.DodgerBlue
        TabPage23.Controls.Add(GroupBox87)
        TabPage23.Controls.Add(Button69)
        TabPage23.Controls.Add(Button70)
        TabPage23.Controls.Add(Button71)
        TabPage23.Controls.Add(GroupBox88)
        TabPage23.Controls.Add(GroupBox89)
        TabPage23.Location = New System.Drawing.Point(4, 22)
        TabPage23.Name = "TabPage23"
        TabPage23.Padding = New System.Windows.Forms.Padding(3)
        TabPage23.Size = New System.Drawing.Size(1344, 615)
        TabPage23.TabIndex = 1
        TabPage23.Text = "SEM-2"
        '
        'GroupBox87
        '
        GroupBox87.Controls.Add(TextBox43)
        GroupBox87.Controls.Add(TextBox44)
        GroupBox87.Controls.Add(Label259)
        GroupBox87.Controls.Add(Label260)
        GroupBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox87.Location = New System.Drawing.Point(1170, 6)
        GroupBox87.Name = "GroupBox87"
        GroupBox87.Size = New System.Drawing.Size(168, 90)
        GroupBox87.TabIndex = 25
        GroupBox87.TabStop = False
        GroupBox87.Text = "Clock Board"
        '
        'TextBox43
        '
        TextBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox43.Location = New System.Drawing.Point(75, 54)
        TextBox43.Name = "TextBox43"
        TextBox43.Size = New System.Drawing.Size(78, 22)
        TextBox43.TabIndex = 3
        '
        'TextBox44
        '
        TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox44.Location = New System.Drawing.Point(75, 21)
        TextBox44.Name = "TextBox44"
        TextBox44.Size = New System.Drawing.Size(78, 22)
        TextBox44.TabIndex = 2
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label259.Location = New System.Drawing.Point(18, 54)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(39, 16)
        Label259.TabIndex = 1
        Label259.Text = "Date"
        '
        'Label260
        '
        Label260.AutoSize = True
        Label260.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label260.Location = New System.Drawing.Point(17, 23)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(37, 16)
        Label260.TabIndex = 0
        Label260.Text = "Time"
        '
        'Button69
        '
        Button69.Cursor = System.Windows.Forms.Cursors.Hand
        Button69.Location = New System.Drawing.Point(1127, 544)
        Button69.Name = "Button69"
        Button69.Size = New System.Drawing.Size(72, 26)
        Button69.TabIndex = 23
        Button69.Text = "EXIT"
        Button69.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Button70.Cursor = System.Windows.Forms.Cursors.Hand
        Button70.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button70.Location = New System.Drawing.Point(1091, 338)
        Button70.Name = "Button70"
        Button70.Size = New System.Drawing.Size(131, 39)
        Button70.TabIndex = 22
        Button70.Text = "REFRESH"
        Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Button71.Cursor = System.Windows.Forms.Cursors.Hand
        Button71.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button71.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Button71.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button71.Location = New System.Drawing.Point(1091, 257)
        Button71.Name = "Button71"
        Button71.Size = New System.Drawing.Size(131, 39)
        Button71.TabIndex = 21
        Button71.Text = "GPA"
        Button71.UseVisualStyleBackColor = True
        '
        'GroupBox88
        '
        GroupBox88.Controls.Add(ComboBox199)
        GroupBox88.Controls.Add(Label261)
        GroupBox88.Controls.Add(ComboBox200)
        GroupBox88.Controls.Add(Label262)
        GroupBox88.Controls.Add(ComboBox201)
        GroupBox88.Controls.Add(Label263)
        GroupBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox88.ForeColor = System.Drawing.SystemColors.ControlText
        GroupBox88.Location = New System.Drawing.Point(87, 385)
        GroupBox88.Name = "GroupBox88"
        GroupBox88.Size = New System.Drawing.Size(934, 185)
        GroupBox88.TabIndex = 20
        GroupBox88.TabStop = False
        GroupBox88.Text = "PRACTICAL"
        '
        'ComboBox199
        '
        ComboBox199.FormattingEnabled = True
        ComboBox199.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox199.Location = New System.Drawing.Point(610, 141)
        ComboBox199.Name = "ComboBox199"
        ComboBox199.Size = New System.Drawing.Size(121, 21)
        ComboBox199.TabIndex = 33
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label261.Location = New System.Drawing.Point(51, 148)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(306, 19)
        Label261.TabIndex = 39
        Label261.Text = "9  EE1155 Circuits and Devices Laboratory"
        '
        'ComboBox200
        '
        ComboBox200.FormattingEnabled = True
        ComboBox200.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox200.Location = New System.Drawing.Point(610, 88)
        ComboBox200.Name = "ComboBox200"
        ComboBox200.Size = New System.Drawing.Size(121, 21)
        ComboBox200.TabIndex = 32
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label262.ForeColor = System.Drawing.Color.Black
        Label262.Location = New System.Drawing.Point(51, 95)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(318, 19)
        Label262.TabIndex = 38
        Label262.Text = "8  HS1154 Physics & Chemistry Laboratory II*"
        '
        'ComboBox201
        '
        ComboBox201.FormattingEnabled = True
        ComboBox201.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox201.Location = New System.Drawing.Point(610, 35)
        ComboBox201.Name = "ComboBox201"
        ComboBox201.Size = New System.Drawing.Size(121, 21)
        ComboBox201.TabIndex = 31
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label263.Location = New System.Drawing.Point(51, 42)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(315, 19)
        Label263.TabIndex = 37
        Label263.Text = "7  CS1151 Computer Practice Laboratory II*"
        '
        'GroupBox89
        '
        GroupBox89.Controls.Add(ComboBox202)
        GroupBox89.Controls.Add(ComboBox203)
        GroupBox89.Controls.Add(ComboBox204)
        GroupBox89.Controls.Add(ComboBox205)
        GroupBox89.Controls.Add(ComboBox206)
        GroupBox89.Controls.Add(ComboBox207)
        GroupBox89.Controls.Add(Label264)
        GroupBox89.Controls.Add(Label265)
        GroupBox89.Controls.Add(Label266)
        GroupBox89.Controls.Add(Label267)
        GroupBox89.Controls.Add(Label268)
        GroupBox89.Controls.Add(Label269)
        GroupBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox89.Location = New System.Drawing.Point(87, 37)
        GroupBox89.Name = "GroupBox89"
        GroupBox89.Size = New System.Drawing.Size(934, 329)
        GroupBox89.TabIndex = 19
        GroupBox89.TabStop = False
        GroupBox89.Text = "THEORY"
        '
        'ComboBox202
        '
        ComboBox202.FormattingEnabled = True
        ComboBox202.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox202.Location = New System.Drawing.Point(610, 291)
        ComboBox202.Name = "ComboBox202"
        ComboBox202.Size = New System.Drawing.Size(121, 21)
        ComboBox202.TabIndex = 30
        '
        'ComboBox203
        '
        ComboBox203.FormattingEnabled = True
        ComboBox203.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox203.Location = New System.Drawing.Point(610, 239)
        ComboBox203.Name = "ComboBox203"
        ComboBox203.Size = New System.Drawing.Size(121, 21)
        ComboBox203.TabIndex = 29
        '
        'ComboBox204
        '
        ComboBox204.FormattingEnabled = True
        ComboBox204.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox204.Location = New System.Drawing.Point(610, 186)
        ComboBox204.Name = "ComboBox204"
        ComboBox204.Size = New System.Drawing.Size(121, 21)
        ComboBox204.TabIndex = 28
        '
        'ComboBox205
        '
        ComboBox205.FormattingEnabled = True
        ComboBox205.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox205.Location = New System.Drawing.Point(610, 138)
        ComboBox205.Name = "ComboBox205"
        ComboBox205.Size = New System.Drawing.Size(121, 21)
        ComboBox205.TabIndex = 27
        '
        'ComboBox206
        '
        ComboBox206.FormattingEnabled = True
        ComboBox206.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox206.Location = New System.Drawing.Point(610, 86)
        ComboBox206.Name = "ComboBox206"
        ComboBox206.Size = New System.Drawing.Size(121, 21)
        ComboBox206.TabIndex = 26
        '
        'ComboBox207
        '
        ComboBox207.FormattingEnabled = True
        ComboBox207.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox207.Location = New System.Drawing.Point(610, 38)
        ComboBox207.Name = "ComboBox207"
        ComboBox207.Size = New System.Drawing.Size(121, 21)
        ComboBox207.TabIndex = 25
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label264.Location = New System.Drawing.Point(51, 298)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(326, 19)
        Label264.TabIndex = 24
        Label264.Text = "6  GE1151 Basic Civil & Mechanical Engineering"
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label265.Location = New System.Drawing.Point(51, 246)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(340, 19)
        Label265.TabIndex = 23
        Label265.Text = "5  EE1152 Electric Circuits and Electron Devices"
        '
        'Label266
        '
        Label266.AutoSize = True
        Label266.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label266.Location = New System.Drawing.Point(51, 193)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(263, 19)
        Label266.TabIndex = 22
        Label266.Text = "4  HS1153 Engineering Chemistry II*"
        '
        'Label267
        '
        Label267.AutoSize = True
        Label267.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label267.Location = New System.Drawing.Point(51, 142)
        Label267.Name = "Label267"
        Label267.Size = New System.Drawing.Size(244, 19)
        Label267.TabIndex = 21
        Label267.Text = "3  HS1152 Engineering Physics II*"
        '
        'Label268
        '
        Label268.AutoSize = True
        Label268.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label268.Location = New System.Drawing.Point(51, 93)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(197, 19)
        Label268.TabIndex = 20
        Label268.Text = "2  MA1151 Mathematics II*"
        '
        'Label269
        '
        Label269.AutoSize = True
        Label269.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label269.Location = New System.Drawing.Point(51, 42)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(225, 19)
        Label269.TabIndex = 19
        Label269.Text = "1  HS1151 Technical English II*"
        '
        'TabPage24
        '
        TabPage24.BackColor = System.Drawing.Color.DodgerBlue
        TabPage24.Controls.Add(GroupBox90)
        TabPage24.Controls.Add(Button72)
        TabPage24.Controls.Add(Button73)
        TabPage24.Controls.Add(Button74)
        TabPage24.Controls.Add(GroupBox91)
        TabPage24.Controls.Add(GroupBox92)
        TabPage24.Location = New System.Drawing.Point(4, 22)
        TabPage24.Name = "TabPage24"
        TabPage24.Padding = New System.Windows.Forms.Padding(3)
        TabPage24.Size = New System.Drawing.Size(1344, 615)
        TabPage24.TabIndex = 2
        TabPage24.Text = "SEM-3"
        '
        'GroupBox90
        '
        GroupBox90.Controls.Add(TextBox45)
        GroupBox90.Controls.Add(TextBox46)
        GroupBox90.Controls.Add(Label270)
        GroupBox90.Controls.Add(Label271)
        GroupBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox90.Location = New System.Drawing.Point(1170, 6)
        GroupBox90.Name = "GroupBox90"
        GroupBox90.Size = New System.Drawing.Size(168, 90)
        GroupBox90.TabIndex = 25
        GroupBox90.TabStop = False
        GroupBox90.Text = "Clock Board"
        '
        'TextBox45
        '
        TextBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox45.Location = New System.Drawing.Point(75, 54)
        TextBox45.Name = "TextBox45"
        TextBox45.Size = New System.Drawing.Size(78, 22)
        TextBox45.TabIndex = 3
        '
        'TextBox46
        '
        TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox46.Location = New System.Drawing.Point(75, 21)
        TextBox46.Name = "TextBox46"
        TextBox46.Size = New System.Drawing.Size(78, 22)
        TextBox46.TabIndex = 2
        '
        'Label270
        '
        Label270.AutoSize = True
        Label270.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label270.Location = New System.Drawing.Point(18, 54)
        Label270.Name = "Label270"
        Label270.Size = New System.Drawing.Size(39, 16)
        Label270.TabIndex = 1
        Label270.Text = "Date"
        '
        'Label271
        '
        Label271.AutoSize = True
        Label271.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label271.Location = New System.Drawing.Point(17, 23)
        Label271.Name = "Label271"
        Label271.Size = New System.Drawing.Size(37, 16)
        Label271.TabIndex = 0
        Label271.Text = "Time"
        '
        'Button72
        '
        Button72.Cursor = System.Windows.Forms.Cursors.Hand
        Button72.Location = New System.Drawing.Point(1127, 544)
        Button72.Name = "Button72"
        Button72.Size = New System.Drawing.Size(72, 26)
        Button72.TabIndex = 23
        Button72.Text = "EXIT"
        Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Button73.Cursor = System.Windows.Forms.Cursors.Hand
        Button73.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button73.Location = New System.Drawing.Point(1091, 338)
        Button73.Name = "Button73"
        Button73.Size = New System.Drawing.Size(131, 39)
        Button73.TabIndex = 22
        Button73.Text = "REFRESH"
        Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Button74.Cursor = System.Windows.Forms.Cursors.Hand
        Button74.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button74.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Button74.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button74.Location = New System.Drawing.Point(1091, 257)
        Button74.Name = "Button74"
        Button74.Size = New System.Drawing.Size(131, 39)
        Button74.TabIndex = 21
        Button74.Text = "GPA"
        Button74.UseVisualStyleBackColor = True
        '
        'GroupBox91
        '
        GroupBox91.Controls.Add(ComboBox208)
        GroupBox91.Controls.Add(Label272)
        GroupBox91.Controls.Add(ComboBox209)
        GroupBox91.Controls.Add(Label273)
        GroupBox91.Controls.Add(ComboBox210)
        GroupBox91.Controls.Add(Label274)
        GroupBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox91.ForeColor = System.Drawing.SystemColors.ControlText
        GroupBox91.Location = New System.Drawing.Point(87, 385)
        GroupBox91.Name = "GroupBox91"
        GroupBox91.Size = New System.Drawing.Size(934, 185)
        GroupBox91.TabIndex = 20
        GroupBox91.TabStop = False
        GroupBox91.Text = "PRACTICAL"
        '
        'ComboBox208
        '
        ComboBox208.FormattingEnabled = True
        ComboBox208.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox208.Location = New System.Drawing.Point(610, 141)
        ComboBox208.Name = "ComboBox208"
        ComboBox208.Size = New System.Drawing.Size(121, 21)
        ComboBox208.TabIndex = 33
        '
        'Label272
        '
        Label272.AutoSize = True
        Label272.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label272.Location = New System.Drawing.Point(51, 148)
        Label272.Name = "Label272"
        Label272.Size = New System.Drawing.Size(372, 19)
        Label272.TabIndex = 39
        Label272.Text = "9  CS1204 Object Oriented Programming Laboratory"
        '
        'ComboBox209
        '
        ComboBox209.FormattingEnabled = True
        ComboBox209.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox209.Location = New System.Drawing.Point(610, 88)
        ComboBox209.Name = "ComboBox209"
        ComboBox209.Size = New System.Drawing.Size(121, 21)
        ComboBox209.TabIndex = 32
        '
        'Label273
        '
        Label273.AutoSize = True
        Label273.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label273.ForeColor = System.Drawing.Color.Black
        Label273.Location = New System.Drawing.Point(51, 95)
        Label273.Name = "Label273"
        Label273.Size = New System.Drawing.Size(274, 19)
        Label273.TabIndex = 38
        Label273.Text = "8  CS1203 Data Structures Laboratory"
        '
        'ComboBox210
        '
        ComboBox210.FormattingEnabled = True
        ComboBox210.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox210.Location = New System.Drawing.Point(610, 35)
        ComboBox210.Name = "ComboBox210"
        ComboBox210.Size = New System.Drawing.Size(121, 21)
        ComboBox210.TabIndex = 31
        '
        'Label274
        '
        Label274.AutoSize = True
        Label274.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label274.Location = New System.Drawing.Point(51, 42)
        Label274.Name = "Label274"
        Label274.Size = New System.Drawing.Size(211, 19)
        Label274.TabIndex = 37
        Label274.Text = "7  EC1208 Digital Laboratory"
        '
        'GroupBox92
        '
        GroupBox92.Controls.Add(ComboBox211)
        GroupBox92.Controls.Add(ComboBox212)
        GroupBox92.Controls.Add(ComboBox213)
        GroupBox92.Controls.Add(ComboBox214)
        GroupBox92.Controls.Add(ComboBox215)
        GroupBox92.Controls.Add(ComboBox216)
        GroupBox92.Controls.Add(Label275)
        GroupBox92.Controls.Add(Label276)
        GroupBox92.Controls.Add(Label277)
        GroupBox92.Controls.Add(Label278)
        GroupBox92.Controls.Add(Label279)
        GroupBox92.Controls.Add(Label280)
        GroupBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox92.Location = New System.Drawing.Point(87, 37)
        GroupBox92.Name = "GroupBox92"
        GroupBox92.Size = New System.Drawing.Size(934, 329)
        GroupBox92.TabIndex = 19
        GroupBox92.TabStop = False
        GroupBox92.Text = "THEORY"
        '
        'ComboBox211
        '
        ComboBox211.FormattingEnabled = True
        ComboBox211.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox211.Location = New System.Drawing.Point(610, 291)
        ComboBox211.Name = "ComboBox211"
        ComboBox211.Size = New System.Drawing.Size(121, 21)
        ComboBox211.TabIndex = 30
        '
        'ComboBox212
        '
        ComboBox212.FormattingEnabled = True
        ComboBox212.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox212.Location = New System.Drawing.Point(610, 239)
        ComboBox212.Name = "ComboBox212"
        ComboBox212.Size = New System.Drawing.Size(121, 21)
        ComboBox212.TabIndex = 29
        '
        'ComboBox213
        '
        ComboBox213.FormattingEnabled = True
        ComboBox213.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox213.Location = New System.Drawing.Point(610, 186)
        ComboBox213.Name = "ComboBox213"
        ComboBox213.Size = New System.Drawing.Size(121, 21)
        ComboBox213.TabIndex = 28
        '
        'ComboBox214
        '
        ComboBox214.FormattingEnabled = True
        ComboBox214.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox214.Location = New System.Drawing.Point(610, 138)
        ComboBox214.Name = "ComboBox214"
        ComboBox214.Size = New System.Drawing.Size(121, 21)
        ComboBox214.TabIndex = 27
        '
        'ComboBox215
        '
        ComboBox215.FormattingEnabled = True
        ComboBox215.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox215.Location = New System.Drawing.Point(610, 86)
        ComboBox215.Name = "ComboBox215"
        ComboBox215.Size = New System.Drawing.Size(121, 21)
        ComboBox215.TabIndex = 26
        '
        'ComboBox216
        '
        ComboBox216.FormattingEnabled = True
        ComboBox216.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox216.Location = New System.Drawing.Point(610, 38)
        ComboBox216.Name = "ComboBox216"
        ComboBox216.Size = New System.Drawing.Size(121, 21)
        ComboBox216.TabIndex = 25
        '
        'Label275
        '
        Label275.AutoSize = True
        Label275.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label275.Location = New System.Drawing.Point(51, 298)
        Label275.Name = "Label275"
        Label275.Size = New System.Drawing.Size(359, 19)
        Label275.TabIndex = 24
        Label275.Text = "6  HS1201 Environmental Science and Engineering"
        '
        'Label276
        '
        Label276.AutoSize = True
        Label276.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label276.Location = New System.Drawing.Point(51, 246)
        Label276.Name = "Label276"
        Label276.Size = New System.Drawing.Size(282, 19)
        Label276.TabIndex = 23
        Label276.Text = "5  EC1211 Principles of Communication"
        '
        'Label277
        '
        Label277.AutoSize = True
        Label277.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label277.Location = New System.Drawing.Point(51, 193)
        Label277.Name = "Label277"
        Label277.Size = New System.Drawing.Size(191, 19)
        Label277.TabIndex = 22
        Label277.Text = "4  CS1201 Data Structures"
        '
        'Label278
        '
        Label278.AutoSize = True
        Label278.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label278.Location = New System.Drawing.Point(51, 142)
        Label278.Name = "Label278"
        Label278.Size = New System.Drawing.Size(341, 19)
        Label278.TabIndex = 21
        Label278.Text = "3  EC1206 Digital Principles and Systems Design"
        '
        'Label279
        '
        Label279.AutoSize = True
        Label279.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label279.Location = New System.Drawing.Point(51, 93)
        Label279.Name = "Label279"
        Label279.Size = New System.Drawing.Size(289, 19)
        Label279.TabIndex = 20
        Label279.Text = "2  CS1202 Object Oriented Programming"
        '
        'Label280
        '
        Label280.AutoSize = True
        Label280.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label280.Location = New System.Drawing.Point(51, 42)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(404, 19)
        Label280.TabIndex = 19
        Label280.Text = "1  MA1201 Transforms and Partial Differential Equations"
        '
        'TabPage25
        '
        TabPage25.BackColor = System.Drawing.Color.DodgerBlue
        TabPage25.Controls.Add(GroupBox93)
        TabPage25.Controls.Add(Button75)
        TabPage25.Controls.Add(Button76)
        TabPage25.Controls.Add(Button77)
        TabPage25.Controls.Add(GroupBox94)
        TabPage25.Controls.Add(GroupBox95)
        TabPage25.Location = New System.Drawing.Point(4, 22)
        TabPage25.Name = "TabPage25"
        TabPage25.Padding = New System.Windows.Forms.Padding(3)
        TabPage25.Size = New System.Drawing.Size(1344, 615)
        TabPage25.TabIndex = 3
        TabPage25.Text = "SEM-4"
        '
        'GroupBox93
        '
        GroupBox93.Controls.Add(TextBox47)
        GroupBox93.Controls.Add(TextBox48)
        GroupBox93.Controls.Add(Label281)
        GroupBox93.Controls.Add(Label282)
        GroupBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox93.Location = New System.Drawing.Point(1170, 6)
        GroupBox93.Name = "GroupBox93"
        GroupBox93.Size = New System.Drawing.Size(168, 90)
        GroupBox93.TabIndex = 25
        GroupBox93.TabStop = False
        GroupBox93.Text = "Clock Board"
        '
        'TextBox47
        '
        TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox47.Location = New System.Drawing.Point(75, 54)
        TextBox47.Name = "TextBox47"
        TextBox47.Size = New System.Drawing.Size(78, 22)
        TextBox47.TabIndex = 3
        '
        'TextBox48
        '
        TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox48.Location = New System.Drawing.Point(75, 21)
        TextBox48.Name = "TextBox48"
        TextBox48.Size = New System.Drawing.Size(78, 22)
        TextBox48.TabIndex = 2
        '
        'Label281
        '
        Label281.AutoSize = True
        Label281.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label281.Location = New System.Drawing.Point(18, 54)
        Label281.Name = "Label281"
        Label281.Size = New System.Drawing.Size(39, 16)
        Label281.TabIndex = 1
        Label281.Text = "Date"
        '
        'Label282
        '
        Label282.AutoSize = True
        Label282.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label282.Location = New System.Drawing.Point(17, 23)
        Label282.Name = "Label282"
        Label282.Size = New System.Drawing.Size(37, 16)
        Label282.TabIndex = 0
        Label282.Text = "Time"
        '
        'Button75
        '
        Button75.Cursor = System.Windows.Forms.Cursors.Hand
        Button75.Location = New System.Drawing.Point(1127, 544)
        Button75.Name = "Button75"
        Button75.Size = New System.Drawing.Size(72, 26)
        Button75.TabIndex = 23
        Button75.Text = "EXIT"
        Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Button76.Cursor = System.Windows.Forms.Cursors.Hand
        Button76.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button76.Location = New System.Drawing.Point(1091, 338)
        Button76.Name = "Button76"
        Button76.Size = New System.Drawing.Size(131, 39)
        Button76.TabIndex = 22
        Button76.Text = "REFRESH"
        Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Button77.Cursor = System.Windows.Forms.Cursors.Hand
        Button77.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Button77.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Button77.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button77.Location = New System.Drawing.Point(1091, 257)
        Button77.Name = "Button77"
        Button77.Size = New System.Drawing.Size(131, 39)
        Button77.TabIndex = 21
        Button77.Text = "GPA"
        Button77.UseVisualStyleBackColor = True
        '
        'GroupBox94
        '
        GroupBox94.Controls.Add(ComboBox217)
        GroupBox94.Controls.Add(Label283)
        GroupBox94.Controls.Add(ComboBox218)
        GroupBox94.Controls.Add(Label284)
        GroupBox94.Controls.Add(ComboBox219)
        GroupBox94.Controls.Add(Label285)
        GroupBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox94.ForeColor = System.Drawing.SystemColors.ControlText
        GroupBox94.Location = New System.Drawing.Point(87, 385)
        GroupBox94.Name = "GroupBox94"
        GroupBox94.Size = New System.Drawing.Size(934, 185)
        GroupBox94.TabIndex = 20
        GroupBox94.TabStop = False
        GroupBox94.Text = "PRACTICAL"
        '
        'ComboBox217
        '
        ComboBox217.FormattingEnabled = True
        ComboBox217.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox217.Location = New System.Drawing.Point(610, 141)
        ComboBox217.Name = "ComboBox217"
        ComboBox217.Size = New System.Drawing.Size(121, 21)
        ComboBox217.TabIndex = 33
        '
        'Label283
        '
        Label283.AutoSize = True
        Label283.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label283.Location = New System.Drawing.Point(51, 148)
        Label283.Name = "Label283"
        Label283.Size = New System.Drawing.Size(284, 19)
        Label283.TabIndex = 39
        Label283.Text = "9  EC1258 Microprocessors Laboratory"
        '
        'ComboBox218
        '
        ComboBox218.FormattingEnabled = True
        ComboBox218.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox218.Location = New System.Drawing.Point(610, 88)
        ComboBox218.Name = "ComboBox218"
        ComboBox218.Size = New System.Drawing.Size(121, 21)
        ComboBox218.TabIndex = 32
        '
        'Label284
        '
        Label284.AutoSize = True
        Label284.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label284.ForeColor = System.Drawing.Color.Black
        Label284.Location = New System.Drawing.Point(51, 95)
        Label284.Name = "Label284"
        Label284.Size = New System.Drawing.Size(294, 19)
        Label284.TabIndex = 38
        Label284.Text = "8  CS1255 Operating Systems Laboratory"
        '
        'ComboBox219
        '
        ComboBox219.FormattingEnabled = True
        ComboBox219.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox219.Location = New System.Drawing.Point(610, 35)
        ComboBox219.Name = "ComboBox219"
        ComboBox219.Size = New System.Drawing.Size(121, 21)
        ComboBox219.TabIndex = 31
        '
        'Label285
        '
        Label285.AutoSize = True
        Label285.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label285.Location = New System.Drawing.Point(51, 42)
        Label285.Name = "Label285"
        Label285.Size = New System.Drawing.Size(383, 19)
        Label285.TabIndex = 37
        Label285.Text = "7  CS1256 Database Management Systems Laboratory"
        '
        'GroupBox95
        '
        GroupBox95.Controls.Add(ComboBox220)
        GroupBox95.Controls.Add(ComboBox221)
        GroupBox95.Controls.Add(ComboBox222)
        GroupBox95.Controls.Add(ComboBox223)
        GroupBox95.Controls.Add(ComboBox224)
        GroupBox95.Controls.Add(ComboBox225)
        GroupBox95.Controls.Add(Label286)
        GroupBox95.Controls.Add(Label287)
        GroupBox95.Controls.Add(Label288)
        GroupBox95.Controls.Add(Label289)
        GroupBox95.Controls.Add(Label290)
        GroupBox95.Controls.Add(Label291)
        GroupBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox95.Location = New System.Drawing.Point(87, 37)
        GroupBox95.Name = "GroupBox95"
        GroupBox95.Size = New System.Drawing.Size(934, 329)
        GroupBox95.TabIndex = 19
        GroupBox95.TabStop = False
        GroupBox95.Text = "THEORY"
        '
        'ComboBox220
        '
        ComboBox220.FormattingEnabled = True
        ComboBox220.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox220.Location = New System.Drawing.Point(610, 291)
        ComboBox220.Name = "ComboBox220"
        ComboBox220.Size = New System.Drawing.Size(121, 21)
        ComboBox220.TabIndex = 30
        '
        'ComboBox221
        '
        ComboBox221.FormattingEnabled = True
        ComboBox221.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox221.Location = New System.Drawing.Point(610, 239)
        ComboBox221.Name = "ComboBox221"
        ComboBox221.Size = New System.Drawing.Size(121, 21)
        ComboBox221.TabIndex = 29
        '
        'ComboBox222
        '
        ComboBox222.FormattingEnabled = True
        ComboBox222.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox222.Location = New System.Drawing.Point(610, 186)
        ComboBox222.Name = "ComboBox222"
        ComboBox222.Size = New System.Drawing.Size(121, 21)
        ComboBox222.TabIndex = 28
        '
        'ComboBox223
        '
        ComboBox223.FormattingEnabled = True
        ComboBox223.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox223.Location = New System.Drawing.Point(610, 138)
        ComboBox223.Name = "ComboBox223"
        ComboBox223.Size = New System.Drawing.Size(121, 21)
        ComboBox223.TabIndex = 27
        '
        'ComboBox224
        '
        ComboBox224.FormattingEnabled = True
        ComboBox224.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox224.Location = New System.Drawing.Point(610, 86)
        ComboBox224.Name = "ComboBox224"
        ComboBox224.Size = New System.Drawing.Size(121, 21)
        ComboBox224.TabIndex = 26
        '
        'ComboBox225
        '
        ComboBox225.FormattingEnabled = True
        ComboBox225.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        ComboBox225.Location = New System.Drawing.Point(610, 38)
        ComboBox225.Name = "ComboBox225"
        ComboBox225.Size = New System.Drawing.Size(121, 21)
        ComboBox225.TabIndex = 25
        '
        'Label286
        '
        Label286.AutoSize = True
        Label286.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label286.Location = New System.Drawing.Point(51, 298)
        Label286.Name = "Label286"
        Label286.Size = New System.Drawing.Size(387, 19)
        Label286.TabIndex = 24
        Label286.Text = "6  IT1251 Software Engineering and Quality Assurance"
        '
        'Label287
        '
        Label287.AutoSize = True
        Label287.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label287.Location = New System.Drawing.Point(51, 246)
        Label287.Name = "Label287"
        Label287.Size = New System.Drawing.Size(211, 19)
        Label287.TabIndex = 23
        Label287.Text = "5  CS1253 Operating Systems"
        '
        'Label288
        '
        Label288.AutoSize = True
        Label288.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label288.Location = New System.Drawing.Point(51, 193)
        Label288.Name = "Label288"
        Label288.Size = New System.Drawing.Size(364, 19)
        Label288.TabIndex = 22
        Label288.Text = "4  CS1252 Computer Organization and Architecture"
        '
        'Label289
        '
        Label289.AutoSize = True
        Label289.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label289.Location = New System.Drawing.Point(51, 142)
        Label289.Name = "Label289"
        Label289.Size = New System.Drawing.Size(351, 19)
        Label289.TabIndex = 21
        Label289.Text = "3  EC1257 Microprocessors and Microcontrollers"
        '
        'Label290
        '
        Label290.AutoSize = True
        Label290.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label290.Location = New System.Drawing.Point(51, 93)
        Label290.Name = "Label290"
        Label290.Size = New System.Drawing.Size(300, 19)
        Label290.TabIndex = 20
        Label290.Text = "2  CS1254 Database Management Systems"
        '
        'Label291
        '
        Label291.AutoSize = True
        Label291.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label291.Location = New System.Drawing.Point(51, 42)
        Label291.Name = "Label291"
        Label291.Size = New System.Drawing.Size(318, 19)
        Label291.TabIndex = 19
        Label291.Text = "1  MA1252 Probability and Queueing Theory"
        '
        'TabPage26
        '
        TabPage26.BackColor = System.Drawing.Color.DodgerBlue
        TabPage26.Controls.Add(GroupBox96)
        TabPage26.Controls.Add(Button78)
        TabPage26.Controls.Add(Button79)
        TabPage26.Controls.Add(Button80)
        TabPage26.Controls.Add(GroupBox97)
        TabPage26.Controls.Add(GroupBox98)
        TabPage26.Location = New System.Drawing.Point(4, 22)
        TabPage26.Name = "TabPage26"
        TabPage26.Padding = New System.Windows.Forms.Padding(3)
        TabPage26.Size = New System.Drawing.Size(1344, 615)
        TabPage26.TabIndex = 4
        TabPage26.Text = "SEM-5"
        '
        'GroupBox96
        '
        GroupBox96.Controls.Add(TextBox49)
        GroupBox96.Controls.Add(TextBox50)
        GroupBox96.Controls.Add(Label292)
        GroupBox96.Controls.Add(Label293)
        GroupBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox96.Location = New System.Drawing.Point(1170, 6)
        GroupBox96.Name = "GroupBox96"
        GroupBox96.Size = New System.Drawing.Size(168, 90)
        GroupBox96.TabIndex = 25
        GroupBox96.TabStop = False
        GroupBox96.Text = "Clock Board"
    End Sub

End Class
