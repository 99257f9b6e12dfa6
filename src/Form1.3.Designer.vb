Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ComboBox70.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox70.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox70.TabIndex = 27
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox71.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox71.TabIndex = 26
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox72.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox72.TabIndex = 25
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(51, 298)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(333, 19)
        Me.Label99.TabIndex = 24
        Me.Label99.Text = "6  CS1355 Cryptography and Network Security"
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(51, 246)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(255, 19)
        Me.Label100.TabIndex = 23
        Me.Label100.Text = "5  CS1354 Graphics and Multimedia"
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(51, 193)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(221, 19)
        Me.Label101.TabIndex = 22
        Me.Label101.Text = "4  CS1353 Distributed Systems"
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(51, 142)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(287, 19)
        Me.Label102.TabIndex = 21
        Me.Label102.Text = "3  CS1352 Principles of Compiler Design"
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(51, 93)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(224, 19)
        Me.Label103.TabIndex = 20
        Me.Label103.Text = "2  CS1351 Artificial Intelligence"
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(51, 42)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(224, 19)
        Me.Label104.TabIndex = 19
        Me.Label104.Text = "1  MA1251 Numerical Methods"
        Me.TabPage12.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage12.Controls.Add(Me.GroupBox54)
        Me.TabPage12.Controls.Add(Me.Button27)
        Me.TabPage12.Controls.Add(Me.Button28)
        Me.TabPage12.Controls.Add(Me.Button29)
        Me.TabPage12.Controls.Add(Me.GroupBox55)
        Me.TabPage12.Controls.Add(Me.GroupBox56)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage12.TabIndex = 6
        Me.TabPage12.Text = "SEM-7"
        Me.GroupBox54.Controls.Add(Me.TextBox21)
        Me.GroupBox54.Controls.Add(Me.TextBox22)
        Me.GroupBox54.Controls.Add(Me.Label105)
        Me.GroupBox54.Controls.Add(Me.Label106)
        Me.GroupBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox54.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox54.TabIndex = 25
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Clock Board"
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(75, 54)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(78, 22)
        Me.TextBox21.TabIndex = 3
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(75, 21)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(78, 22)
        Me.TextBox22.TabIndex = 2
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(18, 54)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(39, 16)
        Me.Label105.TabIndex = 1
        Me.Label105.Text = "Date"
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(17, 23)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(37, 16)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "Time"
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Location = New System.Drawing.Point(1127, 544)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(72, 26)
        Me.Button27.TabIndex = 23
        Me.Button27.Text = "EXIT"
        Me.Button27.UseVisualStyleBackColor = True
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(1091, 338)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(131, 39)
        Me.Button28.TabIndex = 22
        Me.Button28.Text = "REFRESH"
        Me.Button28.UseVisualStyleBackColor = True
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button29.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(1091, 257)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(131, 39)
        Me.Button29.TabIndex = 21
        Me.Button29.Text = "GPA"
        Me.Button29.UseVisualStyleBackColor = True
        Me.GroupBox55.Controls.Add(Me.ComboBox73)
        Me.GroupBox55.Controls.Add(Me.Label107)
        Me.GroupBox55.Controls.Add(Me.ComboBox74)
        Me.GroupBox55.Controls.Add(Me.Label108)
        Me.GroupBox55.Controls.Add(Me.ComboBox75)
        Me.GroupBox55.Controls.Add(Me.Label109)
        Me.GroupBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox55.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox55.TabIndex = 20
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "PRACTICAL"
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox73.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox73.TabIndex = 33
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(51, 148)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(324, 19)
        Me.Label107.TabIndex = 39
        Me.Label107.Text = "9  CS1402 Software Development Laboratory"
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox74.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox74.TabIndex = 32
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(51, 95)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(340, 19)
        Me.Label108.TabIndex = 38
        Me.Label108.Text = "8  IT1404 Middleware Technologies Laboratory"
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox75.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox75.TabIndex = 31
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(51, 42)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(244, 19)
        Me.Label109.TabIndex = 37
        Me.Label109.Text = "7  CS1311 CASE Tools Laboratory"
        Me.GroupBox56.Controls.Add(Me.ComboBox83)
        Me.GroupBox56.Controls.Add(Me.ComboBox82)
        Me.GroupBox56.Controls.Add(Me.ComboBox76)
        Me.GroupBox56.Controls.Add(Me.ComboBox77)
        Me.GroupBox56.Controls.Add(Me.ComboBox78)
        Me.GroupBox56.Controls.Add(Me.ComboBox79)
        Me.GroupBox56.Controls.Add(Me.ComboBox80)
        Me.GroupBox56.Controls.Add(Me.ComboBox81)
        Me.GroupBox56.Controls.Add(Me.Label110)
        Me.GroupBox56.Controls.Add(Me.Label111)
        Me.GroupBox56.Controls.Add(Me.Label112)
        Me.GroupBox56.Controls.Add(Me.Label146)
        Me.GroupBox56.Controls.Add(Me.Label147)
        Me.GroupBox56.Controls.Add(Me.Label148)
        Me.GroupBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox56.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox56.TabIndex = 19
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "THEORY"
        Me.ComboBox83.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox83.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {"EC1018 High Performance Microprocessors", "CS1008 Advanced Java Programming", "CS1009 Advanced Databases", "CS1010 Advanced Operating Systems", "EC1308 Embedded Systems", "CS1011 Data Warehousing and Mining", "CS1012 Knowledge based Decision Support Systems"})
        Me.ComboBox83.Location = New System.Drawing.Point(71, 294)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox83.TabIndex = 32
        Me.ComboBox82.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox82.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {"CS1001 Parallel Computing", "CS1002 Digital Image Processing", "CS1003 Component Based Technology", "CS1004 Natural Language Processin", "CS1005 UNIX Internals", "CS1006 Open Source Software", "CS1007 Wireless Network Systems"})
        Me.ComboBox82.Location = New System.Drawing.Point(71, 242)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox82.TabIndex = 31
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox76.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox76.TabIndex = 30
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox77.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox77.TabIndex = 29
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox78.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox78.TabIndex = 28
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox79.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox79.TabIndex = 27
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox80.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox80.TabIndex = 26
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox81.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox81.TabIndex = 25
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(51, 298)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(26, 19)
        Me.Label110.TabIndex = 24
        Me.Label110.Text = "6  "
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(51, 246)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(26, 19)
        Me.Label111.TabIndex = 23
        Me.Label111.Text = "5  "
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(51, 193)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(269, 19)
        Me.Label112.TabIndex = 22
        Me.Label112.Text = "4  MG1301 Total Quality Management"
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(51, 142)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(257, 19)
        Me.Label146.TabIndex = 21
        Me.Label146.Text = "3  IT1402 Middleware Technologies"
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(51, 93)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(332, 19)
        Me.Label147.TabIndex = 20
        Me.Label147.Text = "2  CS1310 Object Oriented Analysis and Design"
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(51, 42)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(218, 19)
        Me.Label148.TabIndex = 19
        Me.Label148.Text = "1  CS1401 Internet Computing"
        Me.TabPage13.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage13.Controls.Add(Me.GroupBox57)
        Me.TabPage13.Controls.Add(Me.Button30)
        Me.TabPage13.Controls.Add(Me.Button31)
        Me.TabPage13.Controls.Add(Me.Button32)
        Me.TabPage13.Controls.Add(Me.GroupBox58)
        Me.TabPage13.Controls.Add(Me.GroupBox59)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage13.TabIndex = 7
        Me.TabPage13.Text = "SEM-8"
        Me.GroupBox57.Controls.Add(Me.TextBox23)
        Me.GroupBox57.Controls.Add(Me.TextBox24)
        Me.GroupBox57.Controls.Add(Me.Label149)
        Me.GroupBox57.Controls.Add(Me.Label150)
        Me.GroupBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox57.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox57.TabIndex = 25
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "Clock Board"
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(75, 54)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(78, 22)
        Me.TextBox23.TabIndex = 3
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(75, 21)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(78, 22)
        Me.TextBox24.TabIndex = 2
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(18, 54)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(39, 16)
        Me.Label149.TabIndex = 1
        Me.Label149.Text = "Date"
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(17, 23)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(37, 16)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "Time"
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.Location = New System.Drawing.Point(1127, 544)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(72, 26)
        Me.Button30.TabIndex = 23
        Me.Button30.Text = "EXIT"
        Me.Button30.UseVisualStyleBackColor = True
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(1091, 338)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(131, 39)
        Me.Button31.TabIndex = 22
        Me.Button31.Text = "REFRESH"
        Me.Button31.UseVisualStyleBackColor = True
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button32.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(1091, 257)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(131, 39)
        Me.Button32.TabIndex = 21
        Me.Button32.Text = "GPA"
        Me.Button32.UseVisualStyleBackColor = True
        Me.GroupBox58.Controls.Add(Me.ComboBox84)
        Me.GroupBox58.Controls.Add(Me.Label153)
        Me.GroupBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox58.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox58.TabIndex = 20
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "PRACTICAL"
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox84.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox84.TabIndex = 31
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(51, 42)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(175, 19)
        Me.Label153.TabIndex = 37
        Me.Label153.Text = "5  CS1455 Project Work"
        Me.GroupBox59.Controls.Add(Me.ComboBox85)
        Me.GroupBox59.Controls.Add(Me.ComboBox86)
        Me.GroupBox59.Controls.Add(Me.ComboBox87)
        Me.GroupBox59.Controls.Add(Me.ComboBox88)
        Me.GroupBox59.Controls.Add(Me.ComboBox89)
        Me.GroupBox59.Controls.Add(Me.ComboBox90)
        Me.GroupBox59.Controls.Add(Me.Label156)
        Me.GroupBox59.Controls.Add(Me.Label157)
        Me.GroupBox59.Controls.Add(Me.Label158)
        Me.GroupBox59.Controls.Add(Me.Label159)
        Me.GroupBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox59.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox59.TabIndex = 19
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "THEORY"
        Me.ComboBox85.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox85.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {"CS1018 Grid Computing", "IT1452 Fundamentals of Pervasive Computing", "CS1019 Real Time Systems", "CS1020 Soft Computing", "CS1021 Software Project Management", "CS1022 Resource Management Techniques", "CS1023 Software Quality Management"})
        Me.ComboBox85.Location = New System.Drawing.Point(76, 190)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox85.TabIndex = 34
        Me.ComboBox86.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox86.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {"CS1013 C # and .NET", "IT1451 XML and Webservices", "CS1014 User Interface Design", "CS1015 Information Security", "CS1016 Software Testing", "GE1301 Professional Ethics and Human Values", "CS1017 TCP / IP Design and Implementation"})
        Me.ComboBox86.Location = New System.Drawing.Point(74, 137)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(488, 27)
        Me.ComboBox86.TabIndex = 33
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox87.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox87.TabIndex = 28
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox88.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox88.TabIndex = 27
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox89.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox89.TabIndex = 26
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox90.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox90.TabIndex = 25
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(51, 193)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(26, 19)
        Me.Label156.TabIndex = 22
        Me.Label156.Text = "4  "
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(51, 142)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(26, 19)
        Me.Label157.TabIndex = 21
        Me.Label157.Text = "3  "
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(51, 93)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(213, 19)
        Me.Label158.TabIndex = 20
        Me.Label158.Text = "2  CS1451 Network Protocols"
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(51, 42)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(206, 19)
        Me.Label159.TabIndex = 19
        Me.Label159.Text = "1  IT1403 Mobile Computing"
        Me.TabPage2.Controls.Add(Me.TabControl3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1347, 749)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "IT"
        Me.TabPage2.ToolTipText = "Information Technology"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage23)
        Me.TabControl3.Controls.Add(Me.TabPage24)
        Me.TabControl3.Controls.Add(Me.TabPage25)
        Me.TabControl3.Controls.Add(Me.TabPage26)
        Me.TabControl3.Controls.Add(Me.TabPage27)
        Me.TabControl3.Controls.Add(Me.TabPage28)
        Me.TabControl3.Controls.Add(Me.TabPage29)
        Me.TabControl3.Location = New System.Drawing.Point(0, 4)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(1352, 641)
        Me.TabControl3.TabIndex = 1
        Me.TabPage14.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage14.Controls.Add(Me.GroupBox84)
        Me.TabPage14.Controls.Add(Me.Button66)
        Me.TabPage14.Controls.Add(Me.Button67)
        Me.TabPage14.Controls.Add(Me.Button68)
        Me.TabPage14.Controls.Add(Me.GroupBox85)
        Me.TabPage14.Controls.Add(Me.GroupBox86)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "SEM-1"
        Me.GroupBox84.Controls.Add(Me.TextBox41)
        Me.GroupBox84.Controls.Add(Me.TextBox42)
        Me.GroupBox84.Controls.Add(Me.Label248)
        Me.GroupBox84.Controls.Add(Me.Label249)
        Me.GroupBox84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox84.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox84.Name = "GroupBox84"
        Me.GroupBox84.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox84.TabIndex = 25
        Me.GroupBox84.TabStop = False
        Me.GroupBox84.Text = "Clock Board"
        Me.TextBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(75, 54)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(78, 22)
        Me.TextBox41.TabIndex = 3
        Me.TextBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(75, 21)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(78, 22)
        Me.TextBox42.TabIndex = 2
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(18, 54)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(39, 16)
        Me.Label248.TabIndex = 1
        Me.Label248.Text = "Date"
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(17, 23)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(37, 16)
        Me.Label249.TabIndex = 0
        Me.Label249.Text = "Time"
        Me.Button66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button66.Location = New System.Drawing.Point(1127, 544)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(72, 26)
        Me.Button66.TabIndex = 23
        Me.Button66.Text = "EXIT"
        Me.Button66.UseVisualStyleBackColor = True
        Me.Button67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button67.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(1091, 338)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(131, 39)
        Me.Button67.TabIndex = 22
        Me.Button67.Text = "REFRESH"
        Me.Button67.UseVisualStyleBackColor = True
        Me.Button68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button68.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button68.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button68.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.Location = New System.Drawing.Point(1091, 257)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(131, 39)
        Me.Button68.TabIndex = 21
        Me.Button68.Text = "GPA"
        Me.Button68.UseVisualStyleBackColor = True
        Me.GroupBox85.Controls.Add(Me.ComboBox190)
        Me.GroupBox85.Controls.Add(Me.Label250)
        Me.GroupBox85.Controls.Add(Me.ComboBox191)
        Me.GroupBox85.Controls.Add(Me.Label251)
        Me.GroupBox85.Controls.Add(Me.ComboBox192)
        Me.GroupBox85.Controls.Add(Me.Label252)
        Me.GroupBox85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox85.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox85.Name = "GroupBox85"
        Me.GroupBox85.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox85.TabIndex = 20
        Me.GroupBox85.TabStop = False
        Me.GroupBox85.Text = "PRACTICAL"
        Me.ComboBox190.Enabled = False
        Me.ComboBox190.FormattingEnabled = True
        Me.ComboBox190.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox190.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox190.Name = "ComboBox190"
        Me.ComboBox190.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox190.TabIndex = 33
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.Location = New System.Drawing.Point(51, 148)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(343, 19)
        Me.Label250.TabIndex = 39
        Me.Label250.Text = "9  HS1104 Physics and Chemistry Laboratory I *"
        Me.ComboBox191.FormattingEnabled = True
        Me.ComboBox191.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox191.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox191.Name = "ComboBox191"
        Me.ComboBox191.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox191.TabIndex = 32
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Black
        Me.Label251.Location = New System.Drawing.Point(51, 95)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(317, 19)
        Me.Label251.TabIndex = 38
        Me.Label251.Text = "8  GE1101 Engineering Practices Laboratory"
        Me.ComboBox192.FormattingEnabled = True
        Me.ComboBox192.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox192.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox192.Name = "ComboBox192"
        Me.ComboBox192.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox192.TabIndex = 31
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(51, 42)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(286, 19)
        Me.Label252.TabIndex = 37
        Me.Label252.Text = "CS1102 Computer Practice Laboratory I"
        Me.GroupBox86.Controls.Add(Me.ComboBox193)
        Me.GroupBox86.Controls.Add(Me.ComboBox194)
        Me.GroupBox86.Controls.Add(Me.ComboBox195)
        Me.GroupBox86.Controls.Add(Me.ComboBox196)
        Me.GroupBox86.Controls.Add(Me.ComboBox197)
        Me.GroupBox86.Controls.Add(Me.ComboBox198)
        Me.GroupBox86.Controls.Add(Me.Label253)
        Me.GroupBox86.Controls.Add(Me.Label254)
        Me.GroupBox86.Controls.Add(Me.Label255)
        Me.GroupBox86.Controls.Add(Me.Label256)
        Me.GroupBox86.Controls.Add(Me.Label257)
        Me.GroupBox86.Controls.Add(Me.Label258)
        Me.GroupBox86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox86.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox86.Name = "GroupBox86"
        Me.GroupBox86.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox86.TabIndex = 19
        Me.GroupBox86.TabStop = False
        Me.GroupBox86.Text = "THEORY"
        Me.ComboBox193.FormattingEnabled = True
        Me.ComboBox193.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox193.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox193.Name = "ComboBox193"
        Me.ComboBox193.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox193.TabIndex = 30
        Me.ComboBox194.FormattingEnabled = True
        Me.ComboBox194.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox194.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox194.Name = "ComboBox194"
        Me.ComboBox194.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox194.TabIndex = 29
        Me.ComboBox195.FormattingEnabled = True
        Me.ComboBox195.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox195.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox195.Name = "ComboBox195"
        Me.ComboBox195.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox195.TabIndex = 28
        Me.ComboBox196.FormattingEnabled = True
        Me.ComboBox196.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox196.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox196.Name = "ComboBox196"
        Me.ComboBox196.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox196.TabIndex = 27
        Me.ComboBox197.FormattingEnabled = True
        Me.ComboBox197.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox197.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox197.Name = "ComboBox197"
        Me.ComboBox197.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox197.TabIndex = 26
        Me.ComboBox198.FormattingEnabled = True
        Me.ComboBox198.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox198.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox198.Name = "ComboBox198"
        Me.ComboBox198.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox198.TabIndex = 25
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(51, 298)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(407, 19)
        Me.Label253.TabIndex = 24
        Me.Label253.Text = "6  CS1101 Fundamentals of Computing and Programming"
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.Location = New System.Drawing.Point(51, 246)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(236, 19)
        Me.Label254.TabIndex = 23
        Me.Label254.Text = "5  ME1101 Engineering Graphics"
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.Location = New System.Drawing.Point(51, 193)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(251, 19)
        Me.Label255.TabIndex = 22
    End Sub

End Class
