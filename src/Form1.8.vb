Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart26()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox308.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox308.TabIndex = 32
        Me.Label394.AutoSize = True
        Me.Label394.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.ForeColor = System.Drawing.Color.Black
        Me.Label394.Location = New System.Drawing.Point(51, 95)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(74, 19)
        Me.Label394.TabIndex = 38
        Me.Label394.Text = "Label394"
        Me.ComboBox309.FormattingEnabled = True
        Me.ComboBox309.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox309.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox309.Name = "ComboBox309"
        Me.ComboBox309.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox309.TabIndex = 31
        Me.Label395.AutoSize = True
        Me.Label395.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(51, 42)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(74, 19)
        Me.Label395.TabIndex = 37
        Me.Label395.Text = "Label395"
        Me.GroupBox125.Controls.Add(Me.ComboBox310)
        Me.GroupBox125.Controls.Add(Me.ComboBox311)
        Me.GroupBox125.Controls.Add(Me.ComboBox312)
        Me.GroupBox125.Controls.Add(Me.ComboBox313)
        Me.GroupBox125.Controls.Add(Me.ComboBox314)
        Me.GroupBox125.Controls.Add(Me.ComboBox315)
        Me.GroupBox125.Controls.Add(Me.Label396)
        Me.GroupBox125.Controls.Add(Me.Label397)
        Me.GroupBox125.Controls.Add(Me.Label398)
        Me.GroupBox125.Controls.Add(Me.Label399)
        Me.GroupBox125.Controls.Add(Me.Label400)
        Me.GroupBox125.Controls.Add(Me.Label401)
        Me.GroupBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox125.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox125.Name = "GroupBox125"
        Me.GroupBox125.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox125.TabIndex = 19
        Me.GroupBox125.TabStop = False
        Me.GroupBox125.Text = "THEORY"
        Me.ComboBox310.FormattingEnabled = True
        Me.ComboBox310.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox310.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox310.Name = "ComboBox310"
        Me.ComboBox310.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox310.TabIndex = 30
        Me.ComboBox311.FormattingEnabled = True
        Me.ComboBox311.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox311.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox311.Name = "ComboBox311"
        Me.ComboBox311.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox311.TabIndex = 29
        Me.ComboBox312.FormattingEnabled = True
        Me.ComboBox312.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox312.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox312.Name = "ComboBox312"
        Me.ComboBox312.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox312.TabIndex = 28
        Me.ComboBox313.FormattingEnabled = True
        Me.ComboBox313.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox313.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox313.Name = "ComboBox313"
        Me.ComboBox313.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox313.TabIndex = 27
        Me.ComboBox314.FormattingEnabled = True
        Me.ComboBox314.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox314.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox314.Name = "ComboBox314"
        Me.ComboBox314.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox314.TabIndex = 26
        Me.ComboBox315.FormattingEnabled = True
        Me.ComboBox315.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox315.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox315.Name = "ComboBox315"
        Me.ComboBox315.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox315.TabIndex = 25
        Me.Label396.AutoSize = True
        Me.Label396.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.Location = New System.Drawing.Point(51, 298)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(74, 19)
        Me.Label396.TabIndex = 24
        Me.Label396.Text = "Label396"
        Me.Label397.AutoSize = True
        Me.Label397.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.Location = New System.Drawing.Point(51, 246)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(74, 19)
        Me.Label397.TabIndex = 23
        Me.Label397.Text = "Label397"
        Me.Label398.AutoSize = True
        Me.Label398.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.Location = New System.Drawing.Point(51, 193)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(74, 19)
        Me.Label398.TabIndex = 22
        Me.Label398.Text = "Label398"
        Me.Label399.AutoSize = True
        Me.Label399.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label399.Location = New System.Drawing.Point(51, 142)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(74, 19)
        Me.Label399.TabIndex = 21
        Me.Label399.Text = "Label399"
        Me.Label400.AutoSize = True
        Me.Label400.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label400.Location = New System.Drawing.Point(51, 93)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(74, 19)
        Me.Label400.TabIndex = 20
        Me.Label400.Text = "Label400"
        Me.Label401.AutoSize = True
        Me.Label401.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(51, 42)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(74, 19)
        Me.Label401.TabIndex = 19
        Me.Label401.Text = "Label401"
        Me.TabPage37.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage37.Controls.Add(Me.GroupBox126)
        Me.TabPage37.Controls.Add(Me.Button108)
        Me.TabPage37.Controls.Add(Me.Button109)
        Me.TabPage37.Controls.Add(Me.Button110)
        Me.TabPage37.Controls.Add(Me.GroupBox127)
        Me.TabPage37.Controls.Add(Me.GroupBox128)
        Me.TabPage37.Location = New System.Drawing.Point(4, 22)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage37.TabIndex = 6
        Me.TabPage37.Text = "SEM-7"
        Me.GroupBox126.Controls.Add(Me.TextBox69)
        Me.GroupBox126.Controls.Add(Me.TextBox70)
        Me.GroupBox126.Controls.Add(Me.Label402)
        Me.GroupBox126.Controls.Add(Me.Label403)
        Me.GroupBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox126.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox126.Name = "GroupBox126"
        Me.GroupBox126.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox126.TabIndex = 24
        Me.GroupBox126.TabStop = False
        Me.GroupBox126.Text = "Clock Board"
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.Location = New System.Drawing.Point(75, 54)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(108, 22)
        Me.TextBox69.TabIndex = 3
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.Location = New System.Drawing.Point(75, 21)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(108, 22)
        Me.TextBox70.TabIndex = 2
        Me.Label402.AutoSize = True
        Me.Label402.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label402.Location = New System.Drawing.Point(18, 54)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(39, 16)
        Me.Label402.TabIndex = 1
        Me.Label402.Text = "Date"
        Me.Label403.AutoSize = True
        Me.Label403.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label403.Location = New System.Drawing.Point(17, 23)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(37, 16)
        Me.Label403.TabIndex = 0
        Me.Label403.Text = "Time"
        Me.Button108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button108.Location = New System.Drawing.Point(1127, 544)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(72, 26)
        Me.Button108.TabIndex = 23
        Me.Button108.Text = "EXIT"
        Me.Button108.UseVisualStyleBackColor = True
        Me.Button109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button109.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button109.Location = New System.Drawing.Point(1091, 338)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(131, 39)
        Me.Button109.TabIndex = 22
        Me.Button109.Text = "REFRESH"
        Me.Button109.UseVisualStyleBackColor = True
        Me.Button110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button110.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button110.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button110.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button110.Location = New System.Drawing.Point(1091, 257)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(131, 39)
        Me.Button110.TabIndex = 21
        Me.Button110.Text = "CGCP"
        Me.Button110.UseVisualStyleBackColor = True
        Me.GroupBox127.Controls.Add(Me.ComboBox316)
        Me.GroupBox127.Controls.Add(Me.Label404)
        Me.GroupBox127.Controls.Add(Me.ComboBox317)
        Me.GroupBox127.Controls.Add(Me.Label405)
        Me.GroupBox127.Controls.Add(Me.ComboBox318)
        Me.GroupBox127.Controls.Add(Me.Label406)
        Me.GroupBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox127.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox127.Name = "GroupBox127"
        Me.GroupBox127.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox127.TabIndex = 20
        Me.GroupBox127.TabStop = False
        Me.GroupBox127.Text = "PRACTICAL"
        Me.ComboBox316.FormattingEnabled = True
        Me.ComboBox316.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox316.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox316.Name = "ComboBox316"
        Me.ComboBox316.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox316.TabIndex = 33
        Me.Label404.AutoSize = True
        Me.Label404.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(51, 148)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(74, 19)
        Me.Label404.TabIndex = 39
        Me.Label404.Text = "Label404"
        Me.ComboBox317.FormattingEnabled = True
        Me.ComboBox317.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox317.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox317.Name = "ComboBox317"
        Me.ComboBox317.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox317.TabIndex = 32
        Me.Label405.AutoSize = True
        Me.Label405.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.ForeColor = System.Drawing.Color.Black
        Me.Label405.Location = New System.Drawing.Point(51, 95)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(74, 19)
        Me.Label405.TabIndex = 38
        Me.Label405.Text = "Label405"
        Me.ComboBox318.FormattingEnabled = True
        Me.ComboBox318.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox318.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox318.Name = "ComboBox318"
        Me.ComboBox318.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox318.TabIndex = 31
        Me.Label406.AutoSize = True
        Me.Label406.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(51, 42)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(74, 19)
        Me.Label406.TabIndex = 37
        Me.Label406.Text = "Label406"
        Me.GroupBox128.Controls.Add(Me.ComboBox319)
        Me.GroupBox128.Controls.Add(Me.ComboBox320)
        Me.GroupBox128.Controls.Add(Me.ComboBox321)
        Me.GroupBox128.Controls.Add(Me.ComboBox322)
        Me.GroupBox128.Controls.Add(Me.ComboBox323)
        Me.GroupBox128.Controls.Add(Me.ComboBox324)
        Me.GroupBox128.Controls.Add(Me.Label407)
        Me.GroupBox128.Controls.Add(Me.Label408)
        Me.GroupBox128.Controls.Add(Me.Label409)
        Me.GroupBox128.Controls.Add(Me.Label410)
        Me.GroupBox128.Controls.Add(Me.Label411)
        Me.GroupBox128.Controls.Add(Me.Label412)
        Me.GroupBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox128.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox128.Name = "GroupBox128"
        Me.GroupBox128.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox128.TabIndex = 19
        Me.GroupBox128.TabStop = False
        Me.GroupBox128.Text = "THEORY"
        Me.ComboBox319.FormattingEnabled = True
        Me.ComboBox319.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox319.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox319.Name = "ComboBox319"
        Me.ComboBox319.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox319.TabIndex = 30
        Me.ComboBox320.FormattingEnabled = True
        Me.ComboBox320.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox320.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox320.Name = "ComboBox320"
        Me.ComboBox320.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox320.TabIndex = 29
        Me.ComboBox321.FormattingEnabled = True
        Me.ComboBox321.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox321.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox321.Name = "ComboBox321"
        Me.ComboBox321.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox321.TabIndex = 28
        Me.ComboBox322.FormattingEnabled = True
        Me.ComboBox322.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox322.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox322.Name = "ComboBox322"
        Me.ComboBox322.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox322.TabIndex = 27
        Me.ComboBox323.FormattingEnabled = True
        Me.ComboBox323.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox323.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox323.Name = "ComboBox323"
        Me.ComboBox323.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox323.TabIndex = 26
        Me.ComboBox324.FormattingEnabled = True
        Me.ComboBox324.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox324.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox324.Name = "ComboBox324"
        Me.ComboBox324.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox324.TabIndex = 25
        Me.Label407.AutoSize = True
        Me.Label407.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label407.Location = New System.Drawing.Point(51, 298)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(74, 19)
        Me.Label407.TabIndex = 24
        Me.Label407.Text = "Label407"
        Me.Label408.AutoSize = True
        Me.Label408.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label408.Location = New System.Drawing.Point(51, 246)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(74, 19)
        Me.Label408.TabIndex = 23
        Me.Label408.Text = "Label408"
        Me.Label409.AutoSize = True
        Me.Label409.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label409.Location = New System.Drawing.Point(51, 193)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(74, 19)
        Me.Label409.TabIndex = 22
        Me.Label409.Text = "Label409"
        Me.Label410.AutoSize = True
        Me.Label410.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.Location = New System.Drawing.Point(51, 142)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(74, 19)
        Me.Label410.TabIndex = 21
        Me.Label410.Text = "Label410"
        Me.Label411.AutoSize = True
        Me.Label411.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(51, 93)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(74, 19)
        Me.Label411.TabIndex = 20
        Me.Label411.Text = "Label411"
        Me.Label412.AutoSize = True
        Me.Label412.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label412.Location = New System.Drawing.Point(51, 42)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(74, 19)
        Me.Label412.TabIndex = 19
        Me.Label412.Text = "Label412"
        Me.TabPage38.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage38.Controls.Add(Me.GroupBox129)
        Me.TabPage38.Controls.Add(Me.Button111)
        Me.TabPage38.Controls.Add(Me.Button112)
        Me.TabPage38.Controls.Add(Me.Button113)
        Me.TabPage38.Controls.Add(Me.GroupBox130)
        Me.TabPage38.Controls.Add(Me.GroupBox131)
        Me.TabPage38.Location = New System.Drawing.Point(4, 22)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(1344, 615)
        Me.TabPage38.TabIndex = 7
        Me.TabPage38.Text = "SEM-8"
        Me.GroupBox129.Controls.Add(Me.TextBox71)
        Me.GroupBox129.Controls.Add(Me.TextBox72)
        Me.GroupBox129.Controls.Add(Me.Label413)
        Me.GroupBox129.Controls.Add(Me.Label414)
        Me.GroupBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox129.Location = New System.Drawing.Point(1145, 6)
        Me.GroupBox129.Name = "GroupBox129"
        Me.GroupBox129.Size = New System.Drawing.Size(193, 90)
        Me.GroupBox129.TabIndex = 24
        Me.GroupBox129.TabStop = False
        Me.GroupBox129.Text = "Clock Board"
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.Location = New System.Drawing.Point(75, 54)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(108, 22)
        Me.TextBox71.TabIndex = 3
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.Location = New System.Drawing.Point(75, 21)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(108, 22)
        Me.TextBox72.TabIndex = 2
        Me.Label413.AutoSize = True
        Me.Label413.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label413.Location = New System.Drawing.Point(18, 54)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(39, 16)
        Me.Label413.TabIndex = 1
        Me.Label413.Text = "Date"
        Me.Label414.AutoSize = True
        Me.Label414.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(17, 23)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(37, 16)
        Me.Label414.TabIndex = 0
        Me.Label414.Text = "Time"
        Me.Button111.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button111.Location = New System.Drawing.Point(1127, 544)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(72, 26)
        Me.Button111.TabIndex = 23
        Me.Button111.Text = "EXIT"
        Me.Button111.UseVisualStyleBackColor = True
        Me.Button112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button112.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button112.Location = New System.Drawing.Point(1091, 338)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(131, 39)
        Me.Button112.TabIndex = 22
        Me.Button112.Text = "REFRESH"
        Me.Button112.UseVisualStyleBackColor = True
        Me.Button113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button113.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button113.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button113.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button113.Location = New System.Drawing.Point(1091, 257)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(131, 39)
        Me.Button113.TabIndex = 21
        Me.Button113.Text = "CGCP"
        Me.Button113.UseVisualStyleBackColor = True
        Me.GroupBox130.Controls.Add(Me.ComboBox325)
        Me.GroupBox130.Controls.Add(Me.Label415)
        Me.GroupBox130.Controls.Add(Me.ComboBox326)
        Me.GroupBox130.Controls.Add(Me.Label416)
        Me.GroupBox130.Controls.Add(Me.ComboBox327)
        Me.GroupBox130.Controls.Add(Me.Label417)
        Me.GroupBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox130.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox130.Name = "GroupBox130"
        Me.GroupBox130.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox130.TabIndex = 20
        Me.GroupBox130.TabStop = False
        Me.GroupBox130.Text = "PRACTICAL"
        Me.ComboBox325.FormattingEnabled = True
        Me.ComboBox325.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox325.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox325.Name = "ComboBox325"
        Me.ComboBox325.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox325.TabIndex = 33
        Me.Label415.AutoSize = True
        Me.Label415.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.Location = New System.Drawing.Point(51, 148)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(74, 19)
        Me.Label415.TabIndex = 39
        Me.Label415.Text = "Label415"
        Me.ComboBox326.FormattingEnabled = True
        Me.ComboBox326.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox326.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox326.Name = "ComboBox326"
        Me.ComboBox326.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox326.TabIndex = 32
        Me.Label416.AutoSize = True
        Me.Label416.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.Black
        Me.Label416.Location = New System.Drawing.Point(51, 95)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(74, 19)
        Me.Label416.TabIndex = 38
        Me.Label416.Text = "Label416"
        Me.ComboBox327.FormattingEnabled = True
        Me.ComboBox327.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox327.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox327.Name = "ComboBox327"
        Me.ComboBox327.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox327.TabIndex = 31
        Me.Label417.AutoSize = True
        Me.Label417.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label417.Location = New System.Drawing.Point(51, 42)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(74, 19)
        Me.Label417.TabIndex = 37
        Me.Label417.Text = "Label417"
        Me.GroupBox131.Controls.Add(Me.ComboBox328)
        Me.GroupBox131.Controls.Add(Me.ComboBox329)
        Me.GroupBox131.Controls.Add(Me.ComboBox330)
        Me.GroupBox131.Controls.Add(Me.ComboBox331)
        Me.GroupBox131.Controls.Add(Me.ComboBox332)
        Me.GroupBox131.Controls.Add(Me.ComboBox333)
        Me.GroupBox131.Controls.Add(Me.Label418)
        Me.GroupBox131.Controls.Add(Me.Label419)
        Me.GroupBox131.Controls.Add(Me.Label420)
        Me.GroupBox131.Controls.Add(Me.Label421)
        Me.GroupBox131.Controls.Add(Me.Label422)
        Me.GroupBox131.Controls.Add(Me.Label423)
        Me.GroupBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox131.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox131.Name = "GroupBox131"
        Me.GroupBox131.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox131.TabIndex = 19
        Me.GroupBox131.TabStop = False
        Me.GroupBox131.Text = "THEORY"
        Me.ComboBox328.FormattingEnabled = True
        Me.ComboBox328.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox328.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox328.Name = "ComboBox328"
        Me.ComboBox328.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox328.TabIndex = 30
        Me.ComboBox329.FormattingEnabled = True
        Me.ComboBox329.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox329.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox329.Name = "ComboBox329"
        Me.ComboBox329.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox329.TabIndex = 29
        Me.ComboBox330.FormattingEnabled = True
        Me.ComboBox330.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox330.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox330.Name = "ComboBox330"
        Me.ComboBox330.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox330.TabIndex = 28
        Me.ComboBox331.FormattingEnabled = True
        Me.ComboBox331.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox331.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox331.Name = "ComboBox331"
        Me.ComboBox331.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox331.TabIndex = 27
        Me.ComboBox332.FormattingEnabled = True
        Me.ComboBox332.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox332.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox332.Name = "ComboBox332"
        Me.ComboBox332.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox332.TabIndex = 26
        Me.ComboBox333.FormattingEnabled = True
        Me.ComboBox333.Items.AddRange(New Object() {"H", "S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox333.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox333.Name = "ComboBox333"
        Me.ComboBox333.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox333.TabIndex = 25
        Me.Label418.AutoSize = True
        Me.Label418.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(51, 298)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(74, 19)
        Me.Label418.TabIndex = 24
        Me.Label418.Text = "Label418"
        Me.Label419.AutoSize = True
        Me.Label419.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(51, 246)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(74, 19)
        Me.Label419.TabIndex = 23
        Me.Label419.Text = "Label419"
        Me.Label420.AutoSize = True
        Me.Label420.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.Location = New System.Drawing.Point(51, 193)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(74, 19)
        Me.Label420.TabIndex = 22
        Me.Label420.Text = "Label420"
        Me.Label421.AutoSize = True
        Me.Label421.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.Location = New System.Drawing.Point(51, 142)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(74, 19)
        Me.Label421.TabIndex = 21
        Me.Label421.Text = "Label421"
        Me.Label422.AutoSize = True
        Me.Label422.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.Location = New System.Drawing.Point(51, 93)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(74, 19)
        Me.Label422.TabIndex = 20
        Me.Label422.Text = "Label422"
        Me.Label423.AutoSize = True
        Me.Label423.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(51, 42)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(74, 19)
        Me.Label423.TabIndex = 19
        Me.Label423.Text = "Label423"
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1362, 24)
        Me.MenuStrip2.TabIndex = 2
        Me.MenuStrip2.Text = "MenuStrip2"
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(607, 20)
        Me.ToolStripMenuItem1.Text = "                                                                                                                                                                                                    "
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.FileToolStripMenuItem.Text = "   &File   "
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools   "
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntroductionToolStripMenuItem, Me.HowToUseToolStripMenuItem, Me.AboutUsToolStripMenuItem, Me.ContactUsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        Me.IntroductionToolStripMenuItem.Name = "IntroductionToolStripMenuItem"
        Me.IntroductionToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.IntroductionToolStripMenuItem.Text = "Introduction"
        Me.HowToUseToolStripMenuItem.Name = "HowToUseToolStripMenuItem"
        Me.HowToUseToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.HowToUseToolStripMenuItem.Text = "Video Demo"
        Me.AboutUsToolStripMenuItem.Name = "AboutUsToolStripMenuItem"
        Me.AboutUsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.AboutUsToolStripMenuItem.Text = "About Us"
        Me.ContactUsToolStripMenuItem.Name = "ContactUsToolStripMenuItem"
        Me.ContactUsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ContactUsToolStripMenuItem.Text = "Contact Us"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1362, 730)
        Me.Controls.Add(Me.cse)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "B.E. GPA Calculator"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.cse.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.THEORY.ResumeLayout(False)
        Me.THEORY.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox84.ResumeLayout(False)
        Me.GroupBox84.PerformLayout()
        Me.GroupBox85.ResumeLayout(False)
        Me.GroupBox85.PerformLayout()
        Me.GroupBox86.ResumeLayout(False)
        Me.GroupBox86.PerformLayout()
        Me.TabPage23.ResumeLayout(False)
        Me.GroupBox87.ResumeLayout(False)
        Me.GroupBox87.PerformLayout()
        Me.GroupBox88.ResumeLayout(False)
        Me.GroupBox88.PerformLayout()
        Me.GroupBox89.ResumeLayout(False)
        Me.GroupBox89.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.GroupBox90.ResumeLayout(False)
        Me.GroupBox90.PerformLayout()
        Me.GroupBox91.ResumeLayout(False)
        Me.GroupBox91.PerformLayout()
        Me.GroupBox92.ResumeLayout(False)
        Me.GroupBox92.PerformLayout()
        Me.TabPage25.ResumeLayout(False)
        Me.GroupBox93.ResumeLayout(False)
        Me.GroupBox93.PerformLayout()
        Me.GroupBox94.ResumeLayout(False)
        Me.GroupBox94.PerformLayout()
        Me.GroupBox95.ResumeLayout(False)
        Me.GroupBox95.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        Me.GroupBox96.ResumeLayout(False)
        Me.GroupBox96.PerformLayout()
        Me.GroupBox97.ResumeLayout(False)
        Me.GroupBox97.PerformLayout()
        Me.GroupBox98.ResumeLayout(False)
        Me.GroupBox98.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.GroupBox99.ResumeLayout(False)
        Me.GroupBox99.PerformLayout()
        Me.GroupBox100.ResumeLayout(False)
        Me.GroupBox100.PerformLayout()
        Me.GroupBox101.ResumeLayout(False)
        Me.GroupBox101.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.GroupBox102.ResumeLayout(False)
        Me.GroupBox102.PerformLayout()
        Me.GroupBox103.ResumeLayout(False)
        Me.GroupBox103.PerformLayout()
        Me.GroupBox104.ResumeLayout(False)
        Me.GroupBox104.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.GroupBox105.ResumeLayout(False)
        Me.GroupBox105.PerformLayout()
        Me.GroupBox106.ResumeLayout(False)
        Me.GroupBox106.PerformLayout()
        Me.GroupBox107.ResumeLayout(False)
        Me.GroupBox107.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage30.ResumeLayout(False)
        Me.GroupBox132.ResumeLayout(False)
        Me.GroupBox132.PerformLayout()
        Me.GroupBox133.ResumeLayout(False)
        Me.GroupBox133.PerformLayout()
        Me.GroupBox134.ResumeLayout(False)
        Me.GroupBox134.PerformLayout()
        Me.TabPage39.ResumeLayout(False)
        Me.GroupBox135.ResumeLayout(False)
        Me.GroupBox135.PerformLayout()
        Me.GroupBox136.ResumeLayout(False)
        Me.GroupBox136.PerformLayout()
        Me.GroupBox137.ResumeLayout(False)
        Me.GroupBox137.PerformLayout()
        Me.TabPage40.ResumeLayout(False)
        Me.GroupBox138.ResumeLayout(False)
        Me.GroupBox138.PerformLayout()
        Me.GroupBox139.ResumeLayout(False)
        Me.GroupBox139.PerformLayout()
        Me.GroupBox140.ResumeLayout(False)
        Me.GroupBox140.PerformLayout()
        Me.TabPage41.ResumeLayout(False)
        Me.GroupBox141.ResumeLayout(False)
        Me.GroupBox141.PerformLayout()
        Me.GroupBox142.ResumeLayout(False)
        Me.GroupBox142.PerformLayout()
        Me.GroupBox143.ResumeLayout(False)
        Me.GroupBox143.PerformLayout()
        Me.TabPage42.ResumeLayout(False)
        Me.GroupBox144.ResumeLayout(False)
        Me.GroupBox144.PerformLayout()
        Me.GroupBox145.ResumeLayout(False)
    End Sub

End Class
