Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
		'
		'Label641
		'
		Label641.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label641.Location = New System.Drawing.Point(17, 23)
		Label641.Name = "Label641"
		Label641.Size = New System.Drawing.Size(37, 16)
		Label641.TabIndex = 0
		Label641.Text = "Time"
		'
		'Button176
		'
		Button176.Cursor = System.Windows.Forms.Cursors.Hand
		Button176.Location = New System.Drawing.Point(1127, 544)
		Button176.Name = "Button176"
		Button176.Size = New System.Drawing.Size(72, 26)
		Button176.TabIndex = 23
		Button176.Text = "EXIT"
		Button176.UseVisualStyleBackColor = True
		'
		'Button177
		'
		Button177.Cursor = System.Windows.Forms.Cursors.Hand
		Button177.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button177.Location = New System.Drawing.Point(1091, 338)
		Button177.Name = "Button177"
		Button177.Size = New System.Drawing.Size(131, 39)
		Button177.TabIndex = 22
		Button177.Text = "REFRESH"
		Button177.UseVisualStyleBackColor = True
		'
		'Button178
		'
		Button178.Cursor = System.Windows.Forms.Cursors.Hand
		Button178.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
		Button178.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
		Button178.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button178.Location = New System.Drawing.Point(1091, 257)
		Button178.Name = "Button178"
		Button178.Size = New System.Drawing.Size(131, 39)
		Button178.TabIndex = 21
		Button178.Text = "GPA"
		Button178.UseVisualStyleBackColor = True
		'
		'GroupBox197
		'
		GroupBox197.Controls.Add(ComboBox523)
		GroupBox197.Controls.Add(Label642)
		GroupBox197.Controls.Add(ComboBox524)
		GroupBox197.Controls.Add(Label643)
		GroupBox197.Controls.Add(ComboBox525)
		GroupBox197.Controls.Add(Label644)
		GroupBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox197.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox197.Location = New System.Drawing.Point(87, 385)
		GroupBox197.Name = "GroupBox197"
		GroupBox197.Size = New System.Drawing.Size(934, 185)
		GroupBox197.TabIndex = 20
		GroupBox197.TabStop = False
		GroupBox197.Text = "PRACTICAL"
		'
		'ComboBox523
		'
		ComboBox523.FormattingEnabled = True
		ComboBox523.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox523.Location = New System.Drawing.Point(610, 141)
		ComboBox523.Name = "ComboBox523"
		ComboBox523.Size = New System.Drawing.Size(121, 21)
		ComboBox523.TabIndex = 33
		'
		'Label642
		'
		Label642.AutoSize = True
		Label642.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label642.Location = New System.Drawing.Point(51, 148)
		Label642.Name = "Label642"
		Label642.Size = New System.Drawing.Size(301, 19)
		Label642.TabIndex = 39
		Label642.Text = "9  ME1356 Design and Fabrication Project"
		'
		'ComboBox524
		'
		ComboBox524.FormattingEnabled = True
		ComboBox524.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox524.Location = New System.Drawing.Point(610, 88)
		ComboBox524.Name = "ComboBox524"
		ComboBox524.Size = New System.Drawing.Size(121, 21)
		ComboBox524.TabIndex = 32
		'
		'Label643
		'
		Label643.AutoSize = True
		Label643.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label643.ForeColor = System.Drawing.Color.Black
		Label643.Location = New System.Drawing.Point(51, 95)
		Label643.Name = "Label643"
		Label643.Size = New System.Drawing.Size(249, 19)
		Label643.TabIndex = 38
		Label643.Text = "8  ME1355 CAD / CAM Laboratory"
		'
		'ComboBox525
		'
		ComboBox525.FormattingEnabled = True
		ComboBox525.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox525.Location = New System.Drawing.Point(610, 35)
		ComboBox525.Name = "ComboBox525"
		ComboBox525.Size = New System.Drawing.Size(121, 21)
		ComboBox525.TabIndex = 31
		'
		'Label644
		'
		Label644.AutoSize = True
		Label644.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label644.Location = New System.Drawing.Point(51, 42)
		Label644.Name = "Label644"
		Label644.Size = New System.Drawing.Size(330, 19)
		Label644.TabIndex = 37
		Label644.Text = "7  ME1354 Thermal Engineering Laboratory II"
		'
		'GroupBox198
		'
		GroupBox198.Controls.Add(ComboBox546)
		GroupBox198.Controls.Add(ComboBox526)
		GroupBox198.Controls.Add(ComboBox527)
		GroupBox198.Controls.Add(ComboBox528)
		GroupBox198.Controls.Add(ComboBox529)
		GroupBox198.Controls.Add(ComboBox530)
		GroupBox198.Controls.Add(ComboBox531)
		GroupBox198.Controls.Add(Label645)
		GroupBox198.Controls.Add(Label646)
		GroupBox198.Controls.Add(Label647)
		GroupBox198.Controls.Add(Label648)
		GroupBox198.Controls.Add(Label649)
		GroupBox198.Controls.Add(Label650)
		GroupBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox198.Location = New System.Drawing.Point(87, 37)
		GroupBox198.Name = "GroupBox198"
		GroupBox198.Size = New System.Drawing.Size(934, 329)
		GroupBox198.TabIndex = 19
		GroupBox198.TabStop = False
		GroupBox198.Text = "THEORY"
		'
		'ComboBox546
		'
		ComboBox546.BackColor = System.Drawing.Color.DodgerBlue
		ComboBox546.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBox546.FormattingEnabled = True
		ComboBox546.Items.AddRange(New Object(){"PR1351 Unconventional Machining Processes", "MG1452 Marketing Management", "ME1001 Refrigeration and Air-conditioning", "ME1002 Vibration and Noise Control", "ME1003 Renewable Sources of Energy", "MA1251 Numerical Methods", "PR1353 Quality Control and Reliability Engineering"})
		ComboBox546.Location = New System.Drawing.Point(71, 294)
		ComboBox546.Name = "ComboBox546"
		ComboBox546.Size = New System.Drawing.Size(488, 27)
		ComboBox546.TabIndex = 32
		'
		'ComboBox526
		'
		ComboBox526.FormattingEnabled = True
		ComboBox526.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox526.Location = New System.Drawing.Point(610, 291)
		ComboBox526.Name = "ComboBox526"
		ComboBox526.Size = New System.Drawing.Size(121, 21)
		ComboBox526.TabIndex = 30
		'
		'ComboBox527
		'
		ComboBox527.FormattingEnabled = True
		ComboBox527.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox527.Location = New System.Drawing.Point(610, 239)
		ComboBox527.Name = "ComboBox527"
		ComboBox527.Size = New System.Drawing.Size(121, 21)
		ComboBox527.TabIndex = 29
		'
		'ComboBox528
		'
		ComboBox528.FormattingEnabled = True
		ComboBox528.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox528.Location = New System.Drawing.Point(610, 186)
		ComboBox528.Name = "ComboBox528"
		ComboBox528.Size = New System.Drawing.Size(121, 21)
		ComboBox528.TabIndex = 28
		'
		'ComboBox529
		'
		ComboBox529.FormattingEnabled = True
		ComboBox529.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox529.Location = New System.Drawing.Point(610, 138)
		ComboBox529.Name = "ComboBox529"
		ComboBox529.Size = New System.Drawing.Size(121, 21)
		ComboBox529.TabIndex = 27
		'
		'ComboBox530
		'
		ComboBox530.FormattingEnabled = True
		ComboBox530.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox530.Location = New System.Drawing.Point(610, 86)
		ComboBox530.Name = "ComboBox530"
		ComboBox530.Size = New System.Drawing.Size(121, 21)
		ComboBox530.TabIndex = 26
		'
		'ComboBox531
		'
		ComboBox531.FormattingEnabled = True
		ComboBox531.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox531.Location = New System.Drawing.Point(610, 38)
		ComboBox531.Name = "ComboBox531"
		ComboBox531.Size = New System.Drawing.Size(121, 21)
		ComboBox531.TabIndex = 25
		'
		'Label645
		'
		Label645.AutoSize = True
		Label645.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label645.Location = New System.Drawing.Point(51, 298)
		Label645.Name = "Label645"
		Label645.Size = New System.Drawing.Size(26, 19)
		Label645.TabIndex = 24
		Label645.Text = "6  "
		'
		'Label646
		'
		Label646.AutoSize = True
		Label646.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label646.Location = New System.Drawing.Point(51, 246)
		Label646.Name = "Label646"
		Label646.Size = New System.Drawing.Size(259, 19)
		Label646.TabIndex = 23
		Label646.Text = "5  ME1353 Power Plant Engineering"
		'
		'Label647
		'
		Label647.AutoSize = True
		Label647.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label647.Location = New System.Drawing.Point(51, 193)
		Label647.Name = "Label647"
		Label647.Size = New System.Drawing.Size(252, 19)
		Label647.TabIndex = 22
		Label647.Text = "4  AT1360 Automobile Engineering"
		'
		'Label648
		'
		Label648.AutoSize = True
		Label648.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label648.Location = New System.Drawing.Point(51, 142)
		Label648.Name = "Label648"
		Label648.Size = New System.Drawing.Size(310, 19)
		Label648.TabIndex = 21
		Label648.Text = "3  ME1352 Design of Transmission Systems"
		'
		'Label649
		'
		Label649.AutoSize = True
		Label649.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label649.Location = New System.Drawing.Point(51, 93)
		Label649.Name = "Label649"
		Label649.Size = New System.Drawing.Size(233, 19)
		Label649.TabIndex = 20
		Label649.Text = "2  ME1351 Thermal Engineering" & ChrW(13) & ChrW(10)
		'
		'Label650
		'
		Label650.AutoSize = True
		Label650.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label650.Location = New System.Drawing.Point(51, 42)
		Label650.Name = "Label650"
		Label650.Size = New System.Drawing.Size(268, 19)
		Label650.TabIndex = 19
		Label650.Text = "1  MG1351 Principles of Management"
		'
		'TabPage61
		'
		TabPage61.BackColor = System.Drawing.Color.DodgerBlue
		TabPage61.Controls.Add(GroupBox199)
		TabPage61.Controls.Add(Button179)
		TabPage61.Controls.Add(Button180)
		TabPage61.Controls.Add(Button181)
		TabPage61.Controls.Add(GroupBox200)
		TabPage61.Controls.Add(GroupBox201)
		TabPage61.Location = New System.Drawing.Point(4, 22)
		TabPage61.Name = "TabPage61"
		TabPage61.Padding = New System.Windows.Forms.Padding(3)
		TabPage61.Size = New System.Drawing.Size(1344, 643)
		TabPage61.TabIndex = 6
		TabPage61.Text = "SEM-7"
		'
		'GroupBox199
		'
		GroupBox199.Controls.Add(TextBox119)
		GroupBox199.Controls.Add(TextBox120)
		GroupBox199.Controls.Add(Label651)
		GroupBox199.Controls.Add(Label652)
		GroupBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox199.Location = New System.Drawing.Point(1170, 6)
		GroupBox199.Name = "GroupBox199"
		GroupBox199.Size = New System.Drawing.Size(168, 90)
		GroupBox199.TabIndex = 25
		GroupBox199.TabStop = False
		GroupBox199.Text = "Clock Board"
		'
		'TextBox119
		'
		TextBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox119.Location = New System.Drawing.Point(75, 54)
		TextBox119.Name = "TextBox119"
		TextBox119.Size = New System.Drawing.Size(78, 22)
		TextBox119.TabIndex = 3
		'
		'TextBox120
		'
		TextBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox120.Location = New System.Drawing.Point(75, 21)
		TextBox120.Name = "TextBox120"
		TextBox120.Size = New System.Drawing.Size(78, 22)
		TextBox120.TabIndex = 2
		'
		'Label651
		'
		Label651.AutoSize = True
		Label651.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label651.Location = New System.Drawing.Point(18, 54)
		Label651.Name = "Label651"
		Label651.Size = New System.Drawing.Size(39, 16)
		Label651.TabIndex = 1
		Label651.Text = "Date"
		'
		'Label652
		'
		Label652.AutoSize = True
		Label652.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label652.Location = New System.Drawing.Point(17, 23)
		Label652.Name = "Label652"
		Label652.Size = New System.Drawing.Size(37, 16)
		Label652.TabIndex = 0
		Label652.Text = "Time"
		'
		'Button179
		'
		Button179.Cursor = System.Windows.Forms.Cursors.Hand
		Button179.Location = New System.Drawing.Point(1127, 544)
		Button179.Name = "Button179"
		Button179.Size = New System.Drawing.Size(72, 26)
		Button179.TabIndex = 23
		Button179.Text = "EXIT"
		Button179.UseVisualStyleBackColor = True
		'
		'Button180
		'
		Button180.Cursor = System.Windows.Forms.Cursors.Hand
		Button180.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button180.Location = New System.Drawing.Point(1091, 338)
		Button180.Name = "Button180"
		Button180.Size = New System.Drawing.Size(131, 39)
		Button180.TabIndex = 22
		Button180.Text = "REFRESH"
		Button180.UseVisualStyleBackColor = True
		'
		'Button181
		'
		Button181.Cursor = System.Windows.Forms.Cursors.Hand
		Button181.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
		Button181.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
		Button181.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button181.Location = New System.Drawing.Point(1091, 257)
		Button181.Name = "Button181"
		Button181.Size = New System.Drawing.Size(131, 39)
		Button181.TabIndex = 21
		Button181.Text = "GPA"
		Button181.UseVisualStyleBackColor = True
		'
		'GroupBox200
		'
		GroupBox200.Controls.Add(ComboBox532)
		GroupBox200.Controls.Add(Label653)
		GroupBox200.Controls.Add(ComboBox533)
		GroupBox200.Controls.Add(Label654)
		GroupBox200.Controls.Add(ComboBox534)
		GroupBox200.Controls.Add(Label655)
		GroupBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox200.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox200.Location = New System.Drawing.Point(87, 385)
		GroupBox200.Name = "GroupBox200"
		GroupBox200.Size = New System.Drawing.Size(934, 185)
		GroupBox200.TabIndex = 20
		GroupBox200.TabStop = False
		GroupBox200.Text = "PRACTICAL"
		'
		'ComboBox532
		'
		ComboBox532.FormattingEnabled = True
		ComboBox532.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox532.Location = New System.Drawing.Point(610, 141)
		ComboBox532.Name = "ComboBox532"
		ComboBox532.Size = New System.Drawing.Size(121, 21)
		ComboBox532.TabIndex = 33
		'
		'Label653
		'
		Label653.AutoSize = True
		Label653.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label653.Location = New System.Drawing.Point(51, 148)
		Label653.Name = "Label653"
		Label653.Size = New System.Drawing.Size(376, 19)
		Label653.TabIndex = 39
		Label653.Text = "9  HS1301 Communication and Soft Skills Laboratory"
		'
		'ComboBox533
		'
		ComboBox533.FormattingEnabled = True
		ComboBox533.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox533.Location = New System.Drawing.Point(610, 88)
		ComboBox533.Name = "ComboBox533"
		ComboBox533.Size = New System.Drawing.Size(121, 21)
		ComboBox533.TabIndex = 32
		'
		'Label654
		'
		Label654.AutoSize = True
		Label654.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label654.ForeColor = System.Drawing.Color.Black
		Label654.Location = New System.Drawing.Point(51, 95)
		Label654.Name = "Label654"
		Label654.Size = New System.Drawing.Size(264, 19)
		Label654.TabIndex = 38
		Label654.Text = "8  ME1405 Mechatronics Laboratory" & ChrW(13) & ChrW(10)
		'
		'ComboBox534
		'
		ComboBox534.FormattingEnabled = True
		ComboBox534.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox534.Location = New System.Drawing.Point(610, 35)
		ComboBox534.Name = "ComboBox534"
		ComboBox534.Size = New System.Drawing.Size(121, 21)
		ComboBox534.TabIndex = 31
		'
		'Label655
		'
		Label655.AutoSize = True
		Label655.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label655.Location = New System.Drawing.Point(51, 42)
		Label655.Name = "Label655"
		Label655.Size = New System.Drawing.Size(456, 19)
		Label655.TabIndex = 37
		Label655.Text = "7  ME1404 Computer Aided Simulation and Analysis  Laboratory"
		'
		'GroupBox201
		'
		GroupBox201.Controls.Add(ComboBox535)
		GroupBox201.Controls.Add(ComboBox536)
		GroupBox201.Controls.Add(ComboBox537)
		GroupBox201.Controls.Add(ComboBox538)
		GroupBox201.Controls.Add(ComboBox539)
		GroupBox201.Controls.Add(ComboBox540)
		GroupBox201.Controls.Add(ComboBox541)
		GroupBox201.Controls.Add(ComboBox542)
		GroupBox201.Controls.Add(Label656)
		GroupBox201.Controls.Add(Label657)
		GroupBox201.Controls.Add(Label658)
		GroupBox201.Controls.Add(Label659)
		GroupBox201.Controls.Add(Label660)
		GroupBox201.Controls.Add(Label661)
		GroupBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox201.Location = New System.Drawing.Point(87, 37)
		GroupBox201.Name = "GroupBox201"
		GroupBox201.Size = New System.Drawing.Size(934, 329)
		GroupBox201.TabIndex = 19
		GroupBox201.TabStop = False
		GroupBox201.Text = "THEORY"
		'
		'ComboBox535
		'
		ComboBox535.BackColor = System.Drawing.Color.DodgerBlue
		ComboBox535.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBox535.FormattingEnabled = True
		ComboBox535.Items.AddRange(New Object(){"GE1452 Process Planning and Cost Estimation", "IC1404 Robotics", "PR1303 Design of Jigs, Fixtures and Press Tools", "ME1004 Nuclear Engineering", "ME1005 Computational Fluid Dynamics", "ME1006 Modern concepts of Engineering Design", "ME1007 Thermal Turbo Machines", "ME1008 Composite Materials"})
		ComboBox535.Location = New System.Drawing.Point(71, 294)
		ComboBox535.Name = "ComboBox535"
		ComboBox535.Size = New System.Drawing.Size(488, 27)
		ComboBox535.TabIndex = 32
		'
		'ComboBox536
		'
		ComboBox536.BackColor = System.Drawing.Color.DodgerBlue
		ComboBox536.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBox536.FormattingEnabled = True
		ComboBox536.Items.AddRange(New Object(){"GE1452 Process Planning and Cost Estimation", "IC1404 Robotics", "PR1303 Design of Jigs, Fixtures and Press Tools", "ME1004 Nuclear Engineering", "ME1005 Computational Fluid Dynamics", "ME1006 Modern concepts of Engineering Design", "ME1007 Thermal Turbo Machines", "ME1008 Composite Materials"})
		ComboBox536.Location = New System.Drawing.Point(71, 242)
		ComboBox536.Name = "ComboBox536"
		ComboBox536.Size = New System.Drawing.Size(488, 27)
		ComboBox536.TabIndex = 31
		'
		'ComboBox537
		'
		ComboBox537.FormattingEnabled = True
		ComboBox537.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox537.Location = New System.Drawing.Point(610, 291)
		ComboBox537.Name = "ComboBox537"
		ComboBox537.Size = New System.Drawing.Size(121, 21)
		ComboBox537.TabIndex = 30
		'
		'ComboBox538
		'
		ComboBox538.FormattingEnabled = True
		ComboBox538.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox538.Location = New System.Drawing.Point(610, 239)
		ComboBox538.Name = "ComboBox538"
		ComboBox538.Size = New System.Drawing.Size(121, 21)
		ComboBox538.TabIndex = 29
		'
		'ComboBox539
		'
		ComboBox539.FormattingEnabled = True
		ComboBox539.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox539.Location = New System.Drawing.Point(610, 186)
		ComboBox539.Name = "ComboBox539"
		ComboBox539.Size = New System.Drawing.Size(121, 21)
		ComboBox539.TabIndex = 28
		'
		'ComboBox540
		'
		ComboBox540.FormattingEnabled = True
		ComboBox540.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox540.Location = New System.Drawing.Point(610, 138)
		ComboBox540.Name = "ComboBox540"
		ComboBox540.Size = New System.Drawing.Size(121, 21)
		ComboBox540.TabIndex = 27
		'
		'ComboBox541
		'
		ComboBox541.FormattingEnabled = True
		ComboBox541.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox541.Location = New System.Drawing.Point(610, 86)
		ComboBox541.Name = "ComboBox541"
		ComboBox541.Size = New System.Drawing.Size(121, 21)
		ComboBox541.TabIndex = 26
		'
		'ComboBox542
		'
		ComboBox542.FormattingEnabled = True
		ComboBox542.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox542.Location = New System.Drawing.Point(610, 38)
		ComboBox542.Name = "ComboBox542"
		ComboBox542.Size = New System.Drawing.Size(121, 21)
		ComboBox542.TabIndex = 25
		'
		'Label656
		'
		Label656.AutoSize = True
		Label656.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label656.Location = New System.Drawing.Point(51, 298)
		Label656.Name = "Label656"
		Label656.Size = New System.Drawing.Size(26, 19)
		Label656.TabIndex = 24
		Label656.Text = "6  "
		'
		'Label657
		'
		Label657.AutoSize = True
		Label657.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label657.Location = New System.Drawing.Point(51, 246)
		Label657.Name = "Label657"
		Label657.Size = New System.Drawing.Size(26, 19)
		Label657.TabIndex = 23
		Label657.Text = "5  "
		'
		'Label658
		'
		Label658.AutoSize = True
		Label658.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label658.Location = New System.Drawing.Point(51, 193)
		Label658.Name = "Label658"
		Label658.Size = New System.Drawing.Size(338, 19)
		Label658.TabIndex = 22
		Label658.Text = "4  ME1403 Computer Integrated Manufacturing"
		'
		'Label659
		'
		Label659.AutoSize = True
		Label659.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label659.Location = New System.Drawing.Point(51, 142)
		Label659.Name = "Label659"
		Label659.Size = New System.Drawing.Size(181, 19)
		Label659.TabIndex = 21
		Label659.Text = "3  ME1402 Mechatronics"
		'
		'Label660
		'
		Label660.AutoSize = True
		Label660.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label660.Location = New System.Drawing.Point(51, 93)
		Label660.Name = "Label660"
		Label660.Size = New System.Drawing.Size(248, 19)
		Label660.TabIndex = 20
		Label660.Text = "2  ME1401 Finite Element Analysis"
		'
		'Label661
		'
		Label661.AutoSize = True
		Label661.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label661.Location = New System.Drawing.Point(51, 42)
		Label661.Name = "Label661"
		Label661.Size = New System.Drawing.Size(269, 19)
		Label661.TabIndex = 19
		Label661.Text = "1  MG1301 Total Quality Management"
		'
		'TabPage62
		'
		TabPage62.BackColor = System.Drawing.Color.DodgerBlue
		TabPage62.Controls.Add(GroupBox202)
		TabPage62.Controls.Add(Button182)
		TabPage62.Controls.Add(Button183)
		TabPage62.Controls.Add(Button184)
		TabPage62.Controls.Add(GroupBox203)
		TabPage62.Controls.Add(GroupBox204)
		TabPage62.Location = New System.Drawing.Point(4, 22)
		TabPage62.Name = "TabPage62"
		TabPage62.Padding = New System.Windows.Forms.Padding(3)
		TabPage62.Size = New System.Drawing.Size(1344, 643)
		TabPage62.TabIndex = 7
		TabPage62.Text = "SEM-8"
		'
		'GroupBox202
		'
		GroupBox202.Controls.Add(TextBox121)
		GroupBox202.Controls.Add(TextBox122)
		GroupBox202.Controls.Add(Label662)
		GroupBox202.Controls.Add(Label663)
		GroupBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox202.Location = New System.Drawing.Point(1170, 6)
		GroupBox202.Name = "GroupBox202"
		GroupBox202.Size = New System.Drawing.Size(168, 90)
		GroupBox202.TabIndex = 25
		GroupBox202.TabStop = False
		GroupBox202.Text = "Clock Board"
		'
		'TextBox121
		'
		TextBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox121.Location = New System.Drawing.Point(75, 54)
		TextBox121.Name = "TextBox121"
		TextBox121.Size = New System.Drawing.Size(78, 22)
		TextBox121.TabIndex = 3
		'
		'TextBox122
		'
		TextBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox122.Location = New System.Drawing.Point(75, 21)
		TextBox122.Name = "TextBox122"
		TextBox122.Size = New System.Drawing.Size(78, 22)
		TextBox122.TabIndex = 2
		'
		'Label662
		'
		Label662.AutoSize = True
		Label662.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label662.Location = New System.Drawing.Point(18, 54)
		Label662.Name = "Label662"
		Label662.Size = New System.Drawing.Size(39, 16)
		Label662.TabIndex = 1
		Label662.Text = "Date"
		'
		'Label663
		'
		Label663.AutoSize = True
		Label663.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label663.Location = New System.Drawing.Point(17, 23)
		Label663.Name = "Label663"
		Label663.Size = New System.Drawing.Size(37, 16)
		Label663.TabIndex = 0
		Label663.Text = "Time"
		'
		'Button182
		'
		Button182.Cursor = System.Windows.Forms.Cursors.Hand
		Button182.Location = New System.Drawing.Point(1127, 544)
		Button182.Name = "Button182"
		Button182.Size = New System.Drawing.Size(72, 26)
		Button182.TabIndex = 23
		Button182.Text = "EXIT"
		Button182.UseVisualStyleBackColor = True
		'
		'Button183
		'
		Button183.Cursor = System.Windows.Forms.Cursors.Hand
		Button183.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button183.Location = New System.Drawing.Point(1091, 338)
		Button183.Name = "Button183"
		Button183.Size = New System.Drawing.Size(131, 39)
		Button183.TabIndex = 22
		Button183.Text = "REFRESH"
		Button183.UseVisualStyleBackColor = True
		'
		'Button184
		'
		Button184.Cursor = System.Windows.Forms.Cursors.Hand
		Button184.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
		Button184.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
		Button184.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button184.Location = New System.Drawing.Point(1091, 257)
		Button184.Name = "Button184"
		Button184.Size = New System.Drawing.Size(131, 39)
		Button184.TabIndex = 21
		Button184.Text = "GPA"
		Button184.UseVisualStyleBackColor = True
		'
		'GroupBox203
		'
		GroupBox203.Controls.Add(ComboBox543)
		GroupBox203.Controls.Add(Label664)
		GroupBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox203.ForeColor = System.Drawing.SystemColors.ControlText
		GroupBox203.Location = New System.Drawing.Point(87, 385)
		GroupBox203.Name = "GroupBox203"
		GroupBox203.Size = New System.Drawing.Size(934, 185)
		GroupBox203.TabIndex = 20
		GroupBox203.TabStop = False
		GroupBox203.Text = "PRACTICAL"
		'
		'ComboBox543
		'
		ComboBox543.FormattingEnabled = True
		ComboBox543.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox543.Location = New System.Drawing.Point(610, 35)
		ComboBox543.Name = "ComboBox543"
		ComboBox543.Size = New System.Drawing.Size(121, 21)
		ComboBox543.TabIndex = 31
		'
		'Label664
		'
		Label664.AutoSize = True
		Label664.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label664.Location = New System.Drawing.Point(51, 42)
		Label664.Name = "Label664"
		Label664.Size = New System.Drawing.Size(180, 19)
		Label664.TabIndex = 37
		Label664.Text = "4  ME1455 Project Work"
		'
		'GroupBox204
		'
		GroupBox204.Controls.Add(ComboBox544)
		GroupBox204.Controls.Add(ComboBox545)
		GroupBox204.Controls.Add(ComboBox547)
		GroupBox204.Controls.Add(ComboBox548)
		GroupBox204.Controls.Add(ComboBox549)
		GroupBox204.Controls.Add(Label666)
		GroupBox204.Controls.Add(Label667)
		GroupBox204.Controls.Add(Label668)
		GroupBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox204.Location = New System.Drawing.Point(87, 37)
		GroupBox204.Name = "GroupBox204"
		GroupBox204.Size = New System.Drawing.Size(934, 329)
		GroupBox204.TabIndex = 19
		GroupBox204.TabStop = False
		GroupBox204.Text = "THEORY"
		'
		'ComboBox544
		'
		ComboBox544.BackColor = System.Drawing.Color.DodgerBlue
		ComboBox544.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBox544.FormattingEnabled = True
		ComboBox544.Items.AddRange(New Object(){"ME1009 Production Planning and Control", "ME1010 Advanced Strength of Materials", "ME1011 Product Design and Costing", "MG1001 Operations Research", "ME1012 Maintenance Engineering", "ME1013 Entrepreneurship Development", "GE1301 Professional Ethics and Human Values"})
		ComboBox544.Location = New System.Drawing.Point(74, 90)
		ComboBox544.Name = "ComboBox544"
		ComboBox544.Size = New System.Drawing.Size(488, 27)
		ComboBox544.TabIndex = 34
		'
		'ComboBox545
		'
		ComboBox545.BackColor = System.Drawing.Color.DodgerBlue
		ComboBox545.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		ComboBox545.FormattingEnabled = True
		ComboBox545.Items.AddRange(New Object(){"ME1009 Production Planning and Control", "ME1010 Advanced Strength of Materials", "ME1011 Product Design and Costing", "MG1001 Operations Research", "ME1012 Maintenance Engineering", "ME1013 Entrepreneurship Development", "GE1301 Professional Ethics and Human Values"})
		ComboBox545.Location = New System.Drawing.Point(74, 139)
		ComboBox545.Name = "ComboBox545"
		ComboBox545.Size = New System.Drawing.Size(488, 27)
		ComboBox545.TabIndex = 33
		'
		'ComboBox547
		'
		ComboBox547.FormattingEnabled = True
		ComboBox547.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox547.Location = New System.Drawing.Point(610, 138)
		ComboBox547.Name = "ComboBox547"
		ComboBox547.Size = New System.Drawing.Size(121, 21)
		ComboBox547.TabIndex = 27
		'
		'ComboBox548
		'
		ComboBox548.FormattingEnabled = True
		ComboBox548.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox548.Location = New System.Drawing.Point(610, 86)
		ComboBox548.Name = "ComboBox548"
		ComboBox548.Size = New System.Drawing.Size(121, 21)
		ComboBox548.TabIndex = 26
		'
		'ComboBox549
		'
		ComboBox549.FormattingEnabled = True
		ComboBox549.Items.AddRange(New Object(){"S", "A", "B", "C", "D", "E", "U", "UA"})
		ComboBox549.Location = New System.Drawing.Point(610, 38)
		ComboBox549.Name = "ComboBox549"
		ComboBox549.Size = New System.Drawing.Size(121, 21)
		ComboBox549.TabIndex = 25
		'
		'Label666
		'
		Label666.AutoSize = True
		Label666.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label666.Location = New System.Drawing.Point(51, 142)
		Label666.Name = "Label666"
		Label666.Size = New System.Drawing.Size(26, 19)
		Label666.TabIndex = 21
		Label666.Text = "3  "
		'
		'Label667
		'
		Label667.AutoSize = True
		Label667.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label667.Location = New System.Drawing.Point(51, 93)
		Label667.Name = "Label667"
		Label667.Size = New System.Drawing.Size(26, 19)
		Label667.TabIndex = 20
		Label667.Text = "2  "
		'
		'Label668
		'
		Label668.AutoSize = True
		Label668.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label668.Location = New System.Drawing.Point(51, 42)
		Label668.Name = "Label668"
		Label668.Size = New System.Drawing.Size(371, 19)
		Label668.TabIndex = 19
		Label668.Text = "1  GE1451 Engineering Economics and Cost Analysis"
		'
		'TabPage63
		'
		TabPage63.Controls.Add(TabControl8)
		TabPage63.Location = New System.Drawing.Point(4, 22)
		TabPage63.Name = "TabPage63"
		TabPage63.Padding = New System.Windows.Forms.Padding(3)
		TabPage63.Size = New System.Drawing.Size(1347, 749)
		TabPage63.TabIndex = 5
		TabPage63.Text = "CIVIL"
		TabPage63.ToolTipText = "Computer Science & Engineering"
		TabPage63.UseVisualStyleBackColor = True
		'
		'TabControl8
		'
		TabControl8.Controls.Add(TabPage64)
		TabControl8.Controls.Add(TabPage65)
		TabControl8.Controls.Add(TabPage66)
		TabControl8.Controls.Add(TabPage67)
		TabControl8.Controls.Add(TabPage68)
		TabControl8.Controls.Add(TabPage69)
		TabControl8.Controls.Add(TabPage70)
		TabControl8.Controls.Add(TabPage71)
		TabControl8.Location = New System.Drawing.Point(0, 4)
		TabControl8.Name = "TabControl8"
		TabControl8.SelectedIndex = 0
		TabControl8.Size = New System.Drawing.Size(1352, 669)
		TabControl8.TabIndex = 0
		'
		'TabPage64
		'
		TabPage64.BackColor = System.Drawing.Color.DodgerBlue
		TabPage64.Controls.Add(GroupBox205)
		TabPage64.Controls.Add(Button185)
		TabPage64.Controls.Add(Button186)
		TabPage64.Controls.Add(Button187)
		TabPage64.Controls.Add(GroupBox206)
		TabPage64.Controls.Add(GroupBox207)
		TabPage64.Location = New System.Drawing.Point(4, 22)
		TabPage64.Name = "TabPage64"
		TabPage64.Padding = New System.Windows.Forms.Padding(3)
		TabPage64.Size = New System.Drawing.Size(1344, 643)
		TabPage64.TabIndex = 0
		TabPage64.Text = "SEM-1"
		'
		'GroupBox205
		'
		GroupBox205.Controls.Add(TextBox123)
		GroupBox205.Controls.Add(TextBox124)
		GroupBox205.Controls.Add(Label669)
		GroupBox205.Controls.Add(Label670)
		GroupBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		GroupBox205.Location = New System.Drawing.Point(1170, 6)
		GroupBox205.Name = "GroupBox205"
		GroupBox205.Size = New System.Drawing.Size(168, 90)
		GroupBox205.TabIndex = 25
		GroupBox205.TabStop = False
		GroupBox205.Text = "Clock Board"
		'
		'TextBox123
		'
		TextBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox123.Location = New System.Drawing.Point(75, 54)
		TextBox123.Name = "TextBox123"
		TextBox123.Size = New System.Drawing.Size(78, 22)
		TextBox123.TabIndex = 3
		'
		'TextBox124
		'
		TextBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		TextBox124.Location = New System.Drawing.Point(75, 21)
		TextBox124.Name = "TextBox124"
		TextBox124.Size = New System.Drawing.Size(78, 22)
		TextBox124.TabIndex = 2
		'
		'Label669
		'
		Label669.AutoSize = True
		Label669.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label669.Location = New System.Drawing.Point(18, 54)
		Label669.Name = "Label669"
		Label669.Size = New System.Drawing.Size(39, 16)
		Label669.TabIndex = 1
		Label669.Text = "Date"
		'
		'Label670
		'
		Label670.AutoSize = True
		Label670.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label670.Location = New System.Drawing.Point(17, 23)
		Label670.Name = "Label670"
		Label670.Size = New System.Drawing.Size(37, 16)
		Label670.TabIndex = 0
		Label670.Text = "Time"
		'
		'Button185
		'
		Button185.Cursor = System.Windows.Forms.Cursors.Hand
		Button185.Location = New System.Drawing.Point(1127, 544)
		Button185.Name = "Button185"
		Button185.Size = New System.Drawing.Size(72, 26)
		Button185.TabIndex = 23
		Button185.Text = "EXIT"
		Button185.UseVisualStyleBackColor = True
		'
		'Button186
		'
		Button186.Cursor = System.Windows.Forms.Cursors.Hand
		Button186.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button186.Location = New System.Drawing.Point(1091, 338)
		Button186.Name = "Button186"
		Button186.Size = New System.Drawing.Size(131, 39)
		Button186.TabIndex = 22
		Button186.Text = "REFRESH"
		Button186.UseVisualStyleBackColor = True
		'
		'Button187
		'
		Button187.Cursor = System.Windows.Forms.Cursors.Hand
		Button187.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
		Button187.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
		Button187.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Button187.Location = New System.Drawing.Point(1091, 257)
		Button187.Name = "Button187"
		Button187.Size = New System.Drawing.Size(131, 39)
		Button187.TabIndex = 21
		Button187.Text = "GPA"
		Button187.UseVisualStyleBackColor = True
		'
		'GroupBox206
		'
		GroupBox206.Controls.Add(ComboBox550)
		GroupBox206.Controls.Add(Label671)
		GroupBox206.Controls.Add(ComboBox551)
		GroupBox206.Controls.Add(Label672)
		GroupBox206.Controls.Add(ComboBox552)
		GroupBox206.Controls.Add(Label673)
	End Sub
#End Region
End Class
