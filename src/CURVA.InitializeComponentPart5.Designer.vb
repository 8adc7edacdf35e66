Partial Class CURVA
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(388, 238)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(10, 22)
        Me.TextBox28.TabIndex = 55
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(497, 236)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(10, 22)
        Me.TextBox29.TabIndex = 56
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(603, 237)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(10, 22)
        Me.TextBox30.TabIndex = 57
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(603, 506)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(10, 22)
        Me.TextBox11.TabIndex = 77
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(497, 505)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(10, 22)
        Me.TextBox12.TabIndex = 76
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(388, 507)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(10, 22)
        Me.TextBox13.TabIndex = 75
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(281, 506)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(10, 22)
        Me.TextBox14.TabIndex = 74
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(177, 505)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(10, 22)
        Me.TextBox15.TabIndex = 73
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(603, 479)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(10, 22)
        Me.TextBox16.TabIndex = 72
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(497, 479)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(10, 22)
        Me.TextBox17.TabIndex = 71
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(388, 479)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(10, 22)
        Me.TextBox18.TabIndex = 70
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(281, 479)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(10, 22)
        Me.TextBox19.TabIndex = 69
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(177, 479)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(10, 22)
        Me.TextBox20.TabIndex = 68
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(619, 505)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(80, 22)
        Me.TextBox31.TabIndex = 67
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(513, 505)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(80, 22)
        Me.TextBox32.TabIndex = 66
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(404, 505)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(80, 22)
        Me.TextBox33.TabIndex = 65
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(297, 505)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(80, 22)
        Me.TextBox34.TabIndex = 64
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(188, 505)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(80, 22)
        Me.TextBox35.TabIndex = 63
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(619, 479)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(80, 22)
        Me.TextBox36.TabIndex = 62
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(513, 479)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(80, 22)
        Me.TextBox37.TabIndex = 61
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(404, 479)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(80, 22)
        Me.TextBox38.TabIndex = 60
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(297, 479)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(80, 22)
        Me.TextBox39.TabIndex = 59
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(188, 479)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(80, 22)
        Me.TextBox40.TabIndex = 58
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage18)
        Me.TabControl2.ItemSize = New System.Drawing.Size(51, 23)
        Me.TabControl2.Location = New System.Drawing.Point(3, 65)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1253, 712)
        Me.TabControl2.TabIndex = 78
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Button29)
        Me.TabPage11.Controls.Add(Me.Label133)
        Me.TabPage11.Controls.Add(Me.ComboBox102)
        Me.TabPage11.Controls.Add(Me.TabControl1)
        Me.TabPage11.Controls.Add(Me.Button2)
        Me.TabPage11.Controls.Add(Me.CheckBox79)
        Me.TabPage11.Controls.Add(Me.Panel48)
        Me.TabPage11.Controls.Add(Me.TextBox46)
        Me.TabPage11.Controls.Add(Me.TextBox47)
        Me.TabPage11.Controls.Add(Me.TextBox48)
        Me.TabPage11.Controls.Add(Me.NumericUpDown2)
        Me.TabPage11.Controls.Add(Me.TextBox49)
        Me.TabPage11.Controls.Add(Me.Label4)
        Me.TabPage11.Controls.Add(Me.TextBox50)
        Me.TabPage11.Controls.Add(Me.TextBox51)
        Me.TabPage11.Controls.Add(Me.TextBox52)
        Me.TabPage11.Controls.Add(Me.TextBox53)
        Me.TabPage11.Controls.Add(Me.Panel42)
        Me.TabPage11.Controls.Add(Me.PictureBox1)
        Me.TabPage11.Controls.Add(Me.TextBox11)
        Me.TabPage11.Controls.Add(Me.Label1)
        Me.TabPage11.Controls.Add(Me.TextBox12)
        Me.TabPage11.Controls.Add(Me.Label2)
        Me.TabPage11.Controls.Add(Me.TextBox13)
        Me.TabPage11.Controls.Add(Me.PictureBox2)
        Me.TabPage11.Controls.Add(Me.TextBox14)
        Me.TabPage11.Controls.Add(Me.TextBox15)
        Me.TabPage11.Controls.Add(Me.Label14)
        Me.TabPage11.Controls.Add(Me.TextBox16)
        Me.TabPage11.Controls.Add(Me.Label8)
        Me.TabPage11.Controls.Add(Me.TextBox17)
        Me.TabPage11.Controls.Add(Me.TextBox18)
        Me.TabPage11.Controls.Add(Me.TextBox1)
        Me.TabPage11.Controls.Add(Me.TextBox19)
        Me.TabPage11.Controls.Add(Me.TextBox2)
        Me.TabPage11.Controls.Add(Me.TextBox20)
        Me.TabPage11.Controls.Add(Me.TextBox3)
        Me.TabPage11.Controls.Add(Me.TextBox31)
        Me.TabPage11.Controls.Add(Me.TextBox4)
        Me.TabPage11.Controls.Add(Me.TextBox32)
        Me.TabPage11.Controls.Add(Me.TextBox5)
        Me.TabPage11.Controls.Add(Me.TextBox33)
        Me.TabPage11.Controls.Add(Me.TextBox6)
        Me.TabPage11.Controls.Add(Me.TextBox34)
        Me.TabPage11.Controls.Add(Me.TextBox7)
        Me.TabPage11.Controls.Add(Me.TextBox35)
        Me.TabPage11.Controls.Add(Me.TextBox8)
        Me.TabPage11.Controls.Add(Me.TextBox36)
        Me.TabPage11.Controls.Add(Me.TextBox9)
        Me.TabPage11.Controls.Add(Me.TextBox37)
        Me.TabPage11.Controls.Add(Me.TextBox10)
        Me.TabPage11.Controls.Add(Me.TextBox38)
        Me.TabPage11.Controls.Add(Me.TextBox21)
        Me.TabPage11.Controls.Add(Me.TextBox39)
        Me.TabPage11.Controls.Add(Me.TextBox22)
        Me.TabPage11.Controls.Add(Me.TextBox40)
        Me.TabPage11.Controls.Add(Me.TextBox23)
        Me.TabPage11.Controls.Add(Me.TextBox30)
        Me.TabPage11.Controls.Add(Me.TextBox24)
        Me.TabPage11.Controls.Add(Me.TextBox29)
        Me.TabPage11.Controls.Add(Me.TextBox25)
        Me.TabPage11.Controls.Add(Me.TextBox28)
        Me.TabPage11.Controls.Add(Me.TextBox26)
        Me.TabPage11.Controls.Add(Me.TextBox27)
        Me.TabPage11.Location = New System.Drawing.Point(4, 27)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1245, 681)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Program"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(1171, 3)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(57, 23)
        Me.Button29.TabIndex = 108
        Me.Button29.Text = "Apply"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(1021, 6)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(98, 13)
        Me.Label133.TabIndex = 107
        Me.Label133.Text = "Copy sum to curve:"
        '
        'ComboBox102
        '
        Me.ComboBox102.FormattingEnabled = True
        Me.ComboBox102.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox102.Location = New System.Drawing.Point(1125, 3)
        Me.ComboBox102.Name = "ComboBox102"
        Me.ComboBox102.Size = New System.Drawing.Size(40, 21)
        Me.ComboBox102.TabIndex = 106
        Me.ComboBox102.Tag = "1"
        Me.ComboBox102.Text = "1"
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Location = New System.Drawing.Point(809, 6)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox79.TabIndex = 105
        Me.CheckBox79.Tag = "1"
        Me.CheckBox79.Text = "Sum curve active"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'Panel48
        '
        Me.Panel48.AutoScroll = True
        Me.Panel48.Controls.Add(Me.Label120)
        Me.Panel48.Controls.Add(Me.Panel73)
        Me.Panel48.Controls.Add(Me.CheckBox76)
        Me.Panel48.Controls.Add(Me.Panel74)
        Me.Panel48.Controls.Add(Me.ComboBox100)
        Me.Panel48.Controls.Add(Me.Panel75)
        Me.Panel48.Controls.Add(Me.CheckBox78)
        Me.Panel48.Controls.Add(Me.Label114)
        Me.Panel48.Controls.Add(Me.Panel70)
        Me.Panel48.Controls.Add(Me.CheckBox72)
        Me.Panel48.Controls.Add(Me.Panel71)
        Me.Panel48.Controls.Add(Me.ComboBox96)
        Me.Panel48.Controls.Add(Me.Panel72)
        Me.Panel48.Controls.Add(Me.CheckBox74)
        Me.Panel48.Controls.Add(Me.Label108)
        Me.Panel48.Controls.Add(Me.Panel67)
        Me.Panel48.Controls.Add(Me.CheckBox68)
        Me.Panel48.Controls.Add(Me.Panel68)
        Me.Panel48.Controls.Add(Me.ComboBox92)
        Me.Panel48.Controls.Add(Me.Panel69)
        Me.Panel48.Controls.Add(Me.CheckBox70)
        Me.Panel48.Controls.Add(Me.Label102)
        Me.Panel48.Controls.Add(Me.Panel64)
        Me.Panel48.Controls.Add(Me.CheckBox64)
        Me.Panel48.Controls.Add(Me.Panel65)
        Me.Panel48.Controls.Add(Me.ComboBox88)
        Me.Panel48.Controls.Add(Me.Panel66)
        Me.Panel48.Controls.Add(Me.CheckBox66)
        Me.Panel48.Controls.Add(Me.Label96)
        Me.Panel48.Controls.Add(Me.Panel61)
        Me.Panel48.Controls.Add(Me.CheckBox60)
        Me.Panel48.Controls.Add(Me.Panel62)
        Me.Panel48.Controls.Add(Me.ComboBox84)
        Me.Panel48.Controls.Add(Me.Panel63)
        Me.Panel48.Controls.Add(Me.CheckBox62)
        Me.Panel48.Controls.Add(Me.Label90)
        Me.Panel48.Controls.Add(Me.Panel58)
        Me.Panel48.Controls.Add(Me.CheckBox56)
        Me.Panel48.Controls.Add(Me.Panel59)
        Me.Panel48.Controls.Add(Me.ComboBox80)
        Me.Panel48.Controls.Add(Me.Panel60)
        Me.Panel48.Controls.Add(Me.CheckBox58)
        Me.Panel48.Controls.Add(Me.Label84)
        Me.Panel48.Controls.Add(Me.Panel55)
        Me.Panel48.Controls.Add(Me.CheckBox52)
        Me.Panel48.Controls.Add(Me.Panel56)
        Me.Panel48.Controls.Add(Me.ComboBox76)
        Me.Panel48.Controls.Add(Me.Panel57)
        Me.Panel48.Controls.Add(Me.CheckBox54)
        Me.Panel48.Controls.Add(Me.Label78)
        Me.Panel48.Controls.Add(Me.Panel52)
        Me.Panel48.Controls.Add(Me.CheckBox48)
        Me.Panel48.Controls.Add(Me.Panel53)
        Me.Panel48.Controls.Add(Me.ComboBox72)
        Me.Panel48.Controls.Add(Me.Panel54)
        Me.Panel48.Controls.Add(Me.CheckBox50)
        Me.Panel48.Controls.Add(Me.Label72)
        Me.Panel48.Controls.Add(Me.Panel49)
        Me.Panel48.Controls.Add(Me.CheckBox44)
        Me.Panel48.Controls.Add(Me.Panel50)
        Me.Panel48.Controls.Add(Me.ComboBox4)
        Me.Panel48.Controls.Add(Me.Panel51)
        Me.Panel48.Controls.Add(Me.CheckBox46)
        Me.Panel48.Controls.Add(Me.Label71)
        Me.Panel48.Controls.Add(Me.Panel2)
        Me.Panel48.Controls.Add(Me.CheckBox34)
        Me.Panel48.Controls.Add(Me.Panel1)
        Me.Panel48.Controls.Add(Me.ComboBox48)
        Me.Panel48.Controls.Add(Me.Panel4)
        Me.Panel48.Controls.Add(Me.CheckBox1)
        Me.Panel48.Location = New System.Drawing.Point(809, 43)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(419, 600)
        Me.Panel48.TabIndex = 88
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(4, 1470)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(64, 16)
        Me.Label120.TabIndex = 104
        Me.Label120.Tag = "1"
        Me.Label120.Text = "Trace 10:"
        '
        'Panel73
        '
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Controls.Add(Me.ComboBox98)
        Me.Panel73.Controls.Add(Me.Label121)
        Me.Panel73.Controls.Add(Me.NumericUpDown81)
        Me.Panel73.Controls.Add(Me.CheckBox75)
        Me.Panel73.Location = New System.Drawing.Point(3, 1514)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(374, 32)
        Me.Panel73.TabIndex = 99
        Me.Panel73.Tag = "10"
        '
        'ComboBox98
        '
        Me.ComboBox98.FormattingEnabled = True
        Me.ComboBox98.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox98.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox98.Name = "ComboBox98"
        Me.ComboBox98.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox98.TabIndex = 37
        Me.ComboBox98.Tag = "10"
        Me.ComboBox98.Text = "Butterworth 6dB/Oct"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(194, 6)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(44, 13)
        Me.Label121.TabIndex = 36
        Me.Label121.Tag = "10"
        Me.Label121.Text = "X-Freq :"
        '
        'NumericUpDown81
        '
        Me.NumericUpDown81.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown81.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown81.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown81.Name = "NumericUpDown81"
        Me.NumericUpDown81.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown81.TabIndex = 35
        Me.NumericUpDown81.Tag = "10"
        Me.NumericUpDown81.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox75.TabIndex = 25
        Me.CheckBox75.Tag = "10"
        Me.CheckBox75.Text = "LPF"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Location = New System.Drawing.Point(216, 1492)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox76.TabIndex = 103
        Me.CheckBox76.Tag = "10"
        Me.CheckBox76.Text = "Add to sum:"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'Panel74
        '
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Controls.Add(Me.ComboBox99)
        Me.Panel74.Controls.Add(Me.Label122)
        Me.Panel74.Controls.Add(Me.NumericUpDown82)
        Me.Panel74.Controls.Add(Me.CheckBox77)
        Me.Panel74.Location = New System.Drawing.Point(3, 1548)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(374, 35)
        Me.Panel74.TabIndex = 98
        Me.Panel74.Tag = "10"
        '
        'ComboBox99
        '
        Me.ComboBox99.FormattingEnabled = True
        Me.ComboBox99.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox99.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox99.Name = "ComboBox99"
        Me.ComboBox99.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox99.TabIndex = 38
        Me.ComboBox99.Tag = "10"
        Me.ComboBox99.Text = "Butterworth 6dB/Oct"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(194, 5)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(44, 13)
        Me.Label122.TabIndex = 38
        Me.Label122.Tag = "10"
        Me.Label122.Text = "X-Freq :"
        '
        'NumericUpDown82
        '
        Me.NumericUpDown82.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown82.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown82.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown82.Name = "NumericUpDown82"
        Me.NumericUpDown82.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown82.TabIndex = 37
        Me.NumericUpDown82.Tag = "10"
        Me.NumericUpDown82.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox77.TabIndex = 25
        Me.CheckBox77.Tag = "10"
        Me.CheckBox77.Text = "HPF"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'ComboBox100
        '
        Me.ComboBox100.FormattingEnabled = True
        Me.ComboBox100.Items.AddRange(New Object() {"1"})
        Me.ComboBox100.Location = New System.Drawing.Point(304, 1490)
        Me.ComboBox100.Name = "ComboBox100"
        Me.ComboBox100.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox100.TabIndex = 101
        Me.ComboBox100.Tag = "10"
        Me.ComboBox100.Text = "1"
        '
        'Panel75
        '
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.Label123)
        Me.Panel75.Controls.Add(Me.ComboBox101)
        Me.Panel75.Controls.Add(Me.Label124)
        Me.Panel75.Controls.Add(Me.Label125)
        Me.Panel75.Controls.Add(Me.NumericUpDown83)
        Me.Panel75.Controls.Add(Me.NumericUpDown84)
        Me.Panel75.Location = New System.Drawing.Point(3, 1586)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(374, 30)
        Me.Panel75.TabIndex = 100
        Me.Panel75.Tag = "10"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(119, 5)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(59, 13)
        Me.Label123.TabIndex = 32
        Me.Label123.Tag = "10"
        Me.Label123.Text = "Delay (ms):"
        '
        'ComboBox101
        '
        Me.ComboBox101.FormattingEnabled = True
        Me.ComboBox101.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox101.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox101.Name = "ComboBox101"
        Me.ComboBox101.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox101.TabIndex = 39
        Me.ComboBox101.Tag = "10"
        Me.ComboBox101.Text = "Normal"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(7, 6)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(44, 13)
        Me.Label124.TabIndex = 35
        Me.Label124.Tag = "10"
        Me.Label124.Text = "Polarity:"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(243, 5)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(51, 13)
        Me.Label125.TabIndex = 34
        Me.Label125.Tag = "10"
        Me.Label125.Text = "Gain (dB)"
        '
        'NumericUpDown83
        '
        Me.NumericUpDown83.DecimalPlaces = 2
        Me.NumericUpDown83.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown83.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown83.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown83.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown83.Name = "NumericUpDown83"
        Me.NumericUpDown83.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown83.TabIndex = 31
        Me.NumericUpDown83.Tag = "10"
        '
        'NumericUpDown84
        '
        Me.NumericUpDown84.DecimalPlaces = 1
        Me.NumericUpDown84.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown84.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown84.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown84.Name = "NumericUpDown84"
        Me.NumericUpDown84.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown84.TabIndex = 33
        Me.NumericUpDown84.Tag = "10"
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Location = New System.Drawing.Point(7, 1492)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox78.TabIndex = 102
        Me.CheckBox78.Tag = "10"
        Me.CheckBox78.Text = "Active"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(4, 1310)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(57, 16)
        Me.Label114.TabIndex = 97
        Me.Label114.Tag = "1"
        Me.Label114.Text = "Trace 9:"
        '
        'Panel70
        '
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Controls.Add(Me.ComboBox94)
        Me.Panel70.Controls.Add(Me.Label115)
        Me.Panel70.Controls.Add(Me.NumericUpDown77)
        Me.Panel70.Controls.Add(Me.CheckBox71)
        Me.Panel70.Location = New System.Drawing.Point(3, 1354)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(374, 32)
        Me.Panel70.TabIndex = 92
        Me.Panel70.Tag = "9"
        '
        'ComboBox94
        '
        Me.ComboBox94.FormattingEnabled = True
        Me.ComboBox94.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox94.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox94.Name = "ComboBox94"
        Me.ComboBox94.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox94.TabIndex = 37
        Me.ComboBox94.Tag = "9"
        Me.ComboBox94.Text = "Butterworth 6dB/Oct"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(194, 6)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(44, 13)
        Me.Label115.TabIndex = 36
        Me.Label115.Tag = "9"
        Me.Label115.Text = "X-Freq :"
        '
        'NumericUpDown77
        '
        Me.NumericUpDown77.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown77.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown77.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown77.Name = "NumericUpDown77"
        Me.NumericUpDown77.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown77.TabIndex = 35
        Me.NumericUpDown77.Tag = "9"
        Me.NumericUpDown77.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox71.TabIndex = 25
        Me.CheckBox71.Tag = "9"
        Me.CheckBox71.Text = "LPF"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Location = New System.Drawing.Point(216, 1332)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox72.TabIndex = 96
        Me.CheckBox72.Tag = "9"
        Me.CheckBox72.Text = "Add to sum:"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'Panel71
        '
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Controls.Add(Me.ComboBox95)
        Me.Panel71.Controls.Add(Me.Label116)
        Me.Panel71.Controls.Add(Me.NumericUpDown78)
        Me.Panel71.Controls.Add(Me.CheckBox73)
        Me.Panel71.Location = New System.Drawing.Point(3, 1388)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(374, 35)
        Me.Panel71.TabIndex = 91
        Me.Panel71.Tag = "9"
        '
        'ComboBox95
        '
        Me.ComboBox95.FormattingEnabled = True
        Me.ComboBox95.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox95.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox95.Name = "ComboBox95"
        Me.ComboBox95.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox95.TabIndex = 38
        Me.ComboBox95.Tag = "9"
        Me.ComboBox95.Text = "Butterworth 6dB/Oct"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(194, 5)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(44, 13)
        Me.Label116.TabIndex = 38
        Me.Label116.Tag = "9"
        Me.Label116.Text = "X-Freq :"
        '
        'NumericUpDown78
        '
        Me.NumericUpDown78.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown78.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown78.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown78.Name = "NumericUpDown78"
        Me.NumericUpDown78.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown78.TabIndex = 37
        Me.NumericUpDown78.Tag = "9"
        Me.NumericUpDown78.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox73.TabIndex = 25
        Me.CheckBox73.Tag = "9"
        Me.CheckBox73.Text = "HPF"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'ComboBox96
        '
        Me.ComboBox96.FormattingEnabled = True
        Me.ComboBox96.Items.AddRange(New Object() {"1"})
        Me.ComboBox96.Location = New System.Drawing.Point(304, 1330)
        Me.ComboBox96.Name = "ComboBox96"
        Me.ComboBox96.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox96.TabIndex = 94
        Me.ComboBox96.Tag = "9"
        Me.ComboBox96.Text = "1"
        '
        'Panel72
        '
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Controls.Add(Me.Label117)
        Me.Panel72.Controls.Add(Me.ComboBox97)
        Me.Panel72.Controls.Add(Me.Label118)
        Me.Panel72.Controls.Add(Me.Label119)
        Me.Panel72.Controls.Add(Me.NumericUpDown79)
        Me.Panel72.Controls.Add(Me.NumericUpDown80)
        Me.Panel72.Location = New System.Drawing.Point(3, 1426)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(374, 30)
        Me.Panel72.TabIndex = 93
        Me.Panel72.Tag = "9"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(119, 5)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(59, 13)
        Me.Label117.TabIndex = 32
        Me.Label117.Tag = "9"
        Me.Label117.Text = "Delay (ms):"
        '
        'ComboBox97
        '
        Me.ComboBox97.FormattingEnabled = True
        Me.ComboBox97.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox97.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox97.Name = "ComboBox97"
        Me.ComboBox97.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox97.TabIndex = 39
        Me.ComboBox97.Tag = "9"
        Me.ComboBox97.Text = "Normal"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(7, 6)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(44, 13)
        Me.Label118.TabIndex = 35
        Me.Label118.Tag = "9"
        Me.Label118.Text = "Polarity:"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(243, 5)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(51, 13)
        Me.Label119.TabIndex = 34
        Me.Label119.Tag = "9"
        Me.Label119.Text = "Gain (dB)"
        '
        'NumericUpDown79
        '
        Me.NumericUpDown79.DecimalPlaces = 2
        Me.NumericUpDown79.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown79.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown79.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown79.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown79.Name = "NumericUpDown79"
        Me.NumericUpDown79.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown79.TabIndex = 31
        Me.NumericUpDown79.Tag = "9"
        '
        'NumericUpDown80
        '
        Me.NumericUpDown80.DecimalPlaces = 1
        Me.NumericUpDown80.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown80.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown80.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown80.Name = "NumericUpDown80"
        Me.NumericUpDown80.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown80.TabIndex = 33
        Me.NumericUpDown80.Tag = "9"
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Location = New System.Drawing.Point(7, 1332)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox74.TabIndex = 95
        Me.CheckBox74.Tag = "9"
        Me.CheckBox74.Text = "Active"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(4, 1148)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(57, 16)
        Me.Label108.TabIndex = 90
        Me.Label108.Tag = "1"
        Me.Label108.Text = "Trace 8:"
        '
        'Panel67
        '
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.ComboBox90)
        Me.Panel67.Controls.Add(Me.Label109)
        Me.Panel67.Controls.Add(Me.NumericUpDown73)
        Me.Panel67.Controls.Add(Me.CheckBox67)
        Me.Panel67.Location = New System.Drawing.Point(3, 1192)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(374, 32)
        Me.Panel67.TabIndex = 85
        Me.Panel67.Tag = "8"
        '
        'ComboBox90
        '
        Me.ComboBox90.FormattingEnabled = True
        Me.ComboBox90.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox90.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox90.Name = "ComboBox90"
        Me.ComboBox90.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox90.TabIndex = 37
        Me.ComboBox90.Tag = "8"
        Me.ComboBox90.Text = "Butterworth 6dB/Oct"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(194, 6)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(44, 13)
        Me.Label109.TabIndex = 36
        Me.Label109.Tag = "8"
        Me.Label109.Text = "X-Freq :"
        '
        'NumericUpDown73
        '
        Me.NumericUpDown73.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown73.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown73.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown73.Name = "NumericUpDown73"
        Me.NumericUpDown73.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown73.TabIndex = 35
        Me.NumericUpDown73.Tag = "8"
        Me.NumericUpDown73.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox67.TabIndex = 25
        Me.CheckBox67.Tag = "8"
        Me.CheckBox67.Text = "LPF"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Location = New System.Drawing.Point(216, 1170)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox68.TabIndex = 89
        Me.CheckBox68.Tag = "8"
        Me.CheckBox68.Text = "Add to sum:"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'Panel68
        '
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.ComboBox91)
        Me.Panel68.Controls.Add(Me.Label110)
        Me.Panel68.Controls.Add(Me.NumericUpDown74)
        Me.Panel68.Controls.Add(Me.CheckBox69)
        Me.Panel68.Location = New System.Drawing.Point(3, 1226)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(374, 35)
        Me.Panel68.TabIndex = 84
        Me.Panel68.Tag = "8"
        '
        'ComboBox91
        '
        Me.ComboBox91.FormattingEnabled = True
        Me.ComboBox91.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox91.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox91.Name = "ComboBox91"
        Me.ComboBox91.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox91.TabIndex = 38
        Me.ComboBox91.Tag = "8"
        Me.ComboBox91.Text = "Butterworth 6dB/Oct"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(194, 5)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(44, 13)
        Me.Label110.TabIndex = 38
        Me.Label110.Tag = "8"
        Me.Label110.Text = "X-Freq :"
        '
        'NumericUpDown74
        '
        Me.NumericUpDown74.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown74.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown74.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown74.Name = "NumericUpDown74"
    End Sub


End Class
