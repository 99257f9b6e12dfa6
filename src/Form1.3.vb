Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.ContactUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.cse.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.THEORY.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox84.SuspendLayout()
        Me.GroupBox85.SuspendLayout()
        Me.GroupBox86.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox87.SuspendLayout()
        Me.GroupBox88.SuspendLayout()
        Me.GroupBox89.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox90.SuspendLayout()
        Me.GroupBox91.SuspendLayout()
        Me.GroupBox92.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.GroupBox93.SuspendLayout()
        Me.GroupBox94.SuspendLayout()
        Me.GroupBox95.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox96.SuspendLayout()
        Me.GroupBox97.SuspendLayout()
        Me.GroupBox98.SuspendLayout()
        Me.TabPage27.SuspendLayout()
        Me.GroupBox99.SuspendLayout()
        Me.GroupBox100.SuspendLayout()
        Me.GroupBox101.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.GroupBox102.SuspendLayout()
        Me.GroupBox103.SuspendLayout()
        Me.GroupBox104.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.GroupBox105.SuspendLayout()
        Me.GroupBox106.SuspendLayout()
        Me.GroupBox107.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.GroupBox132.SuspendLayout()
        Me.GroupBox133.SuspendLayout()
        Me.GroupBox134.SuspendLayout()
        Me.TabPage39.SuspendLayout()
        Me.GroupBox135.SuspendLayout()
        Me.GroupBox136.SuspendLayout()
        Me.GroupBox137.SuspendLayout()
        Me.TabPage40.SuspendLayout()
        Me.GroupBox138.SuspendLayout()
        Me.GroupBox139.SuspendLayout()
        Me.GroupBox140.SuspendLayout()
        Me.TabPage41.SuspendLayout()
        Me.GroupBox141.SuspendLayout()
        Me.GroupBox142.SuspendLayout()
        Me.GroupBox143.SuspendLayout()
        Me.TabPage42.SuspendLayout()
        Me.GroupBox144.SuspendLayout()
        Me.GroupBox145.SuspendLayout()
        Me.GroupBox146.SuspendLayout()
        Me.TabPage43.SuspendLayout()
        Me.GroupBox147.SuspendLayout()
        Me.GroupBox148.SuspendLayout()
        Me.GroupBox149.SuspendLayout()
        Me.TabPage44.SuspendLayout()
        Me.GroupBox150.SuspendLayout()
        Me.GroupBox151.SuspendLayout()
        Me.GroupBox152.SuspendLayout()
        Me.TabPage45.SuspendLayout()
        Me.GroupBox153.SuspendLayout()
        Me.GroupBox154.SuspendLayout()
        Me.GroupBox155.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage46.SuspendLayout()
        Me.GroupBox156.SuspendLayout()
        Me.GroupBox157.SuspendLayout()
        Me.GroupBox158.SuspendLayout()
        Me.TabPage47.SuspendLayout()
        Me.GroupBox159.SuspendLayout()
        Me.GroupBox160.SuspendLayout()
        Me.GroupBox161.SuspendLayout()
        Me.TabPage48.SuspendLayout()
        Me.GroupBox162.SuspendLayout()
        Me.GroupBox163.SuspendLayout()
        Me.GroupBox164.SuspendLayout()
        Me.TabPage49.SuspendLayout()
        Me.GroupBox165.SuspendLayout()
        Me.GroupBox166.SuspendLayout()
        Me.GroupBox167.SuspendLayout()
        Me.TabPage50.SuspendLayout()
        Me.GroupBox168.SuspendLayout()
        Me.GroupBox169.SuspendLayout()
        Me.GroupBox170.SuspendLayout()
        Me.TabPage51.SuspendLayout()
        Me.GroupBox180.SuspendLayout()
        Me.GroupBox172.SuspendLayout()
        Me.GroupBox173.SuspendLayout()
        Me.GroupBox171.SuspendLayout()
        Me.TabPage52.SuspendLayout()
        Me.GroupBox174.SuspendLayout()
        Me.GroupBox175.SuspendLayout()
        Me.GroupBox176.SuspendLayout()
        Me.TabPage53.SuspendLayout()
        Me.GroupBox177.SuspendLayout()
        Me.GroupBox178.SuspendLayout()
        Me.GroupBox179.SuspendLayout()
        Me.TabPage54.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage55.SuspendLayout()
        Me.GroupBox181.SuspendLayout()
        Me.GroupBox182.SuspendLayout()
        Me.GroupBox183.SuspendLayout()
        Me.TabPage56.SuspendLayout()
        Me.GroupBox184.SuspendLayout()
        Me.GroupBox185.SuspendLayout()
        Me.GroupBox186.SuspendLayout()
        Me.TabPage57.SuspendLayout()
        Me.GroupBox187.SuspendLayout()
        Me.GroupBox188.SuspendLayout()
        Me.GroupBox189.SuspendLayout()
        Me.TabPage58.SuspendLayout()
        Me.GroupBox190.SuspendLayout()
        Me.GroupBox191.SuspendLayout()
        Me.GroupBox192.SuspendLayout()
        Me.TabPage59.SuspendLayout()
        Me.GroupBox193.SuspendLayout()
        Me.GroupBox194.SuspendLayout()
        Me.GroupBox195.SuspendLayout()
        Me.TabPage60.SuspendLayout()
        Me.GroupBox196.SuspendLayout()
        Me.GroupBox197.SuspendLayout()
        Me.GroupBox198.SuspendLayout()
        Me.TabPage61.SuspendLayout()
        Me.GroupBox199.SuspendLayout()
        Me.GroupBox200.SuspendLayout()
        Me.GroupBox201.SuspendLayout()
        Me.TabPage62.SuspendLayout()
        Me.GroupBox202.SuspendLayout()
        Me.GroupBox203.SuspendLayout()
        Me.GroupBox204.SuspendLayout()
        Me.TabPage63.SuspendLayout()
        Me.TabControl8.SuspendLayout()
        Me.TabPage64.SuspendLayout()
        Me.GroupBox205.SuspendLayout()
        Me.GroupBox206.SuspendLayout()
        Me.GroupBox207.SuspendLayout()
        Me.TabPage65.SuspendLayout()
        Me.GroupBox208.SuspendLayout()
        Me.GroupBox209.SuspendLayout()
        Me.GroupBox210.SuspendLayout()
        Me.TabPage66.SuspendLayout()
        Me.GroupBox211.SuspendLayout()
        Me.GroupBox212.SuspendLayout()
        Me.GroupBox213.SuspendLayout()
        Me.TabPage67.SuspendLayout()
        Me.GroupBox214.SuspendLayout()
        Me.GroupBox215.SuspendLayout()
        Me.GroupBox216.SuspendLayout()
        Me.TabPage68.SuspendLayout()
        Me.GroupBox217.SuspendLayout()
        Me.GroupBox218.SuspendLayout()
        Me.GroupBox219.SuspendLayout()
        Me.TabPage69.SuspendLayout()
        Me.GroupBox220.SuspendLayout()
        Me.GroupBox221.SuspendLayout()
        Me.GroupBox222.SuspendLayout()
        Me.TabPage70.SuspendLayout()
        Me.GroupBox223.SuspendLayout()
        Me.GroupBox224.SuspendLayout()
        Me.GroupBox225.SuspendLayout()
        Me.TabPage71.SuspendLayout()
        Me.GroupBox226.SuspendLayout()
        Me.GroupBox227.SuspendLayout()
        Me.GroupBox228.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox72.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        Me.GroupBox74.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox75.SuspendLayout()
        Me.GroupBox76.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox78.SuspendLayout()
        Me.GroupBox79.SuspendLayout()
        Me.GroupBox80.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox81.SuspendLayout()
        Me.GroupBox82.SuspendLayout()
        Me.GroupBox83.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.GroupBox108.SuspendLayout()
        Me.GroupBox109.SuspendLayout()
        Me.GroupBox110.SuspendLayout()
        Me.TabPage32.SuspendLayout()
        Me.GroupBox111.SuspendLayout()
        Me.GroupBox112.SuspendLayout()
        Me.GroupBox113.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.GroupBox114.SuspendLayout()
        Me.GroupBox115.SuspendLayout()
        Me.GroupBox116.SuspendLayout()
        Me.TabPage34.SuspendLayout()
        Me.GroupBox117.SuspendLayout()
        Me.GroupBox118.SuspendLayout()
        Me.GroupBox119.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.GroupBox120.SuspendLayout()
        Me.GroupBox121.SuspendLayout()
        Me.GroupBox122.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        Me.GroupBox123.SuspendLayout()
        Me.GroupBox124.SuspendLayout()
        Me.GroupBox125.SuspendLayout()
        Me.TabPage37.SuspendLayout()
        Me.GroupBox126.SuspendLayout()
        Me.GroupBox127.SuspendLayout()
        Me.GroupBox128.SuspendLayout()
        Me.TabPage38.SuspendLayout()
        Me.GroupBox129.SuspendLayout()
        Me.GroupBox130.SuspendLayout()
        Me.GroupBox131.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cse
        '
        Me.cse.Controls.Add(Me.TabPage1)
        Me.cse.Controls.Add(Me.TabPage2)
        Me.cse.Controls.Add(Me.TabPage3)
        Me.cse.Controls.Add(Me.TabPage4)
        Me.cse.Controls.Add(Me.TabPage54)
        Me.cse.Controls.Add(Me.TabPage63)
        Me.cse.Location = New System.Drawing.Point(4, 23)
        Me.cse.Name = "cse"
        Me.cse.SelectedIndex = 0
        Me.cse.Size = New System.Drawing.Size(1355, 775)
        Me.cse.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1347, 749)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "CSE"
        Me.TabPage1.ToolTipText = "Computer Science & Engineering"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Location = New System.Drawing.Point(0, 4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1352, 669)
        Me.TabControl2.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage6.Controls.Add(Me.GroupBox3)
        Me.TabPage6.Controls.Add(Me.Button5)
        Me.TabPage6.Controls.Add(Me.Button2)
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Controls.Add(Me.GroupBox7)
        Me.TabPage6.Controls.Add(Me.THEORY)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "SEM-1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Clock Board"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(75, 54)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(78, 22)
        Me.TextBox1.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(75, 21)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(78, 22)
        Me.TextBox2.TabIndex = 2
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(18, 54)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(39, 16)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "Date"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(17, 23)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 16)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Time"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(1127, 544)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(72, 26)
        Me.Button5.TabIndex = 23
        Me.Button5.Text = "EXIT"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1091, 338)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 39)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "REFRESH"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1091, 257)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 39)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "GPA"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox9)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.ComboBox8)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.ComboBox7)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "PRACTICAL"
        '
        'ComboBox9
        '
        Me.ComboBox9.Enabled = False
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox9.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox9.TabIndex = 33
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(51, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(343, 19)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "9  HS1104 Physics and Chemistry Laboratory I *"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox8.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox8.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(51, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(317, 19)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "8  GE1101 Engineering Practices Laboratory"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox7.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox7.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(51, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(303, 19)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "7  CS1102 Computer Practice Laboratory I"
        '
        'THEORY
        '
        Me.THEORY.Controls.Add(Me.ComboBox6)
        Me.THEORY.Controls.Add(Me.ComboBox5)
        Me.THEORY.Controls.Add(Me.ComboBox4)
        Me.THEORY.Controls.Add(Me.ComboBox3)
        Me.THEORY.Controls.Add(Me.ComboBox2)
        Me.THEORY.Controls.Add(Me.ComboBox1)
        Me.THEORY.Controls.Add(Me.Label6)
        Me.THEORY.Controls.Add(Me.Label5)
        Me.THEORY.Controls.Add(Me.Label4)
        Me.THEORY.Controls.Add(Me.Label3)
        Me.THEORY.Controls.Add(Me.Label2)
        Me.THEORY.Controls.Add(Me.Label1)
        Me.THEORY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THEORY.Location = New System.Drawing.Point(87, 37)
        Me.THEORY.Name = "THEORY"
        Me.THEORY.Size = New System.Drawing.Size(934, 329)
        Me.THEORY.TabIndex = 19
        Me.THEORY.TabStop = False
        Me.THEORY.Text = "THEORY"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox6.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 30
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox5.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 29
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox4.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 28
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox3.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 27
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox2.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 26
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox1.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(51, 298)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(407, 19)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "6  CS1101 Fundamentals of Computing and Programming"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(51, 246)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(236, 19)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "5  ME1101 Engineering Graphics"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(51, 193)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(251, 19)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "4  HS1103 Engineering Chemistry I"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 19)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "3  HS1102 Engineering Physics I"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(51, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 19)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "2  MA1101 Mathematics I"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(51, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 19)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "1  HS1101 Technical English I"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.Button12)
        Me.TabPage5.Controls.Add(Me.Button13)
        Me.TabPage5.Controls.Add(Me.Button14)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "SEM-2"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox11)
        Me.GroupBox8.Controls.Add(Me.TextBox12)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox8.TabIndex = 25
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Clock Board"
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(75, 54)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(78, 22)
        Me.TextBox11.TabIndex = 3
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(75, 21)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(78, 22)
        Me.TextBox12.TabIndex = 2
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(18, 54)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(39, 16)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Date"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(17, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(37, 16)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Time"
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Location = New System.Drawing.Point(1127, 544)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(72, 26)
        Me.Button12.TabIndex = 23
        Me.Button12.Text = "EXIT"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(1091, 338)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(131, 39)
        Me.Button13.TabIndex = 22
        Me.Button13.Text = "REFRESH"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(1091, 257)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(131, 39)
        Me.Button14.TabIndex = 21
        Me.Button14.Text = "GPA"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox28)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.ComboBox29)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.ComboBox30)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "PRACTICAL"
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox28.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox28.TabIndex = 33
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(51, 148)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(306, 19)
        Me.Label52.TabIndex = 39
        Me.Label52.Text = "9  EE1155 Circuits and Devices Laboratory"
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox29.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox29.TabIndex = 32
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(51, 95)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(318, 19)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "8  HS1154 Physics & Chemistry Laboratory II*"
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox30.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox30.TabIndex = 31
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(51, 42)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(315, 19)
        Me.Label54.TabIndex = 37
        Me.Label54.Text = "7  CS1151 Computer Practice Laboratory II*"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ComboBox31)
        Me.GroupBox11.Controls.Add(Me.ComboBox32)
        Me.GroupBox11.Controls.Add(Me.ComboBox33)
        Me.GroupBox11.Controls.Add(Me.ComboBox34)
        Me.GroupBox11.Controls.Add(Me.ComboBox35)
        Me.GroupBox11.Controls.Add(Me.ComboBox36)
        Me.GroupBox11.Controls.Add(Me.Label55)
        Me.GroupBox11.Controls.Add(Me.Label56)
        Me.GroupBox11.Controls.Add(Me.Label57)
        Me.GroupBox11.Controls.Add(Me.Label58)
        Me.GroupBox11.Controls.Add(Me.Label59)
        Me.GroupBox11.Controls.Add(Me.Label60)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(87, 37)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(934, 329)
        Me.GroupBox11.TabIndex = 19
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "THEORY"
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox31.Location = New System.Drawing.Point(610, 291)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox31.TabIndex = 30
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox32.Location = New System.Drawing.Point(610, 239)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox32.TabIndex = 29
        '
        'ComboBox33
        '
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox33.Location = New System.Drawing.Point(610, 186)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox33.TabIndex = 28
        '
        'ComboBox34
        '
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox34.Location = New System.Drawing.Point(610, 138)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox34.TabIndex = 27
        '
        'ComboBox35
        '
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox35.Location = New System.Drawing.Point(610, 86)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox35.TabIndex = 26
        '
        'ComboBox36
        '
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox36.Location = New System.Drawing.Point(610, 38)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox36.TabIndex = 25
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(51, 298)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(326, 19)
        Me.Label55.TabIndex = 24
        Me.Label55.Text = "6  GE1151 Basic Civil & Mechanical Engineering"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(51, 246)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(340, 19)
        Me.Label56.TabIndex = 23
        Me.Label56.Text = "5  EE1152 Electric Circuits and Electron Devices"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(51, 193)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(263, 19)
        Me.Label57.TabIndex = 22
        Me.Label57.Text = "4  HS1153 Engineering Chemistry II*"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(51, 142)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(244, 19)
        Me.Label58.TabIndex = 21
        Me.Label58.Text = "3  HS1152 Engineering Physics II*"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(51, 93)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(197, 19)
        Me.Label59.TabIndex = 20
        Me.Label59.Text = "2  MA1151 Mathematics II*"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(51, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(225, 19)
        Me.Label60.TabIndex = 19
        Me.Label60.Text = "1  HS1151 Technical English II*"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.DodgerBlue
        Me.TabPage8.Controls.Add(Me.GroupBox33)
        Me.TabPage8.Controls.Add(Me.Button15)
        Me.TabPage8.Controls.Add(Me.Button16)
        Me.TabPage8.Controls.Add(Me.Button17)
        Me.TabPage8.Controls.Add(Me.GroupBox34)
        Me.TabPage8.Controls.Add(Me.GroupBox35)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1344, 643)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "SEM-3"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.TextBox13)
        Me.GroupBox33.Controls.Add(Me.TextBox14)
        Me.GroupBox33.Controls.Add(Me.Label61)
        Me.GroupBox33.Controls.Add(Me.Label62)
        Me.GroupBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox33.Location = New System.Drawing.Point(1170, 6)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(168, 90)
        Me.GroupBox33.TabIndex = 25
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Clock Board"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(75, 54)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(78, 22)
        Me.TextBox13.TabIndex = 3
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(75, 21)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(78, 22)
        Me.TextBox14.TabIndex = 2
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(18, 54)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(39, 16)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "Date"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(17, 23)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(37, 16)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Time"
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Location = New System.Drawing.Point(1127, 544)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(72, 26)
        Me.Button15.TabIndex = 23
        Me.Button15.Text = "EXIT"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(1091, 338)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(131, 39)
        Me.Button16.TabIndex = 22
        Me.Button16.Text = "REFRESH"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Red
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.Button17.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(1091, 257)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(131, 39)
        Me.Button17.TabIndex = 21
        Me.Button17.Text = "GPA"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.ComboBox37)
        Me.GroupBox34.Controls.Add(Me.Label63)
        Me.GroupBox34.Controls.Add(Me.ComboBox38)
        Me.GroupBox34.Controls.Add(Me.Label64)
        Me.GroupBox34.Controls.Add(Me.ComboBox39)
        Me.GroupBox34.Controls.Add(Me.Label65)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox34.Location = New System.Drawing.Point(87, 385)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(934, 185)
        Me.GroupBox34.TabIndex = 20
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "PRACTICAL"
        '
        'ComboBox37
        '
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox37.Location = New System.Drawing.Point(610, 141)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox37.TabIndex = 33
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(51, 148)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(372, 19)
        Me.Label63.TabIndex = 39
        Me.Label63.Text = "9  CS1204 Object Oriented Programming Laboratory"
        '
        'ComboBox38
        '
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox38.Location = New System.Drawing.Point(610, 88)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox38.TabIndex = 32
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(51, 95)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(274, 19)
        Me.Label64.TabIndex = 38
        Me.Label64.Text = "8  CS1203 Data Structures Laboratory"
        '
        'ComboBox39
        '
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"S", "A", "B", "C", "D", "E", "U", "UA"})
        Me.ComboBox39.Location = New System.Drawing.Point(610, 35)
        Me.ComboBox39.Name = "ComboBox39"
    End Sub

#End Region

End Class
