Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        '
        'ComboBox608
        '
        Me.ComboBox608.Items.AddRange(New Object() {"CE1001 Airports and Harbours", "CE1002 Electronic Surveying", "CE1003 Cartography", "CE1004 Bridge Structures", "CE1005 Storage Structures", "CE1006 Tall Buildings", "CE1007 Prefabricated Structures", "CE1008 Wind Engineering", "CE1009 Smart Structures and Smart Materials", "CE1010 Advanced Structural analysis"})
        Me.ComboBox608.Location = New System.Drawing.Point(71, 242)
        Me.ComboBox608.Name = "ComboBox608"
        Me.ComboBox608.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox608.TabIndex = 31
        '
        'ComboBox609
        '
        Me.ComboBox609.FormattingEnabled = True
        Me.ComboBox609.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox609.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox609.Name = "ComboBox609"
        Me.ComboBox609.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox609.TabIndex = 30
        '
        'ComboBox610
        '
        Me.ComboBox610.FormattingEnabled = True
        Me.ComboBox610.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox610.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox610.Name = "ComboBox610"
        Me.ComboBox610.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox610.TabIndex = 29
        '
        'ComboBox611
        '
        Me.ComboBox611.FormattingEnabled = True
        Me.ComboBox611.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox611.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox611.Name = "ComboBox611"
        Me.ComboBox611.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox611.TabIndex = 28
        '
        'ComboBox612
        '
        Me.ComboBox612.FormattingEnabled = True
        Me.ComboBox612.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox612.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox612.Name = "ComboBox612"
        Me.ComboBox612.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox612.TabIndex = 27
        '
        'ComboBox613
        '
        Me.ComboBox613.FormattingEnabled = True
        Me.ComboBox613.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox613.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox613.Name = "ComboBox613"
        Me.ComboBox613.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox613.TabIndex = 26
        '
        'ComboBox614
        '
        Me.ComboBox614.FormattingEnabled = True
        Me.ComboBox614.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox614.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox614.Name = "ComboBox614"
        Me.ComboBox614.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox614.TabIndex = 25
        '
        'Label740
        '
        Me.Label740.AutoSize = True
        Me.Label740.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label740.Location = New System.Drawing.Point(51, 298)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(26, 19)
        Me.Label740.TabIndex = 24
        Me.Label740.Text = "6  "
        '
        'Label741
        '
        Me.Label741.AutoSize = True
        Me.Label741.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label741.Location = New System.Drawing.Point(51, 246)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(26, 19)
        Me.Label741.TabIndex = 23
        Me.Label741.Text = "5  "
        '
        'Label742
        '
        Me.Label742.AutoSize = True
        Me.Label742.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label742.Location = New System.Drawing.Point(51, 193)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(157, 19)
        Me.Label742.TabIndex = 22
        Me.Label742.Text = "4  CE1403 Hydrology"
        '
        'Label743
        '
        Me.Label743.AutoSize = True
        Me.Label743.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label743.Location = New System.Drawing.Point(51, 142)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(313, 19)
        Me.Label743.TabIndex = 21
        Me.Label743.Text = "3  CE1402 Pre Stressed Concrete Structures"
        '
        'Label744
        '
        Me.Label744.AutoSize = True
        Me.Label744.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label744.Location = New System.Drawing.Point(51, 93)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(322, 19)
        Me.Label744.TabIndex = 20
        Me.Label744.Text = "2  CE1401 Estimation and Quantity Surveying"
        '
        'Label745
        '
        Me.Label745.AutoSize = True
        Me.Label745.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label745.Location = New System.Drawing.Point(51, 42)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(269, 19)
        Me.Label745.TabIndex = 19
        Me.Label745.Text = "1  MG1301 Total Quality Management"
        '
        'TabPage71
        '
        Me.TabPage71.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage71.Controls.Add(Me.GroupBox226)
        Me.TabPage71.Controls.Add(Me.Button206)
        Me.TabPage71.Controls.Add(Me.Button207)
        Me.TabPage71.Controls.Add(Me.Button208)
        Me.TabPage71.Controls.Add(Me.GroupBox227)
        Me.TabPage71.Controls.Add(Me.GroupBox228)
        Me.TabPage71.Location = New System.Drawing.Point(4, 22)
        Me.TabPage71.Name = "TabPage71"
        Me.TabPage71.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage71.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage71.TabIndex = 7
        Me.TabPage71.Text = "SEM-8"
        '
        'GroupBox226
        '
        Me.GroupBox226.Controls.Add(Me.TextBox137)
        Me.GroupBox226.Controls.Add(Me.TextBox138)
        Me.GroupBox226.Controls.Add(Me.Label746)
        Me.GroupBox226.Controls.Add(Me.Label747)
        Me.GroupBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox226.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox226.Name = "GroupBox226"
        Me.GroupBox226.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox226.TabIndex = 25
        Me.GroupBox226.TabStop = False
        Me.GroupBox226.Text = "Clock Board"
        '
        'TextBox137
        '
        Me.TextBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox137.Location = New System.Drawing.Point(75, 54)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New System.Drawing.Size(78, 22)
        Me.TextBox137.TabIndex = 3
        '
        'TextBox138
        '
        Me.TextBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox138.Location = New System.Drawing.Point(75, 21)
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New System.Drawing.Size(78, 22)
        Me.TextBox138.TabIndex = 2
        '
        'Label746
        '
        Me.Label746.AutoSize = True
        Me.Label746.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label746.Location = New System.Drawing.Point(18, 54)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(39, 16)
        Me.Label746.TabIndex = 1
        Me.Label746.Text = "Date"
        '
        'Label747
        '
        Me.Label747.AutoSize = True
        Me.Label747.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label747.Location = New System.Drawing.Point(17, 23)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(37, 16)
        Me.Label747.TabIndex = 0
        Me.Label747.Text = "Time"
        '
        'Button206
        '
        Me.Button206.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button206.Location = New System.Drawing.Point(1127, 544)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(72, 26)
        Me.Button206.TabIndex = 23
        Me.Button206.Text = "EXIT"
        Me.Button206.UseVisualStyleBackColor = True
        '
        'Button207
        '
        Me.Button207.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button207.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button207.Location = New System.Drawing.Point(1091, 338)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(131, 39)
        Me.Button207.TabIndex = 22
        Me.Button207.Text = "REFRESH"
        Me.Button207.UseVisualStyleBackColor = True
        '
        'Button208
        '
        Me.Button208.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button208.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button208.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button208.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button208.Location = New System.Drawing.Point(1091, 257)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(131, 39)
        Me.Button208.TabIndex = 21
        Me.Button208.Text = "GPA"
        Me.Button208.UseVisualStyleBackColor = True
        '
        'GroupBox227
        '
        Me.GroupBox227.Controls.Add(Me.ComboBox615)
        Me.GroupBox227.Controls.Add(Me.Label748)
        Me.GroupBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox227.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox227.Name = "GroupBox227"
        Me.GroupBox227.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox227.TabIndex = 20
        Me.GroupBox227.TabStop = False
        Me.GroupBox227.Text = "PRACTICAL"
        '
        'ComboBox615
        '
        Me.ComboBox615.FormattingEnabled = True
        Me.ComboBox615.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox615.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox615.Name = "ComboBox615"
        Me.ComboBox615.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox615.TabIndex = 31
        '
        'Label748
        '
        Me.Label748.AutoSize = True
        Me.Label748.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label748.Location = New System.Drawing.Point(51, 42)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(176, 19)
        Me.Label748.TabIndex = 37
        Me.Label748.Text = "5  CE1455 Project Work"
        '
        'GroupBox228
        '
        Me.GroupBox228.Controls.Add(Me.ComboBox616)
        Me.GroupBox228.Controls.Add(Me.ComboBox617)
        Me.GroupBox228.Controls.Add(Me.ComboBox618)
        Me.GroupBox228.Controls.Add(Me.ComboBox619)
        Me.GroupBox228.Controls.Add(Me.ComboBox620)
        Me.GroupBox228.Controls.Add(Me.ComboBox621)
        Me.GroupBox228.Controls.Add(Me.Label749)
        Me.GroupBox228.Controls.Add(Me.Label750)
        Me.GroupBox228.Controls.Add(Me.Label751)
        Me.GroupBox228.Controls.Add(Me.Label752)
        Me.GroupBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox228.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox228.Name = "GroupBox228"
        Me.GroupBox228.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox228.TabIndex = 19
        Me.GroupBox228.TabStop = False
        Me.GroupBox228.Text = "THEORY"
        '
        'ComboBox616
        '
        Me.ComboBox616.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox616.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox616.FormattingEnabled = True
        Me.ComboBox616.Items.AddRange(New Object() {"CE1011 Housing Planning and Management", "CE1012 Ground Water Engineering", "CE1013 Water Resources Engineering", "CE1014 Introduction to Soil Dynamics and Machine Foundation", "CE1015 Air Pollution Management", "CE1016 Computer Aided Design of Structures", "CE1017 Industrial Structures", "CE1018 Finite Elements Technique", "CE1019 Repair and Rehabilitation of Structures", "CE1020 Experimental Techniques and Instrumentation"})
        Me.ComboBox616.Location = New System.Drawing.Point(76, 190)
        Me.ComboBox616.Name = "ComboBox616"
        Me.ComboBox616.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox616.TabIndex = 34
        '
        'ComboBox617
        '
        Me.ComboBox617.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox617.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox617.FormattingEnabled = True
        Me.ComboBox617.Items.AddRange(New Object() {"CE1011 Housing Planning and Management", "CE1012 Ground Water Engineering", "CE1013 Water Resources Engineering", "CE1014 Introduction to Soil Dynamics and Machine Foundation", "CE1015 Air Pollution Management", "CE1016 Computer Aided Design of Structures", "CE1017 Industrial Structures", "CE1018 Finite Elements Technique", "CE1019 Repair and Rehabilitation of Structures", "CE1020 Experimental Techniques and Instrumentation"})
        Me.ComboBox617.Location = New System.Drawing.Point(74, 137)
        Me.ComboBox617.Name = "ComboBox617"
        Me.ComboBox617.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox617.TabIndex = 33
        '
        'ComboBox618
        '
        Me.ComboBox618.FormattingEnabled = True
        Me.ComboBox618.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox618.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox618.Name = "ComboBox618"
        Me.ComboBox618.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox618.TabIndex = 28
        '
        'ComboBox619
        '
        Me.ComboBox619.FormattingEnabled = True
        Me.ComboBox619.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox619.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox619.Name = "ComboBox619"
        Me.ComboBox619.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox619.TabIndex = 27
        '
        'ComboBox620
        '
        Me.ComboBox620.FormattingEnabled = True
        Me.ComboBox620.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox620.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox620.Name = "ComboBox620"
        Me.ComboBox620.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox620.TabIndex = 26
        '
        'ComboBox621
        '
        Me.ComboBox621.FormattingEnabled = True
        Me.ComboBox621.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox621.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox621.Name = "ComboBox621"
        Me.ComboBox621.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox621.TabIndex = 25
        '
        'Label749
        '
        Me.Label749.AutoSize = True
        Me.Label749.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label749.Location = New System.Drawing.Point(51, 193)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(26, 19)
        Me.Label749.TabIndex = 22
        Me.Label749.Text = "4  "
        '
        'Label750
        '
        Me.Label750.AutoSize = True
        Me.Label750.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label750.Location = New System.Drawing.Point(51, 142)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(26, 19)
        Me.Label750.TabIndex = 21
        Me.Label750.Text = "3  "
        '
        'Label751
        '
        Me.Label751.AutoSize = True
        Me.Label751.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label751.Location = New System.Drawing.Point(51, 93)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(319, 19)
        Me.Label751.TabIndex = 20
        Me.Label751.Text = "2  CE1451 Construction Project Management"
        '
        'Label752
        '
        Me.Label752.AutoSize = True
        Me.Label752.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label752.Location = New System.Drawing.Point(51, 42)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(371, 19)
        Me.Label752.TabIndex = 19
        Me.Label752.Text = "1  GE1451 Engineering Economics and Cost Analysis"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1081, 203)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(131, 39)
        Me.Button3.TabIndex = 21
        Me.Button3.Text = "GET"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.GroupBox12)
        Me.GroupBox10.Controls.Add(Me.GroupBox13)
        Me.GroupBox10.Controls.Add(Me.GroupBox14)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox10.TabIndex = 20
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "PRACTICAL"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton82)
        Me.GroupBox12.Controls.Add(Me.RadioButton83)
        Me.GroupBox12.Controls.Add(Me.RadioButton84)
        Me.GroupBox12.Controls.Add(Me.RadioButton85)
        Me.GroupBox12.Controls.Add(Me.RadioButton86)
        Me.GroupBox12.Controls.Add(Me.RadioButton87)
        Me.GroupBox12.Controls.Add(Me.RadioButton88)
        Me.GroupBox12.Controls.Add(Me.RadioButton89)
        Me.GroupBox12.Controls.Add(Me.RadioButton90)
        Me.GroupBox12.Location = New System.Drawing.Point(433, 135)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox12.TabIndex = 42
        Me.GroupBox12.TabStop = False
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton82.TabIndex = 18
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.Text = "UA"
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton83.TabIndex = 17
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.Text = "H"
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton84.TabIndex = 16
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.Text = "U"
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton85.TabIndex = 15
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.Text = "S"
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton86.TabIndex = 0
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.Text = "A"
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'RadioButton87
        '
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton87.TabIndex = 14
        Me.RadioButton87.TabStop = True
        Me.RadioButton87.Text = "E"
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'RadioButton88
        '
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton88.TabIndex = 11
        Me.RadioButton88.TabStop = True
        Me.RadioButton88.Text = "B"
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'RadioButton89
        '
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton89.TabIndex = 13
        Me.RadioButton89.TabStop = True
        Me.RadioButton89.Text = "D"
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'RadioButton90
        '
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton90.TabIndex = 12
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.Text = "C"
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton91)
        Me.GroupBox13.Controls.Add(Me.RadioButton92)
        Me.GroupBox13.Controls.Add(Me.RadioButton93)
        Me.GroupBox13.Controls.Add(Me.RadioButton94)
        Me.GroupBox13.Controls.Add(Me.RadioButton95)
        Me.GroupBox13.Controls.Add(Me.RadioButton96)
        Me.GroupBox13.Controls.Add(Me.RadioButton97)
        Me.GroupBox13.Controls.Add(Me.RadioButton98)
        Me.GroupBox13.Controls.Add(Me.RadioButton99)
        Me.GroupBox13.Location = New System.Drawing.Point(433, 82)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox13.TabIndex = 41
        Me.GroupBox13.TabStop = False
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton91.TabIndex = 18
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.Text = "UA"
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton92.TabIndex = 17
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.Text = "H"
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton93.TabIndex = 16
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.Text = "U"
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'RadioButton94
        '
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton94.TabIndex = 15
        Me.RadioButton94.TabStop = True
        Me.RadioButton94.Text = "S"
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'RadioButton95
        '
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton95.TabIndex = 0
        Me.RadioButton95.TabStop = True
        Me.RadioButton95.Text = "A"
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'RadioButton96
        '
        Me.RadioButton96.AutoSize = True
        Me.RadioButton96.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton96.TabIndex = 14
        Me.RadioButton96.TabStop = True
        Me.RadioButton96.Text = "E"
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'RadioButton97
        '
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton97.TabIndex = 11
        Me.RadioButton97.TabStop = True
        Me.RadioButton97.Text = "B"
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'RadioButton98
        '
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton98.TabIndex = 13
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.Text = "D"
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'RadioButton99
        '
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton99.TabIndex = 12
        Me.RadioButton99.TabStop = True
        Me.RadioButton99.Text = "C"
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton100)
        Me.GroupBox14.Controls.Add(Me.RadioButton101)
        Me.GroupBox14.Controls.Add(Me.RadioButton102)
        Me.GroupBox14.Controls.Add(Me.RadioButton103)
        Me.GroupBox14.Controls.Add(Me.RadioButton104)
        Me.GroupBox14.Controls.Add(Me.RadioButton105)
        Me.GroupBox14.Controls.Add(Me.RadioButton106)
        Me.GroupBox14.Controls.Add(Me.RadioButton107)
        Me.GroupBox14.Controls.Add(Me.RadioButton108)
        Me.GroupBox14.Location = New System.Drawing.Point(433, 29)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox14.TabIndex = 40
        Me.GroupBox14.TabStop = False
        '
        'RadioButton100
        '
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton100.TabIndex = 18
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.Text = "UA"
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'RadioButton101
        '
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton101.TabIndex = 17
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.Text = "H"
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'RadioButton102
        '
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton102.TabIndex = 16
        Me.RadioButton102.TabStop = True
        Me.RadioButton102.Text = "U"
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'RadioButton103
        '
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton103.TabIndex = 15
        Me.RadioButton103.TabStop = True
        Me.RadioButton103.Text = "S"
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'RadioButton104
        '
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton104.TabIndex = 0
        Me.RadioButton104.TabStop = True
        Me.RadioButton104.Text = "A"
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'RadioButton105
        '
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton105.TabIndex = 14
        Me.RadioButton105.TabStop = True
        Me.RadioButton105.Text = "E"
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'RadioButton106
        '
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton106.TabIndex = 11
        Me.RadioButton106.TabStop = True
        Me.RadioButton106.Text = "B"
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'RadioButton107
        '
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton107.TabIndex = 13
        Me.RadioButton107.TabStop = True
        Me.RadioButton107.Text = "D"
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'RadioButton108
        '
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton108.TabIndex = 12
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.Text = "C"
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(51, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Label10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(51, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "Label11"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(51, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Label12"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.GroupBox16)
        Me.GroupBox15.Controls.Add(Me.GroupBox17)
        Me.GroupBox15.Controls.Add(Me.GroupBox18)
        Me.GroupBox15.Controls.Add(Me.GroupBox19)
        Me.GroupBox15.Controls.Add(Me.GroupBox20)
        Me.GroupBox15.Controls.Add(Me.GroupBox21)
        Me.GroupBox15.Controls.Add(Me.Label13)
        Me.GroupBox15.Controls.Add(Me.Label14)
        Me.GroupBox15.Controls.Add(Me.Label15)
        Me.GroupBox15.Controls.Add(Me.Label16)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.Label18)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox15.TabIndex = 19
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "THEORY"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton109)
        Me.GroupBox16.Controls.Add(Me.RadioButton110)
        Me.GroupBox16.Controls.Add(Me.RadioButton111)
        Me.GroupBox16.Controls.Add(Me.RadioButton112)
        Me.GroupBox16.Controls.Add(Me.RadioButton113)
        Me.GroupBox16.Controls.Add(Me.RadioButton114)
        Me.GroupBox16.Controls.Add(Me.RadioButton115)
        Me.GroupBox16.Controls.Add(Me.RadioButton116)
        Me.GroupBox16.Controls.Add(Me.RadioButton117)
        Me.GroupBox16.Location = New System.Drawing.Point(433, 285)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox16.TabIndex = 33
        Me.GroupBox16.TabStop = False
        '
        'RadioButton109
        '
        Me.RadioButton109.AutoSize = True
        Me.RadioButton109.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton109.TabIndex = 18
        Me.RadioButton109.TabStop = True
        Me.RadioButton109.Text = "UA"
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'RadioButton110
        '
        Me.RadioButton110.AutoSize = True
        Me.RadioButton110.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton110.TabIndex = 17
        Me.RadioButton110.TabStop = True
        Me.RadioButton110.Text = "H"
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'RadioButton111
        '
        Me.RadioButton111.AutoSize = True
        Me.RadioButton111.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton111.TabIndex = 16
        Me.RadioButton111.TabStop = True
        Me.RadioButton111.Text = "U"
        Me.RadioButton111.UseVisualStyleBackColor = True
        '
        'RadioButton112
        '
        Me.RadioButton112.AutoSize = True
        Me.RadioButton112.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton112.TabIndex = 15
        Me.RadioButton112.TabStop = True
        Me.RadioButton112.Text = "S"
        Me.RadioButton112.UseVisualStyleBackColor = True
        '
        'RadioButton113
        '
        Me.RadioButton113.AutoSize = True
        Me.RadioButton113.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton113.TabIndex = 0
        Me.RadioButton113.TabStop = True
        Me.RadioButton113.Text = "A"
        Me.RadioButton113.UseVisualStyleBackColor = True
        '
        'RadioButton114
        '
        Me.RadioButton114.AutoSize = True
        Me.RadioButton114.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton114.TabIndex = 14
        Me.RadioButton114.TabStop = True
        Me.RadioButton114.Text = "E"
        Me.RadioButton114.UseVisualStyleBackColor = True
        '
        'RadioButton115
        '
        Me.RadioButton115.AutoSize = True
        Me.RadioButton115.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton115.TabIndex = 11
        Me.RadioButton115.TabStop = True
        Me.RadioButton115.Text = "B"
        Me.RadioButton115.UseVisualStyleBackColor = True
        '
        'RadioButton116
        '
        Me.RadioButton116.AutoSize = True
        Me.RadioButton116.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton116.TabIndex = 13
        Me.RadioButton116.TabStop = True
        Me.RadioButton116.Text = "D"
        Me.RadioButton116.UseVisualStyleBackColor = True
        '
        'RadioButton117
        '
        Me.RadioButton117.AutoSize = True
        Me.RadioButton117.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton117.TabIndex = 12
        Me.RadioButton117.TabStop = True
        Me.RadioButton117.Text = "C"
        Me.RadioButton117.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RadioButton118)
        Me.GroupBox17.Controls.Add(Me.RadioButton119)
        Me.GroupBox17.Controls.Add(Me.RadioButton120)
        Me.GroupBox17.Controls.Add(Me.RadioButton121)
        Me.GroupBox17.Controls.Add(Me.RadioButton122)
        Me.GroupBox17.Controls.Add(Me.RadioButton123)
        Me.GroupBox17.Controls.Add(Me.RadioButton124)
        Me.GroupBox17.Controls.Add(Me.RadioButton125)
        Me.GroupBox17.Controls.Add(Me.RadioButton126)
        Me.GroupBox17.Location = New System.Drawing.Point(433, 233)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox17.TabIndex = 32
        Me.GroupBox17.TabStop = False
        '
        'RadioButton118
        '
        Me.RadioButton118.AutoSize = True
        Me.RadioButton118.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton118.TabIndex = 18
        Me.RadioButton118.TabStop = True
        Me.RadioButton118.Text = "UA"
        Me.RadioButton118.UseVisualStyleBackColor = True
        '
        'RadioButton119
        '
        Me.RadioButton119.AutoSize = True
        Me.RadioButton119.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton119.TabIndex = 17
        Me.RadioButton119.TabStop = True
        Me.RadioButton119.Text = "H"
        Me.RadioButton119.UseVisualStyleBackColor = True
        '
        'RadioButton120
        '
        Me.RadioButton120.AutoSize = True
        Me.RadioButton120.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton120.TabIndex = 16
        Me.RadioButton120.TabStop = True
        Me.RadioButton120.Text = "U"
        Me.RadioButton120.UseVisualStyleBackColor = True
        '
        'RadioButton121
        '
        Me.RadioButton121.AutoSize = True
        Me.RadioButton121.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton121.Name = "RadioButton121"
        Me.RadioButton121.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton121.TabIndex = 15
        Me.RadioButton121.TabStop = True
        Me.RadioButton121.Text = "S"
        Me.RadioButton121.UseVisualStyleBackColor = True
        '
        'RadioButton122
        '
        Me.RadioButton122.AutoSize = True
        Me.RadioButton122.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton122.Name = "RadioButton122"
        Me.RadioButton122.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton122.TabIndex = 0
        Me.RadioButton122.TabStop = True
        Me.RadioButton122.Text = "A"
        Me.RadioButton122.UseVisualStyleBackColor = True
        '
        'RadioButton123
        '
        Me.RadioButton123.AutoSize = True
        Me.RadioButton123.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton123.Name = "RadioButton123"
        Me.RadioButton123.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton123.TabIndex = 14
        Me.RadioButton123.TabStop = True
        Me.RadioButton123.Text = "E"
        Me.RadioButton123.UseVisualStyleBackColor = True
        '
        'RadioButton124
        '
        Me.RadioButton124.AutoSize = True
        Me.RadioButton124.Location = New System.Drawing.Point(155, 10)
        Me.RadioButton124.Name = "RadioButton124"
        Me.RadioButton124.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton124.TabIndex = 11
        Me.RadioButton124.TabStop = True
        Me.RadioButton124.Text = "B"
        Me.RadioButton124.UseVisualStyleBackColor = True
        '
        'RadioButton125
        '
        Me.RadioButton125.AutoSize = True
        Me.RadioButton125.Location = New System.Drawing.Point(262, 10)
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton125.TabIndex = 13
        Me.RadioButton125.TabStop = True
        Me.RadioButton125.Text = "D"
        Me.RadioButton125.UseVisualStyleBackColor = True
        '
        'RadioButton126
        '
        Me.RadioButton126.AutoSize = True
        Me.RadioButton126.Location = New System.Drawing.Point(209, 9)
        Me.RadioButton126.Name = "RadioButton126"
        Me.RadioButton126.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton126.TabIndex = 12
        Me.RadioButton126.TabStop = True
        Me.RadioButton126.Text = "C"
        Me.RadioButton126.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RadioButton127)
        Me.GroupBox18.Controls.Add(Me.RadioButton128)
        Me.GroupBox18.Controls.Add(Me.RadioButton129)
        Me.GroupBox18.Controls.Add(Me.RadioButton130)
        Me.GroupBox18.Controls.Add(Me.RadioButton131)
        Me.GroupBox18.Controls.Add(Me.RadioButton132)
        Me.GroupBox18.Controls.Add(Me.RadioButton133)
        Me.GroupBox18.Controls.Add(Me.RadioButton134)
        Me.GroupBox18.Controls.Add(Me.RadioButton135)
        Me.GroupBox18.Location = New System.Drawing.Point(433, 180)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(451, 26)
        Me.GroupBox18.TabIndex = 31
        Me.GroupBox18.TabStop = False
        '
        'RadioButton127
        '
        Me.RadioButton127.AutoSize = True
        Me.RadioButton127.Location = New System.Drawing.Point(411, 9)
        Me.RadioButton127.Name = "RadioButton127"
        Me.RadioButton127.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton127.TabIndex = 18
        Me.RadioButton127.TabStop = True
        Me.RadioButton127.Text = "UA"
        Me.RadioButton127.UseVisualStyleBackColor = True
        '
        'RadioButton128
        '
        Me.RadioButton128.AutoSize = True
        Me.RadioButton128.Location = New System.Drawing.Point(6, 9)
        Me.RadioButton128.Name = "RadioButton128"
        Me.RadioButton128.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton128.TabIndex = 17
        Me.RadioButton128.TabStop = True
        Me.RadioButton128.Text = "H"
        Me.RadioButton128.UseVisualStyleBackColor = True
        '
        'RadioButton129
        '
        Me.RadioButton129.AutoSize = True
        Me.RadioButton129.Location = New System.Drawing.Point(363, 10)
        Me.RadioButton129.Name = "RadioButton129"
        Me.RadioButton129.Size = New System.Drawing.Size(33, 17)
        Me.RadioButton129.TabIndex = 16
        Me.RadioButton129.TabStop = True
        Me.RadioButton129.Text = "U"
        Me.RadioButton129.UseVisualStyleBackColor = True
        '
        'RadioButton130
        '
        Me.RadioButton130.AutoSize = True
        Me.RadioButton130.Location = New System.Drawing.Point(59, 9)
        Me.RadioButton130.Name = "RadioButton130"
        Me.RadioButton130.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton130.TabIndex = 15
        Me.RadioButton130.TabStop = True
        Me.RadioButton130.Text = "S"
        Me.RadioButton130.UseVisualStyleBackColor = True
        '
        'RadioButton131
        '
        Me.RadioButton131.AutoSize = True
        Me.RadioButton131.Location = New System.Drawing.Point(106, 9)
        Me.RadioButton131.Name = "RadioButton131"
        Me.RadioButton131.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton131.TabIndex = 0
        Me.RadioButton131.TabStop = True
        Me.RadioButton131.Text = "A"
        Me.RadioButton131.UseVisualStyleBackColor = True
        '
        'RadioButton132
        '
        Me.RadioButton132.AutoSize = True
        Me.RadioButton132.Location = New System.Drawing.Point(313, 9)
        Me.RadioButton132.Name = "RadioButton132"
        Me.RadioButton132.Size = New System.Drawing.Size(32, 17)
        Me.RadioButton132.TabIndex = 14
        Me.RadioButton132.TabStop = True
        Me.RadioButton132.Text = "E"
        Me.RadioButton132.UseVisualStyleBackColor = True
    End Sub

End Class
