Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.GroupBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox206.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox206.Name = "GroupBox206"
        Me.GroupBox206.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox206.TabIndex = 20
        Me.GroupBox206.TabStop = False
        Me.GroupBox206.Text = "PRACTICAL"
        '
        'ComboBox550
        '
        Me.ComboBox550.Enabled = False
        Me.ComboBox550.FormattingEnabled = True
        Me.ComboBox550.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox550.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox550.Name = "ComboBox550"
        Me.ComboBox550.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox550.TabIndex = 33
        '
        'Label671
        '
        Me.Label671.AutoSize = True
        Me.Label671.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label671.Location = New System.Drawing.Point(51, 148)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(343, 19)
        Me.Label671.TabIndex = 39
        Me.Label671.Text = "9  HS1104 Physics and Chemistry Laboratory I *"
        '
        'ComboBox551
        '
        Me.ComboBox551.FormattingEnabled = True
        Me.ComboBox551.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox551.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox551.Name = "ComboBox551"
        Me.ComboBox551.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox551.TabIndex = 32
        '
        'Label672
        '
        Me.Label672.AutoSize = True
        Me.Label672.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label672.ForeColor = System.Drawing.Color.Black
        Me.Label672.Location = New System.Drawing.Point(51, 95)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(317, 19)
        Me.Label672.TabIndex = 38
        Me.Label672.Text = "8  GE1101 Engineering Practices Laboratory"
        '
        'ComboBox552
        '
        Me.ComboBox552.FormattingEnabled = True
        Me.ComboBox552.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox552.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox552.Name = "ComboBox552"
        Me.ComboBox552.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox552.TabIndex = 31
        '
        'Label673
        '
        Me.Label673.AutoSize = True
        Me.Label673.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label673.Location = New System.Drawing.Point(51, 42)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(303, 19)
        Me.Label673.TabIndex = 37
        Me.Label673.Text = "7  CS1102 Computer Practice Laboratory I"
        '
        'GroupBox207
        '
        Me.GroupBox207.Controls.Add(Me.ComboBox553)
        Me.GroupBox207.Controls.Add(Me.ComboBox554)
        Me.GroupBox207.Controls.Add(Me.ComboBox555)
        Me.GroupBox207.Controls.Add(Me.ComboBox556)
        Me.GroupBox207.Controls.Add(Me.ComboBox557)
        Me.GroupBox207.Controls.Add(Me.ComboBox558)
        Me.GroupBox207.Controls.Add(Me.Label674)
        Me.GroupBox207.Controls.Add(Me.Label675)
        Me.GroupBox207.Controls.Add(Me.Label676)
        Me.GroupBox207.Controls.Add(Me.Label677)
        Me.GroupBox207.Controls.Add(Me.Label678)
        Me.GroupBox207.Controls.Add(Me.Label679)
        Me.GroupBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox207.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox207.Name = "GroupBox207"
        Me.GroupBox207.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox207.TabIndex = 19
        Me.GroupBox207.TabStop = False
        Me.GroupBox207.Text = "THEORY"
        '
        'ComboBox553
        '
        Me.ComboBox553.FormattingEnabled = True
        Me.ComboBox553.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox553.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox553.Name = "ComboBox553"
        Me.ComboBox553.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox553.TabIndex = 30
        '
        'ComboBox554
        '
        Me.ComboBox554.FormattingEnabled = True
        Me.ComboBox554.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox554.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox554.Name = "ComboBox554"
        Me.ComboBox554.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox554.TabIndex = 29
        '
        'ComboBox555
        '
        Me.ComboBox555.FormattingEnabled = True
        Me.ComboBox555.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox555.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox555.Name = "ComboBox555"
        Me.ComboBox555.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox555.TabIndex = 28
        '
        'ComboBox556
        '
        Me.ComboBox556.FormattingEnabled = True
        Me.ComboBox556.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox556.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox556.Name = "ComboBox556"
        Me.ComboBox556.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox556.TabIndex = 27
        '
        'ComboBox557
        '
        Me.ComboBox557.FormattingEnabled = True
        Me.ComboBox557.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox557.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox557.Name = "ComboBox557"
        Me.ComboBox557.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox557.TabIndex = 26
        '
        'ComboBox558
        '
        Me.ComboBox558.FormattingEnabled = True
        Me.ComboBox558.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox558.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox558.Name = "ComboBox558"
        Me.ComboBox558.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox558.TabIndex = 25
        '
        'Label674
        '
        Me.Label674.AutoSize = True
        Me.Label674.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label674.Location = New System.Drawing.Point(51, 298)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(407, 19)
        Me.Label674.TabIndex = 24
        Me.Label674.Text = "6  CS1101 Fundamentals of Computing and Programming"
        '
        'Label675
        '
        Me.Label675.AutoSize = True
        Me.Label675.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label675.Location = New System.Drawing.Point(51, 246)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(236, 19)
        Me.Label675.TabIndex = 23
        Me.Label675.Text = "5  ME1101 Engineering Graphics"
        '
        'Label676
        '
        Me.Label676.AutoSize = True
        Me.Label676.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label676.Location = New System.Drawing.Point(51, 193)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(251, 19)
        Me.Label676.TabIndex = 22
        Me.Label676.Text = "4  HS1103 Engineering Chemistry I"
        '
        'Label677
        '
        Me.Label677.AutoSize = True
        Me.Label677.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label677.Location = New System.Drawing.Point(51, 142)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(232, 19)
        Me.Label677.TabIndex = 21
        Me.Label677.Text = "3  HS1102 Engineering Physics I"
        '
        'Label678
        '
        Me.Label678.AutoSize = True
        Me.Label678.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label678.Location = New System.Drawing.Point(51, 93)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(185, 19)
        Me.Label678.TabIndex = 20
        Me.Label678.Text = "2  MA1101 Mathematics I"
        '
        'Label679
        '
        Me.Label679.AutoSize = True
        Me.Label679.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label679.Location = New System.Drawing.Point(51, 42)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(213, 19)
        Me.Label679.TabIndex = 19
        Me.Label679.Text = "1  HS1101 Technical English I"
        '
        'TabPage65
        '
        Me.TabPage65.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage65.Controls.Add(Me.GroupBox208)
        Me.TabPage65.Controls.Add(Me.Button188)
        Me.TabPage65.Controls.Add(Me.Button189)
        Me.TabPage65.Controls.Add(Me.Button190)
        Me.TabPage65.Controls.Add(Me.GroupBox209)
        Me.TabPage65.Controls.Add(Me.GroupBox210)
        Me.TabPage65.Location = New System.Drawing.Point(4, 22)
        Me.TabPage65.Name = "TabPage65"
        Me.TabPage65.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage65.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage65.TabIndex = 1
        Me.TabPage65.Text = "SEM-2"
        '
        'GroupBox208
        '
        Me.GroupBox208.Controls.Add(Me.TextBox125)
        Me.GroupBox208.Controls.Add(Me.TextBox126)
        Me.GroupBox208.Controls.Add(Me.Label680)
        Me.GroupBox208.Controls.Add(Me.Label681)
        Me.GroupBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox208.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox208.Name = "GroupBox208"
        Me.GroupBox208.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox208.TabIndex = 25
        Me.GroupBox208.TabStop = False
        Me.GroupBox208.Text = "Clock Board"
        '
        'TextBox125
        '
        Me.TextBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox125.Location = New System.Drawing.Point(75, 54)
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New System.Drawing.Size(78, 22)
        Me.TextBox125.TabIndex = 3
        '
        'TextBox126
        '
        Me.TextBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox126.Location = New System.Drawing.Point(75, 21)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(78, 22)
        Me.TextBox126.TabIndex = 2
        '
        'Label680
        '
        Me.Label680.AutoSize = True
        Me.Label680.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label680.Location = New System.Drawing.Point(18, 54)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(39, 16)
        Me.Label680.TabIndex = 1
        Me.Label680.Text = "Date"
        '
        'Label681
        '
        Me.Label681.AutoSize = True
        Me.Label681.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label681.Location = New System.Drawing.Point(17, 23)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(37, 16)
        Me.Label681.TabIndex = 0
        Me.Label681.Text = "Time"
        '
        'Button188
        '
        Me.Button188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button188.Location = New System.Drawing.Point(1127, 544)
        Me.Button188.Name = "Button188"
        Me.Button188.Size = New System.Drawing.Size(72, 26)
        Me.Button188.TabIndex = 23
        Me.Button188.Text = "EXIT"
        Me.Button188.UseVisualStyleBackColor = True
        '
        'Button189
        '
        Me.Button189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button189.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button189.Location = New System.Drawing.Point(1091, 338)
        Me.Button189.Name = "Button189"
        Me.Button189.Size = New System.Drawing.Size(131, 39)
        Me.Button189.TabIndex = 22
        Me.Button189.Text = "REFRESH"
        Me.Button189.UseVisualStyleBackColor = True
        '
        'Button190
        '
        Me.Button190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button190.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button190.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button190.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button190.Location = New System.Drawing.Point(1091, 257)
        Me.Button190.Name = "Button190"
        Me.Button190.Size = New System.Drawing.Size(131, 39)
        Me.Button190.TabIndex = 21
        Me.Button190.Text = "GPA"
        Me.Button190.UseVisualStyleBackColor = True
        '
        'GroupBox209
        '
        Me.GroupBox209.Controls.Add(Me.ComboBox559)
        Me.GroupBox209.Controls.Add(Me.Label682)
        Me.GroupBox209.Controls.Add(Me.ComboBox560)
        Me.GroupBox209.Controls.Add(Me.Label683)
        Me.GroupBox209.Controls.Add(Me.ComboBox561)
        Me.GroupBox209.Controls.Add(Me.Label684)
        Me.GroupBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox209.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox209.Name = "GroupBox209"
        Me.GroupBox209.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox209.TabIndex = 20
        Me.GroupBox209.TabStop = False
        Me.GroupBox209.Text = "PRACTICAL"
        '
        'ComboBox559
        '
        Me.ComboBox559.FormattingEnabled = True
        Me.ComboBox559.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox559.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox559.Name = "ComboBox559"
        Me.ComboBox559.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox559.TabIndex = 33
        '
        'Label682
        '
        Me.Label682.AutoSize = True
        Me.Label682.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label682.Location = New System.Drawing.Point(51, 148)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(443, 19)
        Me.Label682.TabIndex = 39
        Me.Label682.Text = "9  ME1151 Computer Aided Drafting and Modeling Laboratory"
        '
        'ComboBox560
        '
        Me.ComboBox560.FormattingEnabled = True
        Me.ComboBox560.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox560.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox560.Name = "ComboBox560"
        Me.ComboBox560.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox560.TabIndex = 32
        '
        'Label683
        '
        Me.Label683.AutoSize = True
        Me.Label683.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label683.ForeColor = System.Drawing.Color.Black
        Me.Label683.Location = New System.Drawing.Point(51, 95)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(344, 19)
        Me.Label683.TabIndex = 38
        Me.Label683.Text = "8  HS1154 Physics and Chemistry Laboratory II*"
        '
        'ComboBox561
        '
        Me.ComboBox561.FormattingEnabled = True
        Me.ComboBox561.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox561.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox561.Name = "ComboBox561"
        Me.ComboBox561.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox561.TabIndex = 31
        '
        'Label684
        '
        Me.Label684.AutoSize = True
        Me.Label684.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label684.Location = New System.Drawing.Point(51, 42)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(315, 19)
        Me.Label684.TabIndex = 37
        Me.Label684.Text = "7  CS1151 Computer Practice Laboratory II*"
        '
        'GroupBox210
        '
        Me.GroupBox210.Controls.Add(Me.ComboBox562)
        Me.GroupBox210.Controls.Add(Me.ComboBox563)
        Me.GroupBox210.Controls.Add(Me.ComboBox564)
        Me.GroupBox210.Controls.Add(Me.ComboBox565)
        Me.GroupBox210.Controls.Add(Me.ComboBox566)
        Me.GroupBox210.Controls.Add(Me.ComboBox567)
        Me.GroupBox210.Controls.Add(Me.Label685)
        Me.GroupBox210.Controls.Add(Me.Label686)
        Me.GroupBox210.Controls.Add(Me.Label687)
        Me.GroupBox210.Controls.Add(Me.Label688)
        Me.GroupBox210.Controls.Add(Me.Label689)
        Me.GroupBox210.Controls.Add(Me.Label690)
        Me.GroupBox210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox210.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox210.Name = "GroupBox210"
        Me.GroupBox210.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox210.TabIndex = 19
        Me.GroupBox210.TabStop = False
        Me.GroupBox210.Text = "THEORY"
        '
        'ComboBox562
        '
        Me.ComboBox562.FormattingEnabled = True
        Me.ComboBox562.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox562.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox562.Name = "ComboBox562"
        Me.ComboBox562.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox562.TabIndex = 30
        '
        'ComboBox563
        '
        Me.ComboBox563.FormattingEnabled = True
        Me.ComboBox563.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox563.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox563.Name = "ComboBox563"
        Me.ComboBox563.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox563.TabIndex = 29
        '
        'ComboBox564
        '
        Me.ComboBox564.FormattingEnabled = True
        Me.ComboBox564.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox564.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox564.Name = "ComboBox564"
        Me.ComboBox564.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox564.TabIndex = 28
        '
        'ComboBox565
        '
        Me.ComboBox565.FormattingEnabled = True
        Me.ComboBox565.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox565.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox565.Name = "ComboBox565"
        Me.ComboBox565.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox565.TabIndex = 27
        '
        'ComboBox566
        '
        Me.ComboBox566.FormattingEnabled = True
        Me.ComboBox566.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox566.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox566.Name = "ComboBox566"
        Me.ComboBox566.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox566.TabIndex = 26
        '
        'ComboBox567
        '
        Me.ComboBox567.FormattingEnabled = True
        Me.ComboBox567.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox567.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox567.Name = "ComboBox567"
        Me.ComboBox567.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox567.TabIndex = 25
        '
        'Label685
        '
        Me.Label685.AutoSize = True
        Me.Label685.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label685.Location = New System.Drawing.Point(51, 298)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(358, 19)
        Me.Label685.TabIndex = 24
        Me.Label685.Text = "6  EE1153 Basic Electrical & Electronics Engineering"
        '
        'Label686
        '
        Me.Label686.AutoSize = True
        Me.Label686.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label686.Location = New System.Drawing.Point(51, 246)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(243, 19)
        Me.Label686.TabIndex = 23
        Me.Label686.Text = "5  CE1151 Engineering Mechanics"
        '
        'Label687
        '
        Me.Label687.AutoSize = True
        Me.Label687.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.Location = New System.Drawing.Point(51, 193)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(263, 19)
        Me.Label687.TabIndex = 22
        Me.Label687.Text = "4  HS1153 Engineering Chemistry II*"
        '
        'Label688
        '
        Me.Label688.AutoSize = True
        Me.Label688.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(51, 142)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(244, 19)
        Me.Label688.TabIndex = 21
        Me.Label688.Text = "3  HS1152 Engineering Physics II*"
        '
        'Label689
        '
        Me.Label689.AutoSize = True
        Me.Label689.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.Location = New System.Drawing.Point(51, 93)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(197, 19)
        Me.Label689.TabIndex = 20
        Me.Label689.Text = "2  MA1151 Mathematics II*"
        '
        'Label690
        '
        Me.Label690.AutoSize = True
        Me.Label690.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label690.Location = New System.Drawing.Point(51, 42)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(225, 19)
        Me.Label690.TabIndex = 19
        Me.Label690.Text = "1  HS1151 Technical English II*"
        '
        'TabPage66
        '
        Me.TabPage66.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage66.Controls.Add(Me.GroupBox211)
        Me.TabPage66.Controls.Add(Me.Button191)
        Me.TabPage66.Controls.Add(Me.Button192)
        Me.TabPage66.Controls.Add(Me.Button193)
        Me.TabPage66.Controls.Add(Me.GroupBox212)
        Me.TabPage66.Controls.Add(Me.GroupBox213)
        Me.TabPage66.Location = New System.Drawing.Point(4, 22)
        Me.TabPage66.Name = "TabPage66"
        Me.TabPage66.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage66.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage66.TabIndex = 2
        Me.TabPage66.Text = "SEM-3"
        '
        'GroupBox211
        '
        Me.GroupBox211.Controls.Add(Me.TextBox127)
        Me.GroupBox211.Controls.Add(Me.TextBox128)
        Me.GroupBox211.Controls.Add(Me.Label691)
        Me.GroupBox211.Controls.Add(Me.Label692)
        Me.GroupBox211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox211.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox211.Name = "GroupBox211"
        Me.GroupBox211.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox211.TabIndex = 25
        Me.GroupBox211.TabStop = False
        Me.GroupBox211.Text = "Clock Board"
        '
        'TextBox127
        '
        Me.TextBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox127.Location = New System.Drawing.Point(75, 54)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(78, 22)
        Me.TextBox127.TabIndex = 3
        '
        'TextBox128
        '
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(75, 21)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(78, 22)
        Me.TextBox128.TabIndex = 2
        '
        'Label691
        '
        Me.Label691.AutoSize = True
        Me.Label691.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label691.Location = New System.Drawing.Point(18, 54)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(39, 16)
        Me.Label691.TabIndex = 1
        Me.Label691.Text = "Date"
        '
        'Label692
        '
        Me.Label692.AutoSize = True
        Me.Label692.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label692.Location = New System.Drawing.Point(17, 23)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(37, 16)
        Me.Label692.TabIndex = 0
        Me.Label692.Text = "Time"
        '
        'Button191
        '
        Me.Button191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button191.Location = New System.Drawing.Point(1127, 544)
        Me.Button191.Name = "Button191"
        Me.Button191.Size = New System.Drawing.Size(72, 26)
        Me.Button191.TabIndex = 23
        Me.Button191.Text = "EXIT"
        Me.Button191.UseVisualStyleBackColor = True
        '
        'Button192
        '
        Me.Button192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button192.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button192.Location = New System.Drawing.Point(1091, 338)
        Me.Button192.Name = "Button192"
        Me.Button192.Size = New System.Drawing.Size(131, 39)
        Me.Button192.TabIndex = 22
        Me.Button192.Text = "REFRESH"
        Me.Button192.UseVisualStyleBackColor = True
        '
        'Button193
        '
        Me.Button193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button193.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button193.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button193.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button193.Location = New System.Drawing.Point(1091, 257)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(131, 39)
        Me.Button193.TabIndex = 21
        Me.Button193.Text = "GPA"
        Me.Button193.UseVisualStyleBackColor = True
        '
        'GroupBox212
        '
        Me.GroupBox212.Controls.Add(Me.ComboBox568)
        Me.GroupBox212.Controls.Add(Me.Label693)
        Me.GroupBox212.Controls.Add(Me.ComboBox569)
        Me.GroupBox212.Controls.Add(Me.Label694)
        Me.GroupBox212.Controls.Add(Me.ComboBox570)
        Me.GroupBox212.Controls.Add(Me.Label695)
        Me.GroupBox212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox212.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox212.Name = "GroupBox212"
        Me.GroupBox212.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox212.TabIndex = 20
        Me.GroupBox212.TabStop = False
        Me.GroupBox212.Text = "PRACTICAL"
        '
        'ComboBox568
        '
        Me.ComboBox568.FormattingEnabled = True
        Me.ComboBox568.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox568.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox568.Name = "ComboBox568"
        Me.ComboBox568.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox568.TabIndex = 33
        '
        'Label693
        '
        Me.Label693.AutoSize = True
        Me.Label693.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label693.Location = New System.Drawing.Point(51, 148)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(321, 19)
        Me.Label693.TabIndex = 39
        Me.Label693.Text = "9  CE1207 Computer Aided Building Drawing"
        '
        'ComboBox569
        '
        Me.ComboBox569.FormattingEnabled = True
        Me.ComboBox569.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox569.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox569.Name = "ComboBox569"
        Me.ComboBox569.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox569.TabIndex = 32
        '
        'Label694
        '
        Me.Label694.AutoSize = True
        Me.Label694.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label694.ForeColor = System.Drawing.Color.Black
        Me.Label694.Location = New System.Drawing.Point(51, 95)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(216, 19)
        Me.Label694.TabIndex = 38
        Me.Label694.Text = "8  CE1206 Surveying Practical"
        '
        'ComboBox570
        '
        Me.ComboBox570.FormattingEnabled = True
        Me.ComboBox570.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox570.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox570.Name = "ComboBox570"
        Me.ComboBox570.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox570.TabIndex = 31
        '
        'Label695
        '
        Me.Label695.AutoSize = True
        Me.Label695.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label695.Location = New System.Drawing.Point(51, 42)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(216, 19)
        Me.Label695.TabIndex = 37
        Me.Label695.Text = "7  CE1205 Surveying Practical"
        '
        'GroupBox213
        '
        Me.GroupBox213.Controls.Add(Me.ComboBox571)
        Me.GroupBox213.Controls.Add(Me.ComboBox572)
        Me.GroupBox213.Controls.Add(Me.ComboBox573)
        Me.GroupBox213.Controls.Add(Me.ComboBox574)
        Me.GroupBox213.Controls.Add(Me.ComboBox575)
        Me.GroupBox213.Controls.Add(Me.ComboBox576)
        Me.GroupBox213.Controls.Add(Me.Label696)
        Me.GroupBox213.Controls.Add(Me.Label697)
        Me.GroupBox213.Controls.Add(Me.Label698)
        Me.GroupBox213.Controls.Add(Me.Label699)
        Me.GroupBox213.Controls.Add(Me.Label700)
        Me.GroupBox213.Controls.Add(Me.Label701)
        Me.GroupBox213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox213.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox213.Name = "GroupBox213"
        Me.GroupBox213.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox213.TabIndex = 19
        Me.GroupBox213.TabStop = False
        Me.GroupBox213.Text = "THEORY"
        '
        'ComboBox571
        '
        Me.ComboBox571.FormattingEnabled = True
        Me.ComboBox571.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox571.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox571.Name = "ComboBox571"
        Me.ComboBox571.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox571.TabIndex = 30
        '
        'ComboBox572
        '
        Me.ComboBox572.FormattingEnabled = True
        Me.ComboBox572.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox572.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox572.Name = "ComboBox572"
        Me.ComboBox572.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox572.TabIndex = 29
        '
        'ComboBox573
        '
        Me.ComboBox573.FormattingEnabled = True
        Me.ComboBox573.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox573.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox573.Name = "ComboBox573"
        Me.ComboBox573.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox573.TabIndex = 28
        '
        'ComboBox574
        '
        Me.ComboBox574.FormattingEnabled = True
        Me.ComboBox574.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox574.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox574.Name = "ComboBox574"
        Me.ComboBox574.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox574.TabIndex = 27
        '
        'ComboBox575
        '
        Me.ComboBox575.FormattingEnabled = True
        Me.ComboBox575.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox575.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox575.Name = "ComboBox575"
        Me.ComboBox575.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox575.TabIndex = 26
        '
        'ComboBox576
        '
        Me.ComboBox576.FormattingEnabled = True
        Me.ComboBox576.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox576.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox576.Name = "ComboBox576"
        Me.ComboBox576.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox576.TabIndex = 25
        '
        'Label696
        '
        Me.Label696.AutoSize = True
        Me.Label696.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label696.Location = New System.Drawing.Point(51, 298)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(434, 19)
        Me.Label696.TabIndex = 24
        Me.Label696.Text = "6  CE1204 Construction Techniques, Equipments and Practice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label697
        '
        Me.Label697.AutoSize = True
        Me.Label697.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label697.Location = New System.Drawing.Point(51, 246)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(220, 19)
        Me.Label697.TabIndex = 23
        Me.Label697.Text = "5  CE1203 Mechanics of Fluids"
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label698.Location = New System.Drawing.Point(51, 193)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(219, 19)
        Me.Label698.TabIndex = 22
        Me.Label698.Text = "4  CE1202 Mechanics of Solids"
        '
        'Label699
        '
        Me.Label699.AutoSize = True
        Me.Label699.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label699.Location = New System.Drawing.Point(51, 142)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(197, 19)
        Me.Label699.TabIndex = 21
        Me.Label699.Text = "3  CE1201 Applied Geology"
        '
        'Label700
        '
        Me.Label700.AutoSize = True
        Me.Label700.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label700.Location = New System.Drawing.Point(51, 93)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(359, 19)
        Me.Label700.TabIndex = 20
        Me.Label700.Text = "2  HS1201 Environmental Science and Engineering"
        '
        'Label701
        '
        Me.Label701.AutoSize = True
        Me.Label701.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label701.Location = New System.Drawing.Point(51, 42)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(404, 19)
        Me.Label701.TabIndex = 19
        Me.Label701.Text = "1  MA1201 Transforms and Partial Differential Equations"
        '
        'TabPage67
        '
        Me.TabPage67.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage67.Controls.Add(Me.GroupBox214)
        Me.TabPage67.Controls.Add(Me.Button194)
        Me.TabPage67.Controls.Add(Me.Button195)
        Me.TabPage67.Controls.Add(Me.Button196)
        Me.TabPage67.Controls.Add(Me.GroupBox215)
        Me.TabPage67.Controls.Add(Me.GroupBox216)
        Me.TabPage67.Location = New System.Drawing.Point(4, 22)
        Me.TabPage67.Name = "TabPage67"
        Me.TabPage67.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage67.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage67.TabIndex = 3
        Me.TabPage67.Text = "SEM-4"
        '
        'GroupBox214
        '
        Me.GroupBox214.Controls.Add(Me.TextBox129)
        Me.GroupBox214.Controls.Add(Me.TextBox130)
        Me.GroupBox214.Controls.Add(Me.Label702)
        Me.GroupBox214.Controls.Add(Me.Label703)
        Me.GroupBox214.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox214.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox214.Name = "GroupBox214"
        Me.GroupBox214.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox214.TabIndex = 25
        Me.GroupBox214.TabStop = False
        Me.GroupBox214.Text = "Clock Board"
        '
        'TextBox129
        '
        Me.TextBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox129.Location = New System.Drawing.Point(75, 54)
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New System.Drawing.Size(78, 22)
        Me.TextBox129.TabIndex = 3
        '
        'TextBox130
        '
        Me.TextBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox130.Location = New System.Drawing.Point(75, 21)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(78, 22)
        Me.TextBox130.TabIndex = 2
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label702.Location = New System.Drawing.Point(18, 54)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(39, 16)
        Me.Label702.TabIndex = 1
        Me.Label702.Text = "Date"
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label703.Location = New System.Drawing.Point(17, 23)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(37, 16)
        Me.Label703.TabIndex = 0
        Me.Label703.Text = "Time"
        '
        'Button194
        '
        Me.Button194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button194.Location = New System.Drawing.Point(1127, 544)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(72, 26)
        Me.Button194.TabIndex = 23
        Me.Button194.Text = "EXIT"
        Me.Button194.UseVisualStyleBackColor = True
        '
        'Button195
        '
        Me.Button195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button195.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button195.Location = New System.Drawing.Point(1091, 338)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(131, 39)
        Me.Button195.TabIndex = 22
        Me.Button195.Text = "REFRESH"
        Me.Button195.UseVisualStyleBackColor = True
        '
        'Button196
        '
        Me.Button196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button196.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button196.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button196.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button196.Location = New System.Drawing.Point(1091, 257)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(131, 39)
        Me.Button196.TabIndex = 21
        Me.Button196.Text = "GPA"
        Me.Button196.UseVisualStyleBackColor = True
        '
        'GroupBox215
        '
        Me.GroupBox215.Controls.Add(Me.ComboBox577)
        Me.GroupBox215.Controls.Add(Me.Label704)
        Me.GroupBox215.Controls.Add(Me.ComboBox578)
        Me.GroupBox215.Controls.Add(Me.Label705)
        Me.GroupBox215.Controls.Add(Me.ComboBox579)
        Me.GroupBox215.Controls.Add(Me.Label706)
        Me.GroupBox215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox215.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox215.Name = "GroupBox215"
        Me.GroupBox215.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox215.TabIndex = 20
        Me.GroupBox215.TabStop = False
        Me.GroupBox215.Text = "PRACTICAL"
        '
        'ComboBox577
        '
        Me.ComboBox577.FormattingEnabled = True
        Me.ComboBox577.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox577.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox577.Name = "ComboBox577"
        Me.ComboBox577.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox577.TabIndex = 33
        '
        'Label704
        '
        Me.Label704.AutoSize = True
        Me.Label704.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.Location = New System.Drawing.Point(51, 148)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(230, 19)
        Me.Label704.TabIndex = 39
        Me.Label704.Text = "9  CE1258 Surveying Practical II"
        '
        'ComboBox578
        '
        Me.ComboBox578.FormattingEnabled = True
        Me.ComboBox578.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox578.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox578.Name = "ComboBox578"
        Me.ComboBox578.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox578.TabIndex = 32
        '
        'Label705
        '
        Me.Label705.AutoSize = True
        Me.Label705.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label705.ForeColor = System.Drawing.Color.Black
        Me.Label705.Location = New System.Drawing.Point(51, 95)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(321, 19)
        Me.Label705.TabIndex = 38
    End Sub
    
End Class
