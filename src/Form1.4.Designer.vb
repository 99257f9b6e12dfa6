Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(75, 54)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(78, 22)
        Me.TextBox49.TabIndex = 3
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(75, 21)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(78, 22)
        Me.TextBox50.TabIndex = 2
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(18, 54)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(39, 16)
        Me.Label292.TabIndex = 1
        Me.Label292.Text = "Date"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(17, 23)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(37, 16)
        Me.Label293.TabIndex = 0
        Me.Label293.Text = "Time"
        '
        'Button78
        '
        Me.Button78.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button78.Location = New System.Drawing.Point(1127, 544)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(72, 26)
        Me.Button78.TabIndex = 23
        Me.Button78.Text = "EXIT"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button79.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.Location = New System.Drawing.Point(1091, 338)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(131, 39)
        Me.Button79.TabIndex = 22
        Me.Button79.Text = "REFRESH"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button80.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button80.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button80.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(1091, 257)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(131, 39)
        Me.Button80.TabIndex = 21
        Me.Button80.Text = "GPA"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'GroupBox97
        '
        Me.GroupBox97.Controls.Add(Me.ComboBox226)
        Me.GroupBox97.Controls.Add(Me.Label294)
        Me.GroupBox97.Controls.Add(Me.ComboBox227)
        Me.GroupBox97.Controls.Add(Me.Label295)
        Me.GroupBox97.Controls.Add(Me.ComboBox228)
        Me.GroupBox97.Controls.Add(Me.Label296)
        Me.GroupBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox97.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox97.Name = "GroupBox97"
        Me.GroupBox97.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox97.TabIndex = 20
        Me.GroupBox97.TabStop = False
        Me.GroupBox97.Text = "PRACTICAL"
        '
        'ComboBox226
        '
        Me.ComboBox226.FormattingEnabled = True
        Me.ComboBox226.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox226.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox226.Name = "ComboBox226"
        Me.ComboBox226.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox226.TabIndex = 33
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(51, 148)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(376, 19)
        Me.Label294.TabIndex = 39
        Me.Label294.Text = "9  HS1301 Communication and Soft Skills Laboratory"
        '
        'ComboBox227
        '
        Me.ComboBox227.FormattingEnabled = True
        Me.ComboBox227.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox227.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox227.Name = "ComboBox227"
        Me.ComboBox227.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox227.TabIndex = 32
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.Black
        Me.Label295.Location = New System.Drawing.Point(51, 95)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(233, 19)
        Me.Label295.TabIndex = 38
        Me.Label295.Text = "8  CS1306 Networks Laboratory"
        '
        'ComboBox228
        '
        Me.ComboBox228.FormattingEnabled = True
        Me.ComboBox228.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox228.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox228.Name = "ComboBox228"
        Me.ComboBox228.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox228.TabIndex = 31
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(51, 42)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(244, 19)
        Me.Label296.TabIndex = 37
        Me.Label296.Text = "7  CS1311 CASE Tools Laboratory"
        '
        'GroupBox98
        '
        Me.GroupBox98.Controls.Add(Me.ComboBox229)
        Me.GroupBox98.Controls.Add(Me.ComboBox230)
        Me.GroupBox98.Controls.Add(Me.ComboBox231)
        Me.GroupBox98.Controls.Add(Me.ComboBox232)
        Me.GroupBox98.Controls.Add(Me.ComboBox233)
        Me.GroupBox98.Controls.Add(Me.ComboBox234)
        Me.GroupBox98.Controls.Add(Me.Label297)
        Me.GroupBox98.Controls.Add(Me.Label298)
        Me.GroupBox98.Controls.Add(Me.Label299)
        Me.GroupBox98.Controls.Add(Me.Label300)
        Me.GroupBox98.Controls.Add(Me.Label301)
        Me.GroupBox98.Controls.Add(Me.Label302)
        Me.GroupBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox98.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox98.Name = "GroupBox98"
        Me.GroupBox98.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox98.TabIndex = 19
        Me.GroupBox98.TabStop = False
        Me.GroupBox98.Text = "THEORY"
        '
        'ComboBox229
        '
        Me.ComboBox229.FormattingEnabled = True
        Me.ComboBox229.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox229.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox229.Name = "ComboBox229"
        Me.ComboBox229.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox229.TabIndex = 30
        '
        'ComboBox230
        '
        Me.ComboBox230.FormattingEnabled = True
        Me.ComboBox230.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox230.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox230.Name = "ComboBox230"
        Me.ComboBox230.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox230.TabIndex = 29
        '
        'ComboBox231
        '
        Me.ComboBox231.FormattingEnabled = True
        Me.ComboBox231.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox231.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox231.Name = "ComboBox231"
        Me.ComboBox231.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox231.TabIndex = 28
        '
        'ComboBox232
        '
        Me.ComboBox232.FormattingEnabled = True
        Me.ComboBox232.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox232.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox232.Name = "ComboBox232"
        Me.ComboBox232.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox232.TabIndex = 27
        '
        'ComboBox233
        '
        Me.ComboBox233.FormattingEnabled = True
        Me.ComboBox233.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox233.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox233.Name = "ComboBox233"
        Me.ComboBox233.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox233.TabIndex = 26
        '
        'ComboBox234
        '
        Me.ComboBox234.FormattingEnabled = True
        Me.ComboBox234.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox234.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox234.Name = "ComboBox234"
        Me.ComboBox234.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox234.TabIndex = 25
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(51, 298)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(298, 19)
        Me.Label297.TabIndex = 24
        Me.Label297.Text = "6  IT1301 Information Coding Techniques"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(51, 246)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(223, 19)
        Me.Label298.TabIndex = 23
        Me.Label298.Text = "5  CS1302 Computer Networks"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.Location = New System.Drawing.Point(51, 193)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(332, 19)
        Me.Label299.TabIndex = 22
        Me.Label299.Text = "4  CS1310 Object Oriented Analysis and Design"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.Location = New System.Drawing.Point(51, 142)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(218, 19)
        Me.Label300.TabIndex = 21
        Me.Label300.Text = "3  EC1306 Embedded Systems"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.Location = New System.Drawing.Point(51, 93)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(222, 19)
        Me.Label301.TabIndex = 20
        Me.Label301.Text = "2  EC1305 Signals and Systems"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.Location = New System.Drawing.Point(51, 42)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(224, 19)
        Me.Label302.TabIndex = 19
        Me.Label302.Text = "1  MA1251 Numerical Methods"
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage27.Controls.Add(Me.GroupBox99)
        Me.TabPage27.Controls.Add(Me.Button82)
        Me.TabPage27.Controls.Add(Me.Button83)
        Me.TabPage27.Controls.Add(Me.GroupBox100)
        Me.TabPage27.Controls.Add(Me.GroupBox101)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage27.TabIndex = 5
        Me.TabPage27.Text = "SEM-6"
        '
        'GroupBox99
        '
        Me.GroupBox99.Controls.Add(Me.TextBox51)
        Me.GroupBox99.Controls.Add(Me.TextBox52)
        Me.GroupBox99.Controls.Add(Me.Label303)
        Me.GroupBox99.Controls.Add(Me.Label304)
        Me.GroupBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox99.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox99.Name = "GroupBox99"
        Me.GroupBox99.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox99.TabIndex = 25
        Me.GroupBox99.TabStop = False
        Me.GroupBox99.Text = "Clock Board"
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(75, 54)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(78, 22)
        Me.TextBox51.TabIndex = 3
        '
        'TextBox52
        '
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(75, 21)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(78, 22)
        Me.TextBox52.TabIndex = 2
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(18, 54)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(39, 16)
        Me.Label303.TabIndex = 1
        Me.Label303.Text = "Date"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(17, 23)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(37, 16)
        Me.Label304.TabIndex = 0
        Me.Label304.Text = "Time"
        '
        'Button82
        '
        Me.Button82.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button82.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(1091, 338)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(131, 39)
        Me.Button82.TabIndex = 22
        Me.Button82.Text = "REFRESH"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button83.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button83.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button83.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.Location = New System.Drawing.Point(1091, 257)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(131, 39)
        Me.Button83.TabIndex = 21
        Me.Button83.Text = "GPA"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'GroupBox100
        '
        Me.GroupBox100.Controls.Add(Me.ComboBox235)
        Me.GroupBox100.Controls.Add(Me.Label305)
        Me.GroupBox100.Controls.Add(Me.ComboBox236)
        Me.GroupBox100.Controls.Add(Me.Label306)
        Me.GroupBox100.Controls.Add(Me.ComboBox237)
        Me.GroupBox100.Controls.Add(Me.Label307)
        Me.GroupBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox100.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox100.Name = "GroupBox100"
        Me.GroupBox100.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox100.TabIndex = 20
        Me.GroupBox100.TabStop = False
        Me.GroupBox100.Text = "PRACTICAL"
        '
        'ComboBox235
        '
        Me.ComboBox235.FormattingEnabled = True
        Me.ComboBox235.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox235.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox235.Name = "ComboBox235"
        Me.ComboBox235.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox235.TabIndex = 33
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.Location = New System.Drawing.Point(51, 148)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(307, 19)
        Me.Label305.TabIndex = 39
        Me.Label305.Text = "9  CS1308 Visual Programming Laboratory"
        '
        'ComboBox236
        '
        Me.ComboBox236.FormattingEnabled = True
        Me.ComboBox236.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox236.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox236.Name = "ComboBox236"
        Me.ComboBox236.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox236.TabIndex = 32
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Black
        Me.Label306.Location = New System.Drawing.Point(51, 95)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(322, 19)
        Me.Label306.TabIndex = 38
        Me.Label306.Text = "8  IT1353 Network Programming Laboratory"
        '
        'ComboBox237
        '
        Me.ComboBox237.FormattingEnabled = True
        Me.ComboBox237.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox237.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox237.Name = "ComboBox237"
        Me.ComboBox237.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox237.TabIndex = 31
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.Location = New System.Drawing.Point(51, 42)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(335, 19)
        Me.Label307.TabIndex = 37
        Me.Label307.Text = "7  EC1359 Digital Signal Processing Laboratory"
        '
        'GroupBox101
        '
        Me.GroupBox101.Controls.Add(Me.ComboBox238)
        Me.GroupBox101.Controls.Add(Me.ComboBox239)
        Me.GroupBox101.Controls.Add(Me.ComboBox240)
        Me.GroupBox101.Controls.Add(Me.ComboBox241)
        Me.GroupBox101.Controls.Add(Me.ComboBox242)
        Me.GroupBox101.Controls.Add(Me.ComboBox243)
        Me.GroupBox101.Controls.Add(Me.Label308)
        Me.GroupBox101.Controls.Add(Me.Label309)
        Me.GroupBox101.Controls.Add(Me.Label310)
        Me.GroupBox101.Controls.Add(Me.Label311)
        Me.GroupBox101.Controls.Add(Me.Label312)
        Me.GroupBox101.Controls.Add(Me.Label313)
        Me.GroupBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox101.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox101.Name = "GroupBox101"
        Me.GroupBox101.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox101.TabIndex = 19
        Me.GroupBox101.TabStop = False
        Me.GroupBox101.Text = "THEORY"
        '
        'ComboBox238
        '
        Me.ComboBox238.FormattingEnabled = True
        Me.ComboBox238.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox238.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox238.Name = "ComboBox238"
        Me.ComboBox238.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox238.TabIndex = 30
        '
        'ComboBox239
        '
        Me.ComboBox239.FormattingEnabled = True
        Me.ComboBox239.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox239.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox239.Name = "ComboBox239"
        Me.ComboBox239.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox239.TabIndex = 29
        '
        'ComboBox240
        '
        Me.ComboBox240.FormattingEnabled = True
        Me.ComboBox240.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox240.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox240.Name = "ComboBox240"
        Me.ComboBox240.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox240.TabIndex = 28
        '
        'ComboBox241
        '
        Me.ComboBox241.FormattingEnabled = True
        Me.ComboBox241.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox241.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox241.Name = "ComboBox241"
        Me.ComboBox241.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox241.TabIndex = 27
        '
        'ComboBox242
        '
        Me.ComboBox242.FormattingEnabled = True
        Me.ComboBox242.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox242.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox242.Name = "ComboBox242"
        Me.ComboBox242.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox242.TabIndex = 26
        '
        'ComboBox243
        '
        Me.ComboBox243.FormattingEnabled = True
        Me.ComboBox243.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox243.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox243.Name = "ComboBox243"
        Me.ComboBox243.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox243.TabIndex = 25
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(51, 298)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(269, 19)
        Me.Label308.TabIndex = 24
        Me.Label308.Text = "6  MG1301 Total Quality Management"
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.Location = New System.Drawing.Point(51, 246)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(252, 19)
        Me.Label309.TabIndex = 23
        Me.Label309.Text = "5  EC1358 Digital Signal Processing"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.Location = New System.Drawing.Point(51, 193)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(224, 19)
        Me.Label310.TabIndex = 22
        Me.Label310.Text = "4  CS1305 Visual Programming"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.Location = New System.Drawing.Point(51, 142)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(333, 19)
        Me.Label311.TabIndex = 21
        Me.Label311.Text = "3  CS1355 Cryptography and Network Security"
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.Location = New System.Drawing.Point(51, 93)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(362, 19)
        Me.Label312.TabIndex = 20
        Me.Label312.Text = "2  IT1352 Network Programming and Management"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(51, 42)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(275, 19)
        Me.Label313.TabIndex = 19
        Me.Label313.Text = "1  IT1351 Telecommunication Systems"
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage28.Controls.Add(Me.GroupBox102)
        Me.TabPage28.Controls.Add(Me.Button84)
        Me.TabPage28.Controls.Add(Me.Button85)
        Me.TabPage28.Controls.Add(Me.Button86)
        Me.TabPage28.Controls.Add(Me.GroupBox103)
        Me.TabPage28.Controls.Add(Me.GroupBox104)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage28.TabIndex = 6
        Me.TabPage28.Text = "SEM-7"
        '
        'GroupBox102
        '
        Me.GroupBox102.Controls.Add(Me.TextBox53)
        Me.GroupBox102.Controls.Add(Me.TextBox54)
        Me.GroupBox102.Controls.Add(Me.Label314)
        Me.GroupBox102.Controls.Add(Me.Label315)
        Me.GroupBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox102.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox102.Name = "GroupBox102"
        Me.GroupBox102.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox102.TabIndex = 25
        Me.GroupBox102.TabStop = False
        Me.GroupBox102.Text = "Clock Board"
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(75, 54)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(78, 22)
        Me.TextBox53.TabIndex = 3
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(75, 21)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(78, 22)
        Me.TextBox54.TabIndex = 2
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(18, 54)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(39, 16)
        Me.Label314.TabIndex = 1
        Me.Label314.Text = "Date"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.Location = New System.Drawing.Point(17, 23)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(37, 16)
        Me.Label315.TabIndex = 0
        Me.Label315.Text = "Time"
        '
        'Button84
        '
        Me.Button84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button84.Location = New System.Drawing.Point(1127, 544)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(72, 26)
        Me.Button84.TabIndex = 23
        Me.Button84.Text = "EXIT"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button85.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(1091, 338)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(131, 39)
        Me.Button85.TabIndex = 22
        Me.Button85.Text = "REFRESH"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button86.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button86.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button86.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(1091, 257)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(131, 39)
        Me.Button86.TabIndex = 21
        Me.Button86.Text = "GPA"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'GroupBox103
        '
        Me.GroupBox103.Controls.Add(Me.ComboBox244)
        Me.GroupBox103.Controls.Add(Me.Label316)
        Me.GroupBox103.Controls.Add(Me.ComboBox245)
        Me.GroupBox103.Controls.Add(Me.Label317)
        Me.GroupBox103.Controls.Add(Me.ComboBox246)
        Me.GroupBox103.Controls.Add(Me.Label318)
        Me.GroupBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox103.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox103.Name = "GroupBox103"
        Me.GroupBox103.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox103.TabIndex = 20
        Me.GroupBox103.TabStop = False
        Me.GroupBox103.Text = "PRACTICAL"
        '
        'ComboBox244
        '
        Me.ComboBox244.FormattingEnabled = True
        Me.ComboBox244.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox244.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox244.Name = "ComboBox244"
        Me.ComboBox244.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox244.TabIndex = 33
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.Location = New System.Drawing.Point(51, 148)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(324, 19)
        Me.Label316.TabIndex = 39
        Me.Label316.Text = "9  CS1403 Software Development Laboratory"
        '
        'ComboBox245
        '
        Me.ComboBox245.FormattingEnabled = True
        Me.ComboBox245.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox245.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox245.Name = "ComboBox245"
        Me.ComboBox245.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox245.TabIndex = 32
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.Black
        Me.Label317.Location = New System.Drawing.Point(51, 95)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(338, 19)
        Me.Label317.TabIndex = 38
        Me.Label317.Text = "8  CS1357 Graphics and Multimedia Laboratory"
        '
        'ComboBox246
        '
        Me.ComboBox246.FormattingEnabled = True
        Me.ComboBox246.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox246.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox246.Name = "ComboBox246"
        Me.ComboBox246.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox246.TabIndex = 31
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.Location = New System.Drawing.Point(51, 42)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(340, 19)
        Me.Label318.TabIndex = 37
        Me.Label318.Text = "7  IT1404 Middleware Technologies Laboratory"
        '
        'GroupBox104
        '
        Me.GroupBox104.Controls.Add(Me.ComboBox253)
        Me.GroupBox104.Controls.Add(Me.ComboBox254)
        Me.GroupBox104.Controls.Add(Me.ComboBox247)
        Me.GroupBox104.Controls.Add(Me.ComboBox248)
        Me.GroupBox104.Controls.Add(Me.ComboBox249)
        Me.GroupBox104.Controls.Add(Me.ComboBox250)
        Me.GroupBox104.Controls.Add(Me.ComboBox251)
        Me.GroupBox104.Controls.Add(Me.ComboBox252)
        Me.GroupBox104.Controls.Add(Me.Label319)
        Me.GroupBox104.Controls.Add(Me.Label320)
        Me.GroupBox104.Controls.Add(Me.Label321)
        Me.GroupBox104.Controls.Add(Me.Label322)
        Me.GroupBox104.Controls.Add(Me.Label323)
        Me.GroupBox104.Controls.Add(Me.Label324)
        Me.GroupBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox104.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox104.Name = "GroupBox104"
        Me.GroupBox104.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox104.TabIndex = 19
        Me.GroupBox104.TabStop = False
        Me.GroupBox104.Text = "THEORY"
        '
        'ComboBox253
        '
        Me.ComboBox253.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox253.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox253.FormattingEnabled = True
        Me.ComboBox253.Items.AddRange(New Object() {"CS1005 UNIX Internals", "CS1006 Open Source Software", "CS1003 Component Based Technology", "CS1021 Software Project Management", "CS1002 Digital Image Processing", "CS1020 Soft Computing", "CS1010 Advanced Operating Systems"})
        Me.ComboBox253.Location = New System.Drawing.Point(74, 295)
        Me.ComboBox253.Name = "ComboBox253"
        Me.ComboBox253.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox253.TabIndex = 36
        '
        'ComboBox254
        '
        Me.ComboBox254.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox254.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox254.FormattingEnabled = True
        Me.ComboBox254.Items.AddRange(New Object() {"IT1001 Wireless Network Systems", "BM1002 Medical Informatics", "BM1304 Bio Informatics", "EC1019 Optical Communication", "CS1013 C# and .NET", "CS1008 Advanced Java Programming", "CS1017 TCP/IP Design and Implementation"})
        Me.ComboBox254.Location = New System.Drawing.Point(74, 242)
        Me.ComboBox254.Name = "ComboBox254"
        Me.ComboBox254.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox254.TabIndex = 35
        '
        'ComboBox247
        '
        Me.ComboBox247.FormattingEnabled = True
        Me.ComboBox247.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox247.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox247.Name = "ComboBox247"
        Me.ComboBox247.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox247.TabIndex = 30
        '
        'ComboBox248
        '
        Me.ComboBox248.FormattingEnabled = True
        Me.ComboBox248.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox248.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox248.Name = "ComboBox248"
        Me.ComboBox248.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox248.TabIndex = 29
        '
        'ComboBox249
        '
        Me.ComboBox249.FormattingEnabled = True
        Me.ComboBox249.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox249.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox249.Name = "ComboBox249"
        Me.ComboBox249.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox249.TabIndex = 28
        '
        'ComboBox250
        '
        Me.ComboBox250.FormattingEnabled = True
        Me.ComboBox250.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox250.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox250.Name = "ComboBox250"
        Me.ComboBox250.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox250.TabIndex = 27
        '
        'ComboBox251
        '
        Me.ComboBox251.FormattingEnabled = True
        Me.ComboBox251.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox251.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox251.Name = "ComboBox251"
        Me.ComboBox251.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox251.TabIndex = 26
        '
        'ComboBox252
        '
        Me.ComboBox252.FormattingEnabled = True
        Me.ComboBox252.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox252.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox252.Name = "ComboBox252"
        Me.ComboBox252.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox252.TabIndex = 25
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(51, 298)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(26, 19)
        Me.Label319.TabIndex = 24
        Me.Label319.Text = "6  "
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.Location = New System.Drawing.Point(51, 246)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(26, 19)
        Me.Label320.TabIndex = 23
        Me.Label320.Text = "5  "
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.Location = New System.Drawing.Point(51, 193)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(255, 19)
        Me.Label321.TabIndex = 22
        Me.Label321.Text = "4  CS1354 Graphics and Multimedia"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.Location = New System.Drawing.Point(51, 142)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(206, 19)
        Me.Label322.TabIndex = 21
        Me.Label322.Text = "3  IT1403 Mobile Computing"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.Location = New System.Drawing.Point(51, 93)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(257, 19)
        Me.Label323.TabIndex = 20
        Me.Label323.Text = "2  IT1402 Middleware Technologies"
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.Location = New System.Drawing.Point(51, 42)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(196, 19)
        Me.Label324.TabIndex = 19
        Me.Label324.Text = "1  IT1401 Web Technology"
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage29.Controls.Add(Me.GroupBox105)
        Me.TabPage29.Controls.Add(Me.Button87)
        Me.TabPage29.Controls.Add(Me.Button88)
        Me.TabPage29.Controls.Add(Me.Button89)
        Me.TabPage29.Controls.Add(Me.GroupBox106)
        Me.TabPage29.Controls.Add(Me.GroupBox107)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage29.TabIndex = 7
        Me.TabPage29.Text = "SEM-8"
        '
        'GroupBox105
        '
        Me.GroupBox105.Controls.Add(Me.TextBox55)
        Me.GroupBox105.Controls.Add(Me.TextBox56)
        Me.GroupBox105.Controls.Add(Me.Label325)
        Me.GroupBox105.Controls.Add(Me.Label326)
        Me.GroupBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox105.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox105.Name = "GroupBox105"
        Me.GroupBox105.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox105.TabIndex = 25
        Me.GroupBox105.TabStop = False
        Me.GroupBox105.Text = "Clock Board"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(75, 54)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(78, 22)
        Me.TextBox55.TabIndex = 3
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(75, 21)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(78, 22)
        Me.TextBox56.TabIndex = 2
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.Location = New System.Drawing.Point(18, 54)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(39, 16)
        Me.Label325.TabIndex = 1
        Me.Label325.Text = "Date"
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.Location = New System.Drawing.Point(17, 23)
    End Sub
End Class
