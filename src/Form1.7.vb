Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()

        Me.RadioButton133.AutoSize = True
        Me.RadioButton133.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton133.Name = "RadioButton133"
        Me.RadioButton133.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton133.TabIndex = 11
        Me.RadioButton133.TabStop = True
        Me.RadioButton133.Text = "B"
        Me.RadioButton133.UseVisualStyleBackColor = True
        '
        'RadioButton134
        '
        Me.RadioButton134.AutoSize = True
        Me.RadioButton134.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton134.Name = "RadioButton134"
        Me.RadioButton134.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton134.TabIndex = 13
        Me.RadioButton134.TabStop = True
        Me.RadioButton134.Text = "D"
        Me.RadioButton134.UseVisualStyleBackColor = True
        '
        'RadioButton135
        '
        Me.RadioButton135.AutoSize = True
        Me.RadioButton135.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton135.Name = "RadioButton135"
        Me.RadioButton135.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton135.TabIndex = 12
        Me.RadioButton135.TabStop = True
        Me.RadioButton135.Text = "C"
        Me.RadioButton135.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.RadioButton136)
        Me.GroupBox19.Controls.Add(Me.RadioButton137)
        Me.GroupBox19.Controls.Add(Me.RadioButton138)
        Me.GroupBox19.Controls.Add(Me.RadioButton139)
        Me.GroupBox19.Controls.Add(Me.RadioButton140)
        Me.GroupBox19.Controls.Add(Me.RadioButton141)
        Me.GroupBox19.Controls.Add(Me.RadioButton142)
        Me.GroupBox19.Controls.Add(Me.RadioButton143)
        Me.GroupBox19.Controls.Add(Me.RadioButton144)
        Me.GroupBox19.Location = New System.Drawing.Point(433, 129)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox19.TabIndex = 30
        Me.GroupBox19.TabStop = False
        '
        'RadioButton136
        '
        Me.RadioButton136.AutoSize = True
        Me.RadioButton136.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton136.Name = "RadioButton136"
        Me.RadioButton136.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton136.TabIndex = 18
        Me.RadioButton136.TabStop = True
        Me.RadioButton136.Text = "UA"
        Me.RadioButton136.UseVisualStyleBackColor = True
        '
        'RadioButton137
        '
        Me.RadioButton137.AutoSize = True
        Me.RadioButton137.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton137.Name = "RadioButton137"
        Me.RadioButton137.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton137.TabIndex = 17
        Me.RadioButton137.TabStop = True
        Me.RadioButton137.Text = "H"
        Me.RadioButton137.UseVisualStyleBackColor = True
        '
        'RadioButton138
        '
        Me.RadioButton138.AutoSize = True
        Me.RadioButton138.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton138.Name = "RadioButton138"
        Me.RadioButton138.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton138.TabIndex = 16
        Me.RadioButton138.TabStop = True
        Me.RadioButton138.Text = "U"
        Me.RadioButton138.UseVisualStyleBackColor = True
        '
        'RadioButton139
        '
        Me.RadioButton139.AutoSize = True
        Me.RadioButton139.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton139.Name = "RadioButton139"
        Me.RadioButton139.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton139.TabIndex = 15
        Me.RadioButton139.TabStop = True
        Me.RadioButton139.Text = "S"
        Me.RadioButton139.UseVisualStyleBackColor = True
        '
        'RadioButton140
        '
        Me.RadioButton140.AutoSize = True
        Me.RadioButton140.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton140.Name = "RadioButton140"
        Me.RadioButton140.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton140.TabIndex = 0
        Me.RadioButton140.TabStop = True
        Me.RadioButton140.Text = "A"
        Me.RadioButton140.UseVisualStyleBackColor = True
        '
        'RadioButton141
        '
        Me.RadioButton141.AutoSize = True
        Me.RadioButton141.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton141.Name = "RadioButton141"
        Me.RadioButton141.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton141.TabIndex = 14
        Me.RadioButton141.TabStop = True
        Me.RadioButton141.Text = "E"
        Me.RadioButton141.UseVisualStyleBackColor = True
        '
        'RadioButton142
        '
        Me.RadioButton142.AutoSize = True
        Me.RadioButton142.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton142.Name = "RadioButton142"
        Me.RadioButton142.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton142.TabIndex = 11
        Me.RadioButton142.TabStop = True
        Me.RadioButton142.Text = "B"
        Me.RadioButton142.UseVisualStyleBackColor = True
        '
        'RadioButton143
        '
        Me.RadioButton143.AutoSize = True
        Me.RadioButton143.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton143.Name = "RadioButton143"
        Me.RadioButton143.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton143.TabIndex = 13
        Me.RadioButton143.TabStop = True
        Me.RadioButton143.Text = "D"
        Me.RadioButton143.UseVisualStyleBackColor = True
        '
        'RadioButton144
        '
        Me.RadioButton144.AutoSize = True
        Me.RadioButton144.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton144.Name = "RadioButton144"
        Me.RadioButton144.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton144.TabIndex = 12
        Me.RadioButton144.TabStop = True
        Me.RadioButton144.Text = "C"
        Me.RadioButton144.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.RadioButton145)
        Me.GroupBox20.Controls.Add(Me.RadioButton146)
        Me.GroupBox20.Controls.Add(Me.RadioButton147)
        Me.GroupBox20.Controls.Add(Me.RadioButton148)
        Me.GroupBox20.Controls.Add(Me.RadioButton149)
        Me.GroupBox20.Controls.Add(Me.RadioButton150)
        Me.GroupBox20.Controls.Add(Me.RadioButton151)
        Me.GroupBox20.Controls.Add(Me.RadioButton152)
        Me.GroupBox20.Controls.Add(Me.RadioButton153)
        Me.GroupBox20.Location = New System.Drawing.Point(433, 80)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox20.TabIndex = 29
        Me.GroupBox20.TabStop = False
        '
        'RadioButton145
        '
        Me.RadioButton145.AutoSize = True
        Me.RadioButton145.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton145.Name = "RadioButton145"
        Me.RadioButton145.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton145.TabIndex = 18
        Me.RadioButton145.TabStop = True
        Me.RadioButton145.Text = "UA"
        Me.RadioButton145.UseVisualStyleBackColor = True
        '
        'RadioButton146
        '
        Me.RadioButton146.AutoSize = True
        Me.RadioButton146.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton146.Name = "RadioButton146"
        Me.RadioButton146.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton146.TabIndex = 17
        Me.RadioButton146.TabStop = True
        Me.RadioButton146.Text = "H"
        Me.RadioButton146.UseVisualStyleBackColor = True
        '
        'RadioButton147
        '
        Me.RadioButton147.AutoSize = True
        Me.RadioButton147.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton147.Name = "RadioButton147"
        Me.RadioButton147.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton147.TabIndex = 16
        Me.RadioButton147.TabStop = True
        Me.RadioButton147.Text = "U"
        Me.RadioButton147.UseVisualStyleBackColor = True
        '
        'RadioButton148
        '
        Me.RadioButton148.AutoSize = True
        Me.RadioButton148.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton148.Name = "RadioButton148"
        Me.RadioButton148.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton148.TabIndex = 15
        Me.RadioButton148.TabStop = True
        Me.RadioButton148.Text = "S"
        Me.RadioButton148.UseVisualStyleBackColor = True
        '
        'RadioButton149
        '
        Me.RadioButton149.AutoSize = True
        Me.RadioButton149.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton149.Name = "RadioButton149"
        Me.RadioButton149.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton149.TabIndex = 0
        Me.RadioButton149.TabStop = True
        Me.RadioButton149.Text = "A"
        Me.RadioButton149.UseVisualStyleBackColor = True
        '
        'RadioButton150
        '
        Me.RadioButton150.AutoSize = True
        Me.RadioButton150.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton150.Name = "RadioButton150"
        Me.RadioButton150.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton150.TabIndex = 14
        Me.RadioButton150.TabStop = True
        Me.RadioButton150.Text = "E"
        Me.RadioButton150.UseVisualStyleBackColor = True
        '
        'RadioButton151
        '
        Me.RadioButton151.AutoSize = True
        Me.RadioButton151.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton151.Name = "RadioButton151"
        Me.RadioButton151.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton151.TabIndex = 11
        Me.RadioButton151.TabStop = True
        Me.RadioButton151.Text = "B"
        Me.RadioButton151.UseVisualStyleBackColor = True
        '
        'RadioButton152
        '
        Me.RadioButton152.AutoSize = True
        Me.RadioButton152.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton152.Name = "RadioButton152"
        Me.RadioButton152.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton152.TabIndex = 13
        Me.RadioButton152.TabStop = True
        Me.RadioButton152.Text = "D"
        Me.RadioButton152.UseVisualStyleBackColor = True
        '
        'RadioButton153
        '
        Me.RadioButton153.AutoSize = True
        Me.RadioButton153.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton153.Name = "RadioButton153"
        Me.RadioButton153.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton153.TabIndex = 12
        Me.RadioButton153.TabStop = True
        Me.RadioButton153.Text = "C"
        Me.RadioButton153.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RadioButton154)
        Me.GroupBox21.Controls.Add(Me.RadioButton155)
        Me.GroupBox21.Controls.Add(Me.RadioButton156)
        Me.GroupBox21.Controls.Add(Me.RadioButton157)
        Me.GroupBox21.Controls.Add(Me.RadioButton158)
        Me.GroupBox21.Controls.Add(Me.RadioButton159)
        Me.GroupBox21.Controls.Add(Me.RadioButton160)
        Me.GroupBox21.Controls.Add(Me.RadioButton161)
        Me.GroupBox21.Controls.Add(Me.RadioButton162)
        Me.GroupBox21.Location = New System.Drawing.Point(433, 28)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox21.TabIndex = 28
        Me.GroupBox21.TabStop = False
        '
        'RadioButton154
        '
        Me.RadioButton154.AutoSize = True
        Me.RadioButton154.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton154.Name = "RadioButton154"
        Me.RadioButton154.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton154.TabIndex = 18
        Me.RadioButton154.TabStop = True
        Me.RadioButton154.Text = "UA"
        Me.RadioButton154.UseVisualStyleBackColor = True
        '
        'RadioButton155
        '
        Me.RadioButton155.AutoSize = True
        Me.RadioButton155.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton155.Name = "RadioButton155"
        Me.RadioButton155.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton155.TabIndex = 17
        Me.RadioButton155.TabStop = True
        Me.RadioButton155.Text = "H"
        Me.RadioButton155.UseVisualStyleBackColor = True
        '
        'RadioButton156
        '
        Me.RadioButton156.AutoSize = True
        Me.RadioButton156.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton156.Name = "RadioButton156"
        Me.RadioButton156.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton156.TabIndex = 16
        Me.RadioButton156.TabStop = True
        Me.RadioButton156.Text = "U"
        Me.RadioButton156.UseVisualStyleBackColor = True
        '
        'RadioButton157
        '
        Me.RadioButton157.AutoSize = True
        Me.RadioButton157.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton157.Name = "RadioButton157"
        Me.RadioButton157.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton157.TabIndex = 15
        Me.RadioButton157.TabStop = True
        Me.RadioButton157.Text = "S"
        Me.RadioButton157.UseVisualStyleBackColor = True
        '
        'RadioButton158
        '
        Me.RadioButton158.AutoSize = True
        Me.RadioButton158.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton158.Name = "RadioButton158"
        Me.RadioButton158.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton158.TabIndex = 0
        Me.RadioButton158.TabStop = True
        Me.RadioButton158.Text = "A"
        Me.RadioButton158.UseVisualStyleBackColor = True
        '
        'RadioButton159
        '
        Me.RadioButton159.AutoSize = True
        Me.RadioButton159.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton159.Name = "RadioButton159"
        Me.RadioButton159.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton159.TabIndex = 14
        Me.RadioButton159.TabStop = True
        Me.RadioButton159.Text = "E"
        Me.RadioButton159.UseVisualStyleBackColor = True
        '
        'RadioButton160
        '
        Me.RadioButton160.AutoSize = True
        Me.RadioButton160.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton160.Name = "RadioButton160"
        Me.RadioButton160.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton160.TabIndex = 11
        Me.RadioButton160.TabStop = True
        Me.RadioButton160.Text = "B"
        Me.RadioButton160.UseVisualStyleBackColor = True
        '
        'RadioButton161
        '
        Me.RadioButton161.AutoSize = True
        Me.RadioButton161.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton161.Name = "RadioButton161"
        Me.RadioButton161.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton161.TabIndex = 13
        Me.RadioButton161.TabStop = True
        Me.RadioButton161.Text = "D"
        Me.RadioButton161.UseVisualStyleBackColor = True
        '
        'RadioButton162
        '
        Me.RadioButton162.AutoSize = True
        Me.RadioButton162.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton162.Name = "RadioButton162"
        Me.RadioButton162.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton162.TabIndex = 12
        Me.RadioButton162.TabStop = True
        Me.RadioButton162.Text = "C"
        Me.RadioButton162.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(51, 298)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Label13"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(51, 246)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Label14"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(51, 193)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(51, 142)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(51, 93)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Label17"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(51, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Label18"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1081, 203)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(131, 39)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "GET"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.GroupBox23)
        Me.GroupBox22.Controls.Add(Me.GroupBox24)
        Me.GroupBox22.Controls.Add(Me.GroupBox25)
        Me.GroupBox22.Controls.Add(Me.Label19)
        Me.GroupBox22.Controls.Add(Me.Label20)
        Me.GroupBox22.Controls.Add(Me.Label21)
        Me.GroupBox22.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox22.TabIndex = 20
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "PRACTICAL"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RadioButton163)
        Me.GroupBox23.Controls.Add(Me.RadioButton164)
        Me.GroupBox23.Controls.Add(Me.RadioButton165)
        Me.GroupBox23.Controls.Add(Me.RadioButton166)
        Me.GroupBox23.Controls.Add(Me.RadioButton167)
        Me.GroupBox23.Controls.Add(Me.RadioButton168)
        Me.GroupBox23.Controls.Add(Me.RadioButton169)
        Me.GroupBox23.Controls.Add(Me.RadioButton170)
        Me.GroupBox23.Controls.Add(Me.RadioButton171)
        Me.GroupBox23.Location = New System.Drawing.Point(433, 135)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox23.TabIndex = 42
        Me.GroupBox23.TabStop = False
        '
        'RadioButton163
        '
        Me.RadioButton163.AutoSize = True
        Me.RadioButton163.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton163.Name = "RadioButton163"
        Me.RadioButton163.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton163.TabIndex = 18
        Me.RadioButton163.TabStop = True
        Me.RadioButton163.Text = "UA"
        Me.RadioButton163.UseVisualStyleBackColor = True
        '
        'RadioButton164
        '
        Me.RadioButton164.AutoSize = True
        Me.RadioButton164.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton164.Name = "RadioButton164"
        Me.RadioButton164.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton164.TabIndex = 17
        Me.RadioButton164.TabStop = True
        Me.RadioButton164.Text = "H"
        Me.RadioButton164.UseVisualStyleBackColor = True
        '
        'RadioButton165
        '
        Me.RadioButton165.AutoSize = True
        Me.RadioButton165.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton165.Name = "RadioButton165"
        Me.RadioButton165.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton165.TabIndex = 16
        Me.RadioButton165.TabStop = True
        Me.RadioButton165.Text = "U"
        Me.RadioButton165.UseVisualStyleBackColor = True
        '
        'RadioButton166
        '
        Me.RadioButton166.AutoSize = True
        Me.RadioButton166.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton166.Name = "RadioButton166"
        Me.RadioButton166.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton166.TabIndex = 15
        Me.RadioButton166.TabStop = True
        Me.RadioButton166.Text = "S"
        Me.RadioButton166.UseVisualStyleBackColor = True
        '
        'RadioButton167
        '
        Me.RadioButton167.AutoSize = True
        Me.RadioButton167.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton167.Name = "RadioButton167"
        Me.RadioButton167.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton167.TabIndex = 0
        Me.RadioButton167.TabStop = True
        Me.RadioButton167.Text = "A"
        Me.RadioButton167.UseVisualStyleBackColor = True
        '
        'RadioButton168
        '
        Me.RadioButton168.AutoSize = True
        Me.RadioButton168.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton168.Name = "RadioButton168"
        Me.RadioButton168.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton168.TabIndex = 14
        Me.RadioButton168.TabStop = True
        Me.RadioButton168.Text = "E"
        Me.RadioButton168.UseVisualStyleBackColor = True
        '
        'RadioButton169
        '
        Me.RadioButton169.AutoSize = True
        Me.RadioButton169.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton169.Name = "RadioButton169"
        Me.RadioButton169.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton169.TabIndex = 11
        Me.RadioButton169.TabStop = True
        Me.RadioButton169.Text = "B"
        Me.RadioButton169.UseVisualStyleBackColor = True
        '
        'RadioButton170
        '
        Me.RadioButton170.AutoSize = True
        Me.RadioButton170.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton170.Name = "RadioButton170"
        Me.RadioButton170.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton170.TabIndex = 13
        Me.RadioButton170.TabStop = True
        Me.RadioButton170.Text = "D"
        Me.RadioButton170.UseVisualStyleBackColor = True
        '
        'RadioButton171
        '
        Me.RadioButton171.AutoSize = True
        Me.RadioButton171.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton171.Name = "RadioButton171"
        Me.RadioButton171.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton171.TabIndex = 12
        Me.RadioButton171.TabStop = True
        Me.RadioButton171.Text = "C"
        Me.RadioButton171.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RadioButton172)
        Me.GroupBox24.Controls.Add(Me.RadioButton173)
        Me.GroupBox24.Controls.Add(Me.RadioButton174)
        Me.GroupBox24.Controls.Add(Me.RadioButton175)
        Me.GroupBox24.Controls.Add(Me.RadioButton176)
        Me.GroupBox24.Controls.Add(Me.RadioButton177)
        Me.GroupBox24.Controls.Add(Me.RadioButton178)
        Me.GroupBox24.Controls.Add(Me.RadioButton179)
        Me.GroupBox24.Controls.Add(Me.RadioButton180)
        Me.GroupBox24.Location = New System.Drawing.Point(433, 82)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox24.TabIndex = 41
        Me.GroupBox24.TabStop = False
        '
        'RadioButton172
        '
        Me.RadioButton172.AutoSize = True
        Me.RadioButton172.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton172.Name = "RadioButton172"
        Me.RadioButton172.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton172.TabIndex = 18
        Me.RadioButton172.TabStop = True
        Me.RadioButton172.Text = "UA"
        Me.RadioButton172.UseVisualStyleBackColor = True
        '
        'RadioButton173
        '
        Me.RadioButton173.AutoSize = True
        Me.RadioButton173.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton173.Name = "RadioButton173"
        Me.RadioButton173.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton173.TabIndex = 17
        Me.RadioButton173.TabStop = True
        Me.RadioButton173.Text = "H"
        Me.RadioButton173.UseVisualStyleBackColor = True
        '
        'RadioButton174
        '
        Me.RadioButton174.AutoSize = True
        Me.RadioButton174.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton174.Name = "RadioButton174"
        Me.RadioButton174.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton174.TabIndex = 16
        Me.RadioButton174.TabStop = True
        Me.RadioButton174.Text = "U"
        Me.RadioButton174.UseVisualStyleBackColor = True
        '
        'RadioButton175
        '
        Me.RadioButton175.AutoSize = True
        Me.RadioButton175.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton175.Name = "RadioButton175"
        Me.RadioButton175.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton175.TabIndex = 15
        Me.RadioButton175.TabStop = True
        Me.RadioButton175.Text = "S"
        Me.RadioButton175.UseVisualStyleBackColor = True
        '
        'RadioButton176
        '
        Me.RadioButton176.AutoSize = True
        Me.RadioButton176.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton176.Name = "RadioButton176"
        Me.RadioButton176.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton176.TabIndex = 0
        Me.RadioButton176.TabStop = True
        Me.RadioButton176.Text = "A"
        Me.RadioButton176.UseVisualStyleBackColor = True
        '
        'RadioButton177
        '
        Me.RadioButton177.AutoSize = True
        Me.RadioButton177.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton177.Name = "RadioButton177"
        Me.RadioButton177.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton177.TabIndex = 14
        Me.RadioButton177.TabStop = True
        Me.RadioButton177.Text = "E"
        Me.RadioButton177.UseVisualStyleBackColor = True
        '
        'RadioButton178
        '
        Me.RadioButton178.AutoSize = True
        Me.RadioButton178.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton178.Name = "RadioButton178"
        Me.RadioButton178.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton178.TabIndex = 11
        Me.RadioButton178.TabStop = True
        Me.RadioButton178.Text = "B"
        Me.RadioButton178.UseVisualStyleBackColor = True
        '
        'RadioButton179
        '
        Me.RadioButton179.AutoSize = True
        Me.RadioButton179.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton179.Name = "RadioButton179"
        Me.RadioButton179.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton179.TabIndex = 13
        Me.RadioButton179.TabStop = True
        Me.RadioButton179.Text = "D"
        Me.RadioButton179.UseVisualStyleBackColor = True
        '
        'RadioButton180
        '
        Me.RadioButton180.AutoSize = True
        Me.RadioButton180.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton180.Name = "RadioButton180"
        Me.RadioButton180.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton180.TabIndex = 12
        Me.RadioButton180.TabStop = True
        Me.RadioButton180.Text = "C"
        Me.RadioButton180.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RadioButton181)
        Me.GroupBox25.Controls.Add(Me.RadioButton182)
        Me.GroupBox25.Controls.Add(Me.RadioButton183)
        Me.GroupBox25.Controls.Add(Me.RadioButton184)
        Me.GroupBox25.Controls.Add(Me.RadioButton185)
        Me.GroupBox25.Controls.Add(Me.RadioButton186)
        Me.GroupBox25.Controls.Add(Me.RadioButton187)
        Me.GroupBox25.Controls.Add(Me.RadioButton188)
        Me.GroupBox25.Controls.Add(Me.RadioButton189)
        Me.GroupBox25.Location = New System.Drawing.Point(433, 29)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox25.TabIndex = 40
        Me.GroupBox25.TabStop = False
        '
        'RadioButton181
        '
        Me.RadioButton181.AutoSize = True
        Me.RadioButton181.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton181.Name = "RadioButton181"
        Me.RadioButton181.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton181.TabIndex = 18
        Me.RadioButton181.TabStop = True
        Me.RadioButton181.Text = "UA"
        Me.RadioButton181.UseVisualStyleBackColor = True
        '
        'RadioButton182
        '
        Me.RadioButton182.AutoSize = True
        Me.RadioButton182.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton182.Name = "RadioButton182"
        Me.RadioButton182.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton182.TabIndex = 17
        Me.RadioButton182.TabStop = True
        Me.RadioButton182.Text = "H"
        Me.RadioButton182.UseVisualStyleBackColor = True
        '
        'RadioButton183
        '
        Me.RadioButton183.AutoSize = True
        Me.RadioButton183.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton183.Name = "RadioButton183"
        Me.RadioButton183.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton183.TabIndex = 16
        Me.RadioButton183.TabStop = True
        Me.RadioButton183.Text = "U"
        Me.RadioButton183.UseVisualStyleBackColor = True
        '
        'RadioButton184
        '
        Me.RadioButton184.AutoSize = True
        Me.RadioButton184.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton184.Name = "RadioButton184"
        Me.RadioButton184.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton184.TabIndex = 15
        Me.RadioButton184.TabStop = True
        Me.RadioButton184.Text = "S"
        Me.RadioButton184.UseVisualStyleBackColor = True
        '
        'RadioButton185
        '
        Me.RadioButton185.AutoSize = True
        Me.RadioButton185.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton185.Name = "RadioButton185"
        Me.RadioButton185.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton185.TabIndex = 0
        Me.RadioButton185.TabStop = True
        Me.RadioButton185.Text = "A"
        Me.RadioButton185.UseVisualStyleBackColor = True
        '
        'RadioButton186
        '
        Me.RadioButton186.AutoSize = True
        Me.RadioButton186.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton186.Name = "RadioButton186"
        Me.RadioButton186.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton186.TabIndex = 14
        Me.RadioButton186.TabStop = True
        Me.RadioButton186.Text = "E"
        Me.RadioButton186.UseVisualStyleBackColor = True
        '
        'RadioButton187
        '
        Me.RadioButton187.AutoSize = True
        Me.RadioButton187.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton187.Name = "RadioButton187"
        Me.RadioButton187.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton187.TabIndex = 11
        Me.RadioButton187.TabStop = True
        Me.RadioButton187.Text = "B"
        Me.RadioButton187.UseVisualStyleBackColor = True
        '
        'RadioButton188
        '
        Me.RadioButton188.AutoSize = True
        Me.RadioButton188.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton188.Name = "RadioButton188"
        Me.RadioButton188.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton188.TabIndex = 13
        Me.RadioButton188.TabStop = True
        Me.RadioButton188.Text = "D"
        Me.RadioButton188.UseVisualStyleBackColor = True
        '
        'RadioButton189
        '
        Me.RadioButton189.AutoSize = True
        Me.RadioButton189.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton189.Name = "RadioButton189"
        Me.RadioButton189.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton189.TabIndex = 12
        Me.RadioButton189.TabStop = True
        Me.RadioButton189.Text = "C"
        Me.RadioButton189.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(51, 148)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(51, 95)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Label20"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(51, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "Label21"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.GroupBox27)
        Me.GroupBox26.Controls.Add(Me.GroupBox28)
        Me.GroupBox26.Controls.Add(Me.GroupBox29)
        Me.GroupBox26.Controls.Add(Me.GroupBox30)
        Me.GroupBox26.Controls.Add(Me.GroupBox31)
        Me.GroupBox26.Controls.Add(Me.GroupBox32)
        Me.GroupBox26.Controls.Add(Me.Label22)
        Me.GroupBox26.Controls.Add(Me.Label23)
        Me.GroupBox26.Controls.Add(Me.Label24)
        Me.GroupBox26.Controls.Add(Me.Label25)
        Me.GroupBox26.Controls.Add(Me.Label26)
        Me.GroupBox26.Controls.Add(Me.Label27)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox26.TabIndex = 19
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "THEORY"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.RadioButton190)
        Me.GroupBox27.Controls.Add(Me.RadioButton191)
        Me.GroupBox27.Controls.Add(Me.RadioButton192)
        Me.GroupBox27.Controls.Add(Me.RadioButton193)
        Me.GroupBox27.Controls.Add(Me.RadioButton194)
        Me.GroupBox27.Controls.Add(Me.RadioButton195)
        Me.GroupBox27.Controls.Add(Me.RadioButton196)
        Me.GroupBox27.Controls.Add(Me.RadioButton197)
        Me.GroupBox27.Controls.Add(Me.RadioButton198)
        Me.GroupBox27.Location = New System.Drawing.Point(433, 285)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox27.TabIndex = 33
        Me.GroupBox27.TabStop = False
        '
        'RadioButton190
        '
        Me.RadioButton190.AutoSize = True
        Me.RadioButton190.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton190.Name = "RadioButton190"
        Me.RadioButton190.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton190.TabIndex = 18
        Me.RadioButton190.TabStop = True
        Me.RadioButton190.Text = "UA"
        Me.RadioButton190.UseVisualStyleBackColor = True
        '
        'RadioButton191
        '
        Me.RadioButton191.AutoSize = True
        Me.RadioButton191.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton191.Name = "RadioButton191"
        Me.RadioButton191.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton191.TabIndex = 17
        Me.RadioButton191.TabStop = True
        Me.RadioButton191.Text = "H"
        Me.RadioButton191.UseVisualStyleBackColor = True
        '
        'RadioButton192
        '
        Me.RadioButton192.AutoSize = True
        Me.RadioButton192.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton192.Name = "RadioButton192"
        Me.RadioButton192.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton192.TabIndex = 16
        Me.RadioButton192.TabStop = True
        Me.RadioButton192.Text = "U"
        Me.RadioButton192.UseVisualStyleBackColor = True
        '
        'RadioButton193
        '
        Me.RadioButton193.AutoSize = True
        Me.RadioButton193.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton193.Name = "RadioButton193"
        Me.RadioButton193.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton193.TabIndex = 15
        Me.RadioButton193.TabStop = True
        Me.RadioButton193.Text = "S"
        Me.RadioButton193.UseVisualStyleBackColor = True
        '
        'RadioButton194
        '
        Me.RadioButton194.AutoSize = True
        Me.RadioButton194.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton194.Name = "RadioButton194"
        Me.RadioButton194.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton194.TabIndex = 0
        Me.RadioButton194.TabStop = True
        Me.RadioButton194.Text = "A"
        Me.RadioButton194.UseVisualStyleBackColor = True
        '
        'RadioButton195
        '
        Me.RadioButton195.AutoSize = True
        Me.RadioButton195.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton195.Name = "RadioButton195"
        Me.RadioButton195.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton195.TabIndex = 14
        Me.RadioButton195.TabStop = True
        Me.RadioButton195.Text = "E"
        Me.RadioButton195.UseVisualStyleBackColor = True
        '
        'RadioButton196
        '
        Me.RadioButton196.AutoSize = True
        Me.RadioButton196.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton196.Name = "RadioButton196"
        Me.RadioButton196.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton196.TabIndex = 11
        Me.RadioButton196.TabStop = True
        Me.RadioButton196.Text = "B"
        Me.RadioButton196.UseVisualStyleBackColor = True
        '
        'RadioButton197
        '
        Me.RadioButton197.AutoSize = True
        Me.RadioButton197.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton197.Name = "RadioButton197"
        Me.RadioButton197.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton197.TabIndex = 13
        Me.RadioButton197.TabStop = True
        Me.RadioButton197.Text = "D"
        Me.RadioButton197.UseVisualStyleBackColor = True
        '
        'RadioButton198
        '
        Me.RadioButton198.AutoSize = True
        Me.RadioButton198.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton198.Name = "RadioButton198"
        Me.RadioButton198.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton198.TabIndex = 12
        Me.RadioButton198.TabStop = True
        Me.RadioButton198.Text = "C"
        Me.RadioButton198.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.RadioButton199)
        Me.GroupBox28.Controls.Add(Me.RadioButton200)
        Me.GroupBox28.Controls.Add(Me.RadioButton201)
        Me.GroupBox28.Controls.Add(Me.RadioButton202)
        Me.GroupBox28.Controls.Add(Me.RadioButton203)
        Me.GroupBox28.Controls.Add(Me.RadioButton204)
        Me.GroupBox28.Controls.Add(Me.RadioButton205)
        Me.GroupBox28.Controls.Add(Me.RadioButton206)
        Me.GroupBox28.Controls.Add(Me.RadioButton207)
        Me.GroupBox28.Location = New System.Drawing.Point(433, 233)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox28.TabIndex = 32
        Me.GroupBox28.TabStop = False
        '
        'RadioButton199
        '
        Me.RadioButton199.AutoSize = True
        Me.RadioButton199.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton199.Name = "RadioButton199"
        Me.RadioButton199.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton199.TabIndex = 18
        Me.RadioButton199.TabStop = True
        Me.RadioButton199.Text = "UA"
        Me.RadioButton199.UseVisualStyleBackColor = True
        '
        'RadioButton200
        '
        Me.RadioButton200.AutoSize = True
        Me.RadioButton200.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton200.Name = "RadioButton200"
        Me.RadioButton200.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton200.TabIndex = 17
        Me.RadioButton200.TabStop = True
        Me.RadioButton200.Text = "H"
        Me.RadioButton200.UseVisualStyleBackColor = True
        '
        'RadioButton201
        '
        Me.RadioButton201.AutoSize = True
        Me.RadioButton201.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton201.Name = "RadioButton201"
        Me.RadioButton201.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton201.TabIndex = 16
        Me.RadioButton201.TabStop = True
        Me.RadioButton201.Text = "U"
        Me.RadioButton201.UseVisualStyleBackColor = True
        '
        'RadioButton202
        '
        Me.RadioButton202.AutoSize = True
        Me.RadioButton202.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton202.Name = "RadioButton202"
        Me.RadioButton202.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton202.TabIndex = 15
        Me.RadioButton202.TabStop = True
        Me.RadioButton202.Text = "S"
        Me.RadioButton202.UseVisualStyleBackColor = True
        '
        'RadioButton203
        '
        Me.RadioButton203.AutoSize = True
        Me.RadioButton203.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton203.Name = "RadioButton203"
        Me.RadioButton203.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton203.TabIndex = 0
        Me.RadioButton203.TabStop = True
        Me.RadioButton203.Text = "A"
        Me.RadioButton203.UseVisualStyleBackColor = True
        '
        'RadioButton204
        '
        Me.RadioButton204.AutoSize = True
        Me.RadioButton204.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton204.Name = "RadioButton204"
        Me.RadioButton204.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton204.TabIndex = 14
        Me.RadioButton204.TabStop = True
        Me.RadioButton204.Text = "E"
        Me.RadioButton204.UseVisualStyleBackColor = True
        '
        'RadioButton205
        '
        Me.RadioButton205.AutoSize = True
        Me.RadioButton205.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton205.Name = "RadioButton205"
        Me.RadioButton205.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton205.TabIndex = 11
        Me.RadioButton205.TabStop = True
        Me.RadioButton205.Text = "B"
        Me.RadioButton205.UseVisualStyleBackColor = True
        '
        'RadioButton206
        '
        Me.RadioButton206.AutoSize = True
        Me.RadioButton206.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton206.Name = "RadioButton206"
        Me.RadioButton206.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton206.TabIndex = 13
        Me.RadioButton206.TabStop = True
        Me.RadioButton206.Text = "D"
        Me.RadioButton206.UseVisualStyleBackColor = True
        '
        'RadioButton207
        '
        Me.RadioButton207.AutoSize = True
        Me.RadioButton207.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton207.Name = "RadioButton207"
        Me.RadioButton207.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton207.TabIndex = 12
        Me.RadioButton207.TabStop = True
        Me.RadioButton207.Text = "C"
        Me.RadioButton207.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.RadioButton208)
        Me.GroupBox29.Controls.Add(Me.RadioButton209)
        Me.GroupBox29.Controls.Add(Me.RadioButton210)
        Me.GroupBox29.Controls.Add(Me.RadioButton211)
        Me.GroupBox29.Controls.Add(Me.RadioButton212)
        Me.GroupBox29.Controls.Add(Me.RadioButton213)
        Me.GroupBox29.Controls.Add(Me.RadioButton214)
        Me.GroupBox29.Controls.Add(Me.RadioButton215)
        Me.GroupBox29.Controls.Add(Me.RadioButton216)
        Me.GroupBox29.Location = New System.Drawing.Point(433, 180)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox29.TabIndex = 31
        Me.GroupBox29.TabStop = False
        '
        'RadioButton208
        '
        Me.RadioButton208.AutoSize = True
        Me.RadioButton208.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton208.Name = "RadioButton208"
        Me.RadioButton208.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton208.TabIndex = 18
        Me.RadioButton208.TabStop = True
        Me.RadioButton208.Text = "UA"
        Me.RadioButton208.UseVisualStyleBackColor = True
        '
        'RadioButton209
        '
        Me.RadioButton209.AutoSize = True
        Me.RadioButton209.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton209.Name = "RadioButton209"
        Me.RadioButton209.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton209.TabIndex = 17
        Me.RadioButton209.TabStop = True
        Me.RadioButton209.Text = "H"
        Me.RadioButton209.UseVisualStyleBackColor = True
        '
        'RadioButton210
        '
        Me.RadioButton210.AutoSize = True
        Me.RadioButton210.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton210.Name = "RadioButton210"
        Me.RadioButton210.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton210.TabIndex = 16
        Me.RadioButton210.TabStop = True
        Me.RadioButton210.Text = "U"
        Me.RadioButton210.UseVisualStyleBackColor = True
        '
        'RadioButton211
        '
        Me.RadioButton211.AutoSize = True
        Me.RadioButton211.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton211.Name = "RadioButton211"
        Me.RadioButton211.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton211.TabIndex = 15
        Me.RadioButton211.TabStop = True
        Me.RadioButton211.Text = "S"
        Me.RadioButton211.UseVisualStyleBackColor = True
        '
        'RadioButton212
        '
        Me.RadioButton212.AutoSize = True
        Me.RadioButton212.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton212.Name = "RadioButton212"
        Me.RadioButton212.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton212.TabIndex = 0
        Me.RadioButton212.TabStop = True
        Me.RadioButton212.Text = "A"
        Me.RadioButton212.UseVisualStyleBackColor = True
        '
        'RadioButton213
        '
        Me.RadioButton213.AutoSize = True
        Me.RadioButton213.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton213.Name = "RadioButton213"
        Me.RadioButton213.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton213.TabIndex = 14
        Me.RadioButton213.TabStop = True
        Me.RadioButton213.Text = "E"
        Me.RadioButton213.UseVisualStyleBackColor = True
        '
        'RadioButton214
        '
        Me.RadioButton214.AutoSize = True
        Me.RadioButton214.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton214.Name = "RadioButton214"
        Me.RadioButton214.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton214.TabIndex = 11
        Me.RadioButton214.TabStop = True
        Me.RadioButton214.Text = "B"
        Me.RadioButton214.UseVisualStyleBackColor = True
        '
        'RadioButton215
        '
        Me.RadioButton215.AutoSize = True
        Me.RadioButton215.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton215.Name = "RadioButton215"
        Me.RadioButton215.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton215.TabIndex = 13
        Me.RadioButton215.TabStop = True
        Me.RadioButton215.Text = "D"
        Me.RadioButton215.UseVisualStyleBackColor = True
        '
        'RadioButton216
        '
        Me.RadioButton216.AutoSize = True
        Me.RadioButton216.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton216.Name = "RadioButton216"
        Me.RadioButton216.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton216.TabIndex = 12
        Me.RadioButton216.TabStop = True
        Me.RadioButton216.Text = "C"
        Me.RadioButton216.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RadioButton217)
        Me.GroupBox30.Controls.Add(Me.RadioButton218)
        Me.GroupBox30.Controls.Add(Me.RadioButton219)
        Me.GroupBox30.Controls.Add(Me.RadioButton220)
        Me.GroupBox30.Controls.Add(Me.RadioButton221)
        Me.GroupBox30.Controls.Add(Me.RadioButton222)
        Me.GroupBox30.Controls.Add(Me.RadioButton223)
        Me.GroupBox30.Controls.Add(Me.RadioButton224)
        Me.GroupBox30.Controls.Add(Me.RadioButton225)
        Me.GroupBox30.Location = New System.Drawing.Point(433, 129)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox30.TabIndex = 30
        Me.GroupBox30.TabStop = False
        '
        'RadioButton217
        '
        Me.RadioButton217.AutoSize = True
        Me.RadioButton217.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton217.Name = "RadioButton217"
        Me.RadioButton217.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton217.TabIndex = 18
        Me.RadioButton217.TabStop = True
        Me.RadioButton217.Text = "UA"
        Me.RadioButton217.UseVisualStyleBackColor = True
        '
        'RadioButton218
        '
        Me.RadioButton218.AutoSize = True
        Me.RadioButton218.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton218.Name = "RadioButton218"
    End Sub

End Class
