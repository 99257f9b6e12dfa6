Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'TabPage57
        '
        Me.TabPage57.Controls.Add(Me.GroupBox188)
        Me.TabPage57.Controls.Add(Me.GroupBox189)
        Me.TabPage57.Location = New System.Drawing.Point(4, 22)
        Me.TabPage57.Name = "TabPage57"
        Me.TabPage57.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage57.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage57.TabIndex = 2
        Me.TabPage57.Text = "SEM-3"
        '
        'GroupBox187
        '
        Me.GroupBox187.Controls.Add(Me.TextBox111)
        Me.GroupBox187.Controls.Add(Me.TextBox112)
        Me.GroupBox187.Controls.Add(Me.Label607)
        Me.GroupBox187.Controls.Add(Me.Label608)
        Me.GroupBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox187.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox187.Name = "GroupBox187"
        Me.GroupBox187.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox187.TabIndex = 25
        Me.GroupBox187.TabStop = False
        Me.GroupBox187.Text = "Clock Board"
        '
        'TextBox111
        '
        Me.TextBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox111.Location = New System.Drawing.Point(75, 54)
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New System.Drawing.Size(78, 22)
        Me.TextBox111.TabIndex = 3
        '
        'TextBox112
        '
        Me.TextBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox112.Location = New System.Drawing.Point(75, 21)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New System.Drawing.Size(78, 22)
        Me.TextBox112.TabIndex = 2
        '
        'Label607
        '
        Me.Label607.AutoSize = True
        Me.Label607.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label607.Location = New System.Drawing.Point(18, 54)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(39, 16)
        Me.Label607.TabIndex = 1
        Me.Label607.Text = "Date"
        '
        'Label608
        '
        Me.Label608.AutoSize = True
        Me.Label608.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label608.Location = New System.Drawing.Point(17, 23)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(37, 16)
        Me.Label608.TabIndex = 0
        Me.Label608.Text = "Time"
        '
        'Button167
        '
        Me.Button167.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button167.Location = New System.Drawing.Point(1127, 544)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(72, 26)
        Me.Button167.TabIndex = 23
        Me.Button167.Text = "EXIT"
        Me.Button167.UseVisualStyleBackColor = True
        '
        'Button168
        '
        Me.Button168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button168.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button168.Location = New System.Drawing.Point(1091, 338)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(131, 39)
        Me.Button168.TabIndex = 22
        Me.Button168.Text = "REFRESH"
        Me.Button168.UseVisualStyleBackColor = True
        '
        'Button169
        '
        Me.Button169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button169.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button169.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button169.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button169.Location = New System.Drawing.Point(1091, 257)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(131, 39)
        Me.Button169.TabIndex = 21
        Me.Button169.Text = "GPA"
        Me.Button169.UseVisualStyleBackColor = True
        '
        'GroupBox188
        '
        Me.GroupBox188.Controls.Add(Me.ComboBox496)
        Me.GroupBox188.Controls.Add(Me.Label609)
        Me.GroupBox188.Controls.Add(Me.ComboBox497)
        Me.GroupBox188.Controls.Add(Me.Label610)
        Me.GroupBox188.Controls.Add(Me.ComboBox498)
        Me.GroupBox188.Controls.Add(Me.Label611)
        Me.GroupBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox188.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox188.Name = "GroupBox188"
        Me.GroupBox188.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox188.TabIndex = 20
        Me.GroupBox188.TabStop = False
        Me.GroupBox188.Text = "PRACTICAL"
        '
        'ComboBox496
        '
        Me.ComboBox496.FormattingEnabled = True
        Me.ComboBox496.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox496.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox496.Name = "ComboBox496"
        Me.ComboBox496.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox496.TabIndex = 33
        '
        'Label609
        '
        Me.Label609.AutoSize = True
        Me.Label609.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label609.Location = New System.Drawing.Point(51, 148)
        Me.Label609.Name = "Label609"
        Me.Label609.Size = New System.Drawing.Size(317, 19)
        Me.Label609.TabIndex = 39
        Me.Label609.Text = "9  EE1206 Electrical Engineering Laboratory"
        '
        'ComboBox497
        '
        Me.ComboBox497.FormattingEnabled = True
        Me.ComboBox497.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox497.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox497.Name = "ComboBox497"
        Me.ComboBox497.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox497.TabIndex = 32
        '
        'Label610
        '
        Me.Label610.AutoSize = True
        Me.Label610.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label610.ForeColor = System.Drawing.Color.Black
        Me.Label610.Location = New System.Drawing.Point(51, 95)
        Me.Label610.Name = "Label610"
        Me.Label610.Size = New System.Drawing.Size(385, 19)
        Me.Label610.TabIndex = 38
        Me.Label610.Text = "8  CE1211 Fluid Mechanics and Machinery Laboratory"
        '
        'ComboBox498
        '
        Me.ComboBox498.FormattingEnabled = True
        Me.ComboBox498.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox498.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox498.Name = "ComboBox498"
        Me.ComboBox498.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox498.TabIndex = 31
        '
        'Label611
        '
        Me.Label611.AutoSize = True
        Me.Label611.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label611.Location = New System.Drawing.Point(51, 42)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(353, 19)
        Me.Label611.TabIndex = 37
        Me.Label611.Text = "7  PR1205 Manufacturing Technology Laboratory"
        '
        'GroupBox189
        '
        Me.GroupBox189.Controls.Add(Me.ComboBox499)
        Me.GroupBox189.Controls.Add(Me.ComboBox500)
        Me.GroupBox189.Controls.Add(Me.ComboBox501)
        Me.GroupBox189.Controls.Add(Me.ComboBox502)
        Me.GroupBox189.Controls.Add(Me.ComboBox503)
        Me.GroupBox189.Controls.Add(Me.ComboBox504)
        Me.GroupBox189.Controls.Add(Me.Label612)
        Me.GroupBox189.Controls.Add(Me.Label613)
        Me.GroupBox189.Controls.Add(Me.Label614)
        Me.GroupBox189.Controls.Add(Me.Label615)
        Me.GroupBox189.Controls.Add(Me.Label616)
        Me.GroupBox189.Controls.Add(Me.Label617)
        Me.GroupBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox189.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox189.Name = "GroupBox189"
        Me.GroupBox189.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox189.TabIndex = 19
        Me.GroupBox189.TabStop = False
        Me.GroupBox189.Text = "THEORY"
        '
        'ComboBox499
        '
        Me.ComboBox499.FormattingEnabled = True
        Me.ComboBox499.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox499.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox499.Name = "ComboBox499"
        Me.ComboBox499.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox499.TabIndex = 30
        '
        'ComboBox500
        '
        Me.ComboBox500.FormattingEnabled = True
        Me.ComboBox500.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox500.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox500.Name = "ComboBox500"
        Me.ComboBox500.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox500.TabIndex = 29
        '
        'ComboBox501
        '
        Me.ComboBox501.FormattingEnabled = True
        Me.ComboBox501.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox501.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox501.Name = "ComboBox501"
        Me.ComboBox501.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox501.TabIndex = 28
        '
        'ComboBox502
        '
        Me.ComboBox502.FormattingEnabled = True
        Me.ComboBox502.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox502.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox502.Name = "ComboBox502"
        Me.ComboBox502.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox502.TabIndex = 27
        '
        'ComboBox503
        '
        Me.ComboBox503.FormattingEnabled = True
        Me.ComboBox503.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox503.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox503.Name = "ComboBox503"
        Me.ComboBox503.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox503.TabIndex = 26
        '
        'ComboBox504
        '
        Me.ComboBox504.FormattingEnabled = True
        Me.ComboBox504.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox504.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox504.Name = "ComboBox504"
        Me.ComboBox504.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox504.TabIndex = 25
        '
        'Label612
        '
        Me.Label612.AutoSize = True
        Me.Label612.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label612.Location = New System.Drawing.Point(51, 298)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(282, 19)
        Me.Label612.TabIndex = 24
        Me.Label612.Text = "6  EE1205 Electrical Drives and Control"
        '
        'Label613
        '
        Me.Label613.AutoSize = True
        Me.Label613.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label613.Location = New System.Drawing.Point(51, 246)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(302, 19)
        Me.Label613.TabIndex = 23
        Me.Label613.Text = "5  CE1208 Fluid Mechanics and Machinery"
        '
        'Label614
        '
        Me.Label614.AutoSize = True
        Me.Label614.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label614.Location = New System.Drawing.Point(51, 193)
        Me.Label614.Name = "Label614"
        Me.Label614.Size = New System.Drawing.Size(258, 19)
        Me.Label614.TabIndex = 22
        Me.Label614.Text = "4  ME1202 Kinematics of Machinery"
        '
        'Label615
        '
        Me.Label615.AutoSize = True
        Me.Label615.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label615.Location = New System.Drawing.Point(51, 142)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(295, 19)
        Me.Label615.TabIndex = 21
        Me.Label615.Text = "3  ME1201 Engineering Thermodynamics"
        '
        'Label616
        '
        Me.Label616.AutoSize = True
        Me.Label616.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label616.Location = New System.Drawing.Point(51, 93)
        Me.Label616.Name = "Label616"
        Me.Label616.Size = New System.Drawing.Size(270, 19)
        Me.Label616.TabIndex = 20
        Me.Label616.Text = "2  PR1204 Manufacturing Technology"
        '
        'Label617
        '
        Me.Label617.AutoSize = True
        Me.Label617.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label617.Location = New System.Drawing.Point(51, 42)
        Me.Label617.Name = "Label617"
        Me.Label617.Size = New System.Drawing.Size(404, 19)
        Me.Label617.TabIndex = 19
        Me.Label617.Text = "1  MA1201 Transforms and Partial Differential Equations"
        '
        'TabPage58
        '
        Me.TabPage58.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage58.Controls.Add(Me.GroupBox190)
        Me.TabPage58.Controls.Add(Me.Button170)
        Me.TabPage58.Controls.Add(Me.Button171)
        Me.TabPage58.Controls.Add(Me.Button172)
        Me.TabPage58.Controls.Add(Me.GroupBox191)
        Me.TabPage58.Controls.Add(Me.GroupBox192)
        Me.TabPage58.Location = New System.Drawing.Point(4, 22)
        Me.TabPage58.Name = "TabPage58"
        Me.TabPage58.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage58.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage58.TabIndex = 3
        Me.TabPage58.Text = "SEM-4"
        '
        'GroupBox190
        '
        Me.GroupBox190.Controls.Add(Me.TextBox113)
        Me.GroupBox190.Controls.Add(Me.TextBox114)
        Me.GroupBox190.Controls.Add(Me.Label618)
        Me.GroupBox190.Controls.Add(Me.Label619)
        Me.GroupBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox190.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox190.Name = "GroupBox190"
        Me.GroupBox190.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox190.TabIndex = 25
        Me.GroupBox190.TabStop = False
        Me.GroupBox190.Text = "Clock Board"
        '
        'TextBox113
        '
        Me.TextBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox113.Location = New System.Drawing.Point(75, 54)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(78, 22)
        Me.TextBox113.TabIndex = 3
        '
        'TextBox114
        '
        Me.TextBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox114.Location = New System.Drawing.Point(75, 21)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(78, 22)
        Me.TextBox114.TabIndex = 2
        '
        'Label618
        '
        Me.Label618.AutoSize = True
        Me.Label618.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label618.Location = New System.Drawing.Point(18, 54)
        Me.Label618.Name = "Label618"
        Me.Label618.Size = New System.Drawing.Size(39, 16)
        Me.Label618.TabIndex = 1
        Me.Label618.Text = "Date"
        '
        'Label619
        '
        Me.Label619.AutoSize = True
        Me.Label619.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label619.Location = New System.Drawing.Point(17, 23)
        Me.Label619.Name = "Label619"
        Me.Label619.Size = New System.Drawing.Size(37, 16)
        Me.Label619.TabIndex = 0
        Me.Label619.Text = "Time"
        '
        'Button170
        '
        Me.Button170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button170.Location = New System.Drawing.Point(1127, 544)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(72, 26)
        Me.Button170.TabIndex = 23
        Me.Button170.Text = "EXIT"
        Me.Button170.UseVisualStyleBackColor = True
        '
        'Button171
        '
        Me.Button171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button171.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button171.Location = New System.Drawing.Point(1091, 338)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(131, 39)
        Me.Button171.TabIndex = 22
        Me.Button171.Text = "REFRESH"
        Me.Button171.UseVisualStyleBackColor = True
        '
        'Button172
        '
        Me.Button172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button172.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button172.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button172.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button172.Location = New System.Drawing.Point(1091, 257)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(131, 39)
        Me.Button172.TabIndex = 21
        Me.Button172.Text = "GPA"
        Me.Button172.UseVisualStyleBackColor = True
        '
        'GroupBox191
        '
        Me.GroupBox191.Controls.Add(Me.ComboBox505)
        Me.GroupBox191.Controls.Add(Me.Label620)
        Me.GroupBox191.Controls.Add(Me.ComboBox506)
        Me.GroupBox191.Controls.Add(Me.Label621)
        Me.GroupBox191.Controls.Add(Me.ComboBox507)
        Me.GroupBox191.Controls.Add(Me.Label622)
        Me.GroupBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox191.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox191.Name = "GroupBox191"
        Me.GroupBox191.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox191.TabIndex = 20
        Me.GroupBox191.TabStop = False
        Me.GroupBox191.Text = "PRACTICAL"
        '
        'ComboBox505
        '
        Me.ComboBox505.FormattingEnabled = True
        Me.ComboBox505.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox505.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox505.Name = "ComboBox505"
        Me.ComboBox505.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox505.TabIndex = 33
        '
        'Label620
        '
        Me.Label620.AutoSize = True
        Me.Label620.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label620.Location = New System.Drawing.Point(51, 148)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(413, 19)
        Me.Label620.TabIndex = 39
        Me.Label620.Text = "9  ME1259 Computer Aided Machine Drawing  Laboratory"
        '
        'ComboBox506
        '
        Me.ComboBox506.FormattingEnabled = True
        Me.ComboBox506.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox506.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox506.Name = "ComboBox506"
        Me.ComboBox506.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox506.TabIndex = 32
        '
        'Label621
        '
        Me.Label621.AutoSize = True
        Me.Label621.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label621.ForeColor = System.Drawing.Color.Black
        Me.Label621.Location = New System.Drawing.Point(51, 95)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(312, 19)
        Me.Label621.TabIndex = 38
        Me.Label621.Text = "8  CE1260 Strength of Materials Laboratory"
        '
        'ComboBox507
        '
        Me.ComboBox507.FormattingEnabled = True
        Me.ComboBox507.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox507.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox507.Name = "ComboBox507"
        Me.ComboBox507.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox507.TabIndex = 31
        '
        'Label622
        '
        Me.Label622.AutoSize = True
        Me.Label622.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label622.Location = New System.Drawing.Point(51, 42)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(370, 19)
        Me.Label622.TabIndex = 37
        Me.Label622.Text = "7  ME1254 Manufacturing Technology Laboratory II"
        '
        'GroupBox192
        '
        Me.GroupBox192.Controls.Add(Me.ComboBox508)
        Me.GroupBox192.Controls.Add(Me.ComboBox509)
        Me.GroupBox192.Controls.Add(Me.ComboBox510)
        Me.GroupBox192.Controls.Add(Me.ComboBox511)
        Me.GroupBox192.Controls.Add(Me.ComboBox512)
        Me.GroupBox192.Controls.Add(Me.ComboBox513)
        Me.GroupBox192.Controls.Add(Me.Label623)
        Me.GroupBox192.Controls.Add(Me.Label624)
        Me.GroupBox192.Controls.Add(Me.Label625)
        Me.GroupBox192.Controls.Add(Me.Label626)
        Me.GroupBox192.Controls.Add(Me.Label627)
        Me.GroupBox192.Controls.Add(Me.Label628)
        Me.GroupBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox192.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox192.Name = "GroupBox192"
        Me.GroupBox192.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox192.TabIndex = 19
        Me.GroupBox192.TabStop = False
        Me.GroupBox192.Text = "THEORY"
        '
        'ComboBox508
        '
        Me.ComboBox508.FormattingEnabled = True
        Me.ComboBox508.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox508.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox508.Name = "ComboBox508"
        Me.ComboBox508.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox508.TabIndex = 30
        '
        'ComboBox509
        '
        Me.ComboBox509.FormattingEnabled = True
        Me.ComboBox509.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox509.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox509.Name = "ComboBox509"
        Me.ComboBox509.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox509.TabIndex = 29
        '
        'ComboBox510
        '
        Me.ComboBox510.FormattingEnabled = True
        Me.ComboBox510.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox510.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox510.Name = "ComboBox510"
        Me.ComboBox510.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox510.TabIndex = 28
        '
        'ComboBox511
        '
        Me.ComboBox511.FormattingEnabled = True
        Me.ComboBox511.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox511.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox511.Name = "ComboBox511"
        Me.ComboBox511.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox511.TabIndex = 27
        '
        'ComboBox512
        '
        Me.ComboBox512.FormattingEnabled = True
        Me.ComboBox512.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox512.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox512.Name = "ComboBox512"
        Me.ComboBox512.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox512.TabIndex = 26
        '
        'ComboBox513
        '
        Me.ComboBox513.FormattingEnabled = True
        Me.ComboBox513.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox513.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox513.Name = "ComboBox513"
        Me.ComboBox513.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox513.TabIndex = 25
        '
        'Label623
        '
        Me.Label623.AutoSize = True
        Me.Label623.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label623.Location = New System.Drawing.Point(51, 298)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(311, 19)
        Me.Label623.TabIndex = 24
        Me.Label623.Text = "6  EC1265 Electronics and Microprocessors"
        '
        'Label624
        '
        Me.Label624.AutoSize = True
        Me.Label624.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label624.Location = New System.Drawing.Point(51, 246)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(229, 19)
        Me.Label624.TabIndex = 23
        Me.Label624.Text = "5  CE1259 Strength of Materials"
        '
        'Label625
        '
        Me.Label625.AutoSize = True
        Me.Label625.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label625.Location = New System.Drawing.Point(51, 193)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(347, 19)
        Me.Label625.TabIndex = 22
        Me.Label625.Text = "4  ME1253 Engineering Materials and Metallurgy"
        '
        'Label626
        '
        Me.Label626.AutoSize = True
        Me.Label626.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label626.Location = New System.Drawing.Point(51, 142)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(287, 19)
        Me.Label626.TabIndex = 21
        Me.Label626.Text = "3  ME1252 Manufacturing Technology II"
        '
        'Label627
        '
        Me.Label627.AutoSize = True
        Me.Label627.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label627.Location = New System.Drawing.Point(51, 93)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(253, 19)
        Me.Label627.TabIndex = 20
        Me.Label627.Text = "2  ME1251 Heat and Mass Transfer"
        '
        'Label628
        '
        Me.Label628.AutoSize = True
        Me.Label628.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label628.Location = New System.Drawing.Point(51, 42)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(318, 19)
        Me.Label628.TabIndex = 19
        Me.Label628.Text = "1  MA1254 Statistics and Numerical Methods"
        '
        'TabPage59
        '
        Me.TabPage59.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage59.Controls.Add(Me.GroupBox193)
        Me.TabPage59.Controls.Add(Me.Button173)
        Me.TabPage59.Controls.Add(Me.Button174)
        Me.TabPage59.Controls.Add(Me.Button175)
        Me.TabPage59.Controls.Add(Me.GroupBox194)
        Me.TabPage59.Controls.Add(Me.GroupBox195)
        Me.TabPage59.Location = New System.Drawing.Point(4, 22)
        Me.TabPage59.Name = "TabPage59"
        Me.TabPage59.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage59.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage59.TabIndex = 4
        Me.TabPage59.Text = "SEM-5"
        '
        'GroupBox193
        '
        Me.GroupBox193.Controls.Add(Me.TextBox115)
        Me.GroupBox193.Controls.Add(Me.TextBox116)
        Me.GroupBox193.Controls.Add(Me.Label629)
        Me.GroupBox193.Controls.Add(Me.Label630)
        Me.GroupBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox193.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox193.Name = "GroupBox193"
        Me.GroupBox193.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox193.TabIndex = 25
        Me.GroupBox193.TabStop = False
        Me.GroupBox193.Text = "Clock Board"
        '
        'TextBox115
        '
        Me.TextBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox115.Location = New System.Drawing.Point(75, 54)
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New System.Drawing.Size(78, 22)
        Me.TextBox115.TabIndex = 3
        '
        'TextBox116
        '
        Me.TextBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox116.Location = New System.Drawing.Point(75, 21)
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New System.Drawing.Size(78, 22)
        Me.TextBox116.TabIndex = 2
        '
        'Label629
        '
        Me.Label629.AutoSize = True
        Me.Label629.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label629.Location = New System.Drawing.Point(18, 54)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(39, 16)
        Me.Label629.TabIndex = 1
        Me.Label629.Text = "Date"
        '
        'Label630
        '
        Me.Label630.AutoSize = True
        Me.Label630.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label630.Location = New System.Drawing.Point(17, 23)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(37, 16)
        Me.Label630.TabIndex = 0
        Me.Label630.Text = "Time"
        '
        'Button173
        '
        Me.Button173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button173.Location = New System.Drawing.Point(1127, 544)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(72, 26)
        Me.Button173.TabIndex = 23
        Me.Button173.Text = "EXIT"
        Me.Button173.UseVisualStyleBackColor = True
        '
        'Button174
        '
        Me.Button174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button174.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button174.Location = New System.Drawing.Point(1091, 338)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(131, 39)
        Me.Button174.TabIndex = 22
        Me.Button174.Text = "REFRESH"
        Me.Button174.UseVisualStyleBackColor = True
        '
        'Button175
        '
        Me.Button175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button175.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button175.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button175.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button175.Location = New System.Drawing.Point(1091, 257)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(131, 39)
        Me.Button175.TabIndex = 21
        Me.Button175.Text = "GPA"
        Me.Button175.UseVisualStyleBackColor = True
        '
        'GroupBox194
        '
        Me.GroupBox194.Controls.Add(Me.ComboBox514)
        Me.GroupBox194.Controls.Add(Me.Label631)
        Me.GroupBox194.Controls.Add(Me.ComboBox515)
        Me.GroupBox194.Controls.Add(Me.Label632)
        Me.GroupBox194.Controls.Add(Me.ComboBox516)
        Me.GroupBox194.Controls.Add(Me.Label633)
        Me.GroupBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox194.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox194.Name = "GroupBox194"
        Me.GroupBox194.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox194.TabIndex = 20
        Me.GroupBox194.TabStop = False
        Me.GroupBox194.Text = "PRACTICAL"
        '
        'ComboBox514
        '
        Me.ComboBox514.FormattingEnabled = True
        Me.ComboBox514.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox514.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox514.Name = "ComboBox514"
        Me.ComboBox514.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox514.TabIndex = 33
        '
        'Label631
        '
        Me.Label631.AutoSize = True
        Me.Label631.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label631.Location = New System.Drawing.Point(51, 148)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(325, 19)
        Me.Label631.TabIndex = 39
        Me.Label631.Text = "9  ME1308 Thermal Engineering Laboratory I"
        '
        'ComboBox515
        '
        Me.ComboBox515.FormattingEnabled = True
        Me.ComboBox515.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox515.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox515.Name = "ComboBox515"
        Me.ComboBox515.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox515.TabIndex = 32
        '
        'Label632
        '
        Me.Label632.AutoSize = True
        Me.Label632.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label632.ForeColor = System.Drawing.Color.Black
        Me.Label632.Location = New System.Drawing.Point(51, 95)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(378, 19)
        Me.Label632.TabIndex = 38
        Me.Label632.Text = "8  ME1307 Metrology and Measurements Laboratory"
        '
        'ComboBox516
        '
        Me.ComboBox516.FormattingEnabled = True
        Me.ComboBox516.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox516.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox516.Name = "ComboBox516"
        Me.ComboBox516.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox516.TabIndex = 31
        '
        'Label633
        '
        Me.Label633.AutoSize = True
        Me.Label633.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label633.Location = New System.Drawing.Point(51, 42)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(238, 19)
        Me.Label633.TabIndex = 37
        Me.Label633.Text = "7  ME1306 Dynamics Laboratory"
        '
        'GroupBox195
        '
        Me.GroupBox195.Controls.Add(Me.ComboBox517)
        Me.GroupBox195.Controls.Add(Me.ComboBox518)
        Me.GroupBox195.Controls.Add(Me.ComboBox519)
        Me.GroupBox195.Controls.Add(Me.ComboBox520)
        Me.GroupBox195.Controls.Add(Me.ComboBox521)
        Me.GroupBox195.Controls.Add(Me.ComboBox522)
        Me.GroupBox195.Controls.Add(Me.Label634)
        Me.GroupBox195.Controls.Add(Me.Label635)
        Me.GroupBox195.Controls.Add(Me.Label636)
        Me.GroupBox195.Controls.Add(Me.Label637)
        Me.GroupBox195.Controls.Add(Me.Label638)
        Me.GroupBox195.Controls.Add(Me.Label639)
        Me.GroupBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox195.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox195.Name = "GroupBox195"
        Me.GroupBox195.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox195.TabIndex = 19
        Me.GroupBox195.TabStop = False
        Me.GroupBox195.Text = "THEORY"
        '
        'ComboBox517
        '
        Me.ComboBox517.FormattingEnabled = True
        Me.ComboBox517.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox517.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox517.Name = "ComboBox517"
        Me.ComboBox517.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox517.TabIndex = 30
        '
        'ComboBox518
        '
        Me.ComboBox518.FormattingEnabled = True
        Me.ComboBox518.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox518.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox518.Name = "ComboBox518"
        Me.ComboBox518.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox518.TabIndex = 29
        '
        'ComboBox519
        '
        Me.ComboBox519.FormattingEnabled = True
        Me.ComboBox519.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox519.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox519.Name = "ComboBox519"
        Me.ComboBox519.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox519.TabIndex = 28
        '
        'ComboBox520
        '
        Me.ComboBox520.FormattingEnabled = True
        Me.ComboBox520.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox520.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox520.Name = "ComboBox520"
        Me.ComboBox520.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox520.TabIndex = 27
        '
        'ComboBox521
        '
        Me.ComboBox521.FormattingEnabled = True
        Me.ComboBox521.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox521.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox521.Name = "ComboBox521"
        Me.ComboBox521.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox521.TabIndex = 26
        '
        'ComboBox522
        '
        Me.ComboBox522.FormattingEnabled = True
        Me.ComboBox522.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox522.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox522.Name = "ComboBox522"
        Me.ComboBox522.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox522.TabIndex = 25
        '
        'Label634
        '
        Me.Label634.AutoSize = True
        Me.Label634.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label634.Location = New System.Drawing.Point(51, 298)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(332, 19)
        Me.Label634.TabIndex = 24
        Me.Label634.Text = "6  ME1305 Applied Hydraulics and Pneumatics"
        '
        'Label635
        '
        Me.Label635.AutoSize = True
        Me.Label635.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label635.Location = New System.Drawing.Point(51, 246)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(382, 19)
        Me.Label635.TabIndex = 23
        Me.Label635.Text = "5  ME1304 Engineering Metrology and Measurements"
        '
        'Label636
        '
        Me.Label636.AutoSize = True
        Me.Label636.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label636.Location = New System.Drawing.Point(51, 193)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(316, 19)
        Me.Label636.TabIndex = 22
        Me.Label636.Text = "4  ME1303 Gas Dynamics and Jet Propulsion"
        '
        'Label637
        '
        Me.Label637.AutoSize = True
        Me.Label637.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label637.Location = New System.Drawing.Point(51, 142)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(282, 19)
        Me.Label637.TabIndex = 21
        Me.Label637.Text = "3  ME1302 Design of Machine Elements"
        '
        'Label638
        '
        Me.Label638.AutoSize = True
        Me.Label638.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label638.Location = New System.Drawing.Point(51, 93)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(250, 19)
        Me.Label638.TabIndex = 20
        Me.Label638.Text = "2  ME1301 Dynamics of Machinery"
        '
        'Label639
        '
        Me.Label639.AutoSize = True
        Me.Label639.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label639.Location = New System.Drawing.Point(51, 42)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(359, 19)
        Me.Label639.TabIndex = 19
        Me.Label639.Text = "1  HS1201 Environmental Science and Engineering"
        '
        'TabPage60
        '
        Me.TabPage60.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage60.Controls.Add(Me.GroupBox196)
        Me.TabPage60.Controls.Add(Me.Button176)
        Me.TabPage60.Controls.Add(Me.Button177)
        Me.TabPage60.Controls.Add(Me.Button178)
        Me.TabPage60.Controls.Add(Me.GroupBox197)
        Me.TabPage60.Controls.Add(Me.GroupBox198)
        Me.TabPage60.Location = New System.Drawing.Point(4, 22)
        Me.TabPage60.Name = "TabPage60"
        Me.TabPage60.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage60.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage60.TabIndex = 5
        Me.TabPage60.Text = "SEM-6"
        '
        'GroupBox196
        '
        Me.GroupBox196.Controls.Add(Me.TextBox117)
        Me.GroupBox196.Controls.Add(Me.TextBox118)
        Me.GroupBox196.Controls.Add(Me.Label640)
        Me.GroupBox196.Controls.Add(Me.Label641)
        Me.GroupBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox196.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox196.Name = "GroupBox196"
        Me.GroupBox196.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox196.TabIndex = 25
        Me.GroupBox196.TabStop = False
        Me.GroupBox196.Text = "Clock Board"
        '
        'TextBox117
        '
        Me.TextBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox117.Location = New System.Drawing.Point(75, 54)
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New System.Drawing.Size(78, 22)
        Me.TextBox117.TabIndex = 3
        '
        'TextBox118
        '
        Me.TextBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox118.Location = New System.Drawing.Point(75, 21)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(78, 22)
        Me.TextBox118.TabIndex = 2
        '
        'Label640
        '
        Me.Label640.AutoSize = True
        Me.Label640.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label640.Location = New System.Drawing.Point(18, 54)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(39, 16)
        Me.Label640.TabIndex = 1
        Me.Label640.Text = "Date"
        '
        'Label641
        '
        Me.Label641.AutoSize = True
    End Sub

End Class
