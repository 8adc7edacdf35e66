Partial Class CURVA
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Panel8.Controls.Add(Me.ComboBox6)
        Me.Panel8.Location = New System.Drawing.Point(4, 116)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(291, 77)
        Me.Panel8.TabIndex = 29
        Me.Panel8.Tag = "1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(98, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 38
        Me.Label18.Tag = "1"
        Me.Label18.Text = "X-Freq :"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox5.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox5.TabIndex = 28
        Me.ComboBox5.Tag = "2"
        Me.ComboBox5.Text = "6 dB/oct"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown7.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown7.TabIndex = 37
        Me.NumericUpDown7.Tag = "2"
        Me.NumericUpDown7.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox5.TabIndex = 25
        Me.CheckBox5.Tag = "2"
        Me.CheckBox5.Text = "HPF"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox6.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 26
        Me.ComboBox6.Tag = "2"
        Me.ComboBox6.Text = "Butterworth"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.ComboBox7)
        Me.Panel9.Controls.Add(Me.NumericUpDown12)
        Me.Panel9.Controls.Add(Me.CheckBox6)
        Me.Panel9.Controls.Add(Me.ComboBox8)
        Me.Panel9.Location = New System.Drawing.Point(4, 31)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(291, 79)
        Me.Panel9.TabIndex = 30
        Me.Panel9.Tag = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(98, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Tag = "1"
        Me.Label19.Text = "X-Freq :"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox7.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox7.TabIndex = 28
        Me.ComboBox7.Tag = "2"
        Me.ComboBox7.Text = "6 dB/oct"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown12.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown12.TabIndex = 35
        Me.NumericUpDown12.Tag = "2"
        Me.NumericUpDown12.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox6.TabIndex = 25
        Me.CheckBox6.Tag = "2"
        Me.CheckBox6.Text = "LPF"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox8.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox8.TabIndex = 26
        Me.ComboBox8.Tag = "2"
        Me.ComboBox8.Text = "Butterworth"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button6)
        Me.TabPage3.Controls.Add(Me.Button7)
        Me.TabPage3.Controls.Add(Me.Panel10)
        Me.TabPage3.Location = New System.Drawing.Point(4, 58)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(187, 0)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(3, 278)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(128, 23)
        Me.Button6.TabIndex = 41
        Me.Button6.Tag = "3"
        Me.Button6.Text = "Consolidate processing"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(151, 278)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(142, 23)
        Me.Button7.TabIndex = 40
        Me.Button7.Tag = "3"
        Me.Button7.Text = "Normalize trace"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.ComboBox60)
        Me.Panel10.Controls.Add(Me.Label63)
        Me.Panel10.Controls.Add(Me.CheckBox36)
        Me.Panel10.Controls.Add(Me.ComboBox50)
        Me.Panel10.Controls.Add(Me.CheckBox7)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.Panel12)
        Me.Panel10.Controls.Add(Me.Panel13)
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(300, 275)
        Me.Panel10.TabIndex = 28
        '
        'ComboBox60
        '
        Me.ComboBox60.FormattingEnabled = True
        Me.ComboBox60.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox60.Location = New System.Drawing.Point(217, 7)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox60.TabIndex = 43
        Me.ComboBox60.Tag = "3"
        Me.ComboBox60.Text = "Normal"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(167, 10)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(44, 13)
        Me.Label63.TabIndex = 42
        Me.Label63.Tag = "1"
        Me.Label63.Text = "Polarity:"
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox36.TabIndex = 41
        Me.CheckBox36.Tag = "3"
        Me.CheckBox36.Text = "Add to sum:"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'ComboBox50
        '
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"1"})
        Me.ComboBox50.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox50.TabIndex = 40
        Me.ComboBox50.Tag = "3"
        Me.ComboBox50.Text = "1"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox7.TabIndex = 37
        Me.CheckBox7.Tag = "3"
        Me.CheckBox7.Text = "Active"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label20)
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.NumericUpDown13)
        Me.Panel11.Controls.Add(Me.NumericUpDown14)
        Me.Panel11.Location = New System.Drawing.Point(4, 199)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(291, 42)
        Me.Panel11.TabIndex = 35
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(1, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 32
        Me.Label20.Tag = "1"
        Me.Label20.Text = "Delay (ms):"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(147, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 34
        Me.Label21.Tag = "1"
        Me.Label21.Text = "Gain (dB)"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 2
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown13.TabIndex = 31
        Me.NumericUpDown13.Tag = "3"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown14.TabIndex = 33
        Me.NumericUpDown14.Tag = "3"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label22)
        Me.Panel12.Controls.Add(Me.ComboBox9)
        Me.Panel12.Controls.Add(Me.NumericUpDown15)
        Me.Panel12.Controls.Add(Me.CheckBox8)
        Me.Panel12.Controls.Add(Me.ComboBox10)
        Me.Panel12.Location = New System.Drawing.Point(4, 116)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(291, 77)
        Me.Panel12.TabIndex = 29
        Me.Panel12.Tag = "1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(98, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 13)
        Me.Label22.TabIndex = 38
        Me.Label22.Tag = "1"
        Me.Label22.Text = "X-Freq :"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox9.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox9.TabIndex = 28
        Me.ComboBox9.Tag = "3"
        Me.ComboBox9.Text = "6 dB/oct"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown15.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown15.TabIndex = 37
        Me.NumericUpDown15.Tag = "3"
        Me.NumericUpDown15.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox8.TabIndex = 25
        Me.CheckBox8.Tag = "3"
        Me.CheckBox8.Text = "HPF"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox10.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox10.TabIndex = 26
        Me.ComboBox10.Tag = "3"
        Me.ComboBox10.Text = "Butterworth"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label23)
        Me.Panel13.Controls.Add(Me.ComboBox11)
        Me.Panel13.Controls.Add(Me.NumericUpDown16)
        Me.Panel13.Controls.Add(Me.CheckBox9)
        Me.Panel13.Controls.Add(Me.ComboBox12)
        Me.Panel13.Location = New System.Drawing.Point(4, 31)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(291, 79)
        Me.Panel13.TabIndex = 30
        Me.Panel13.Tag = "1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(98, 42)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Tag = "1"
        Me.Label23.Text = "X-Freq :"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox11.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox11.TabIndex = 28
        Me.ComboBox11.Tag = "3"
        Me.ComboBox11.Text = "6 dB/oct"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown16.TabIndex = 35
        Me.NumericUpDown16.Tag = "3"
        Me.NumericUpDown16.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox9.TabIndex = 25
        Me.CheckBox9.Tag = "3"
        Me.CheckBox9.Text = "LPF"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox12.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox12.TabIndex = 26
        Me.ComboBox12.Tag = "3"
        Me.ComboBox12.Text = "Butterworth"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Button9)
        Me.TabPage4.Controls.Add(Me.Panel14)
        Me.TabPage4.Location = New System.Drawing.Point(4, 58)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(187, 0)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(3, 278)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(128, 23)
        Me.Button8.TabIndex = 41
        Me.Button8.Tag = "4"
        Me.Button8.Text = "Consolidate processing"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(151, 278)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(142, 23)
        Me.Button9.TabIndex = 40
        Me.Button9.Tag = "4"
        Me.Button9.Text = "Normalize trace"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.ComboBox61)
        Me.Panel14.Controls.Add(Me.Label64)
        Me.Panel14.Controls.Add(Me.CheckBox37)
        Me.Panel14.Controls.Add(Me.ComboBox51)
        Me.Panel14.Controls.Add(Me.CheckBox10)
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.Panel16)
        Me.Panel14.Controls.Add(Me.Panel17)
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(300, 275)
        Me.Panel14.TabIndex = 28
        '
        'ComboBox61
        '
        Me.ComboBox61.FormattingEnabled = True
        Me.ComboBox61.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox61.Location = New System.Drawing.Point(216, 7)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox61.TabIndex = 43
        Me.ComboBox61.Tag = "4"
        Me.ComboBox61.Text = "Normal"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(166, 10)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(44, 13)
        Me.Label64.TabIndex = 42
        Me.Label64.Tag = "1"
        Me.Label64.Text = "Polarity:"
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox37.TabIndex = 41
        Me.CheckBox37.Tag = "4"
        Me.CheckBox37.Text = "Add to sum:"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'ComboBox51
        '
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"1"})
        Me.ComboBox51.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox51.TabIndex = 40
        Me.ComboBox51.Tag = "4"
        Me.ComboBox51.Text = "1"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox10.TabIndex = 37
        Me.CheckBox10.Tag = "4"
        Me.CheckBox10.Text = "Active"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label24)
        Me.Panel15.Controls.Add(Me.Label25)
        Me.Panel15.Controls.Add(Me.NumericUpDown17)
        Me.Panel15.Controls.Add(Me.NumericUpDown18)
        Me.Panel15.Location = New System.Drawing.Point(4, 199)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(291, 42)
        Me.Panel15.TabIndex = 35
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(1, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 13)
        Me.Label24.TabIndex = 32
        Me.Label24.Tag = "1"
        Me.Label24.Text = "Delay (ms):"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(147, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(51, 13)
        Me.Label25.TabIndex = 34
        Me.Label25.Tag = "1"
        Me.Label25.Text = "Gain (dB)"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 2
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown17.TabIndex = 31
        Me.NumericUpDown17.Tag = "4"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown18.TabIndex = 33
        Me.NumericUpDown18.Tag = "4"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label26)
        Me.Panel16.Controls.Add(Me.ComboBox13)
        Me.Panel16.Controls.Add(Me.NumericUpDown19)
        Me.Panel16.Controls.Add(Me.CheckBox11)
        Me.Panel16.Controls.Add(Me.ComboBox14)
        Me.Panel16.Location = New System.Drawing.Point(4, 116)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(291, 77)
        Me.Panel16.TabIndex = 29
        Me.Panel16.Tag = "1"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(98, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Tag = "1"
        Me.Label26.Text = "X-Freq :"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox13.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox13.TabIndex = 28
        Me.ComboBox13.Tag = "4"
        Me.ComboBox13.Text = "6 dB/oct"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown19.TabIndex = 37
        Me.NumericUpDown19.Tag = "4"
        Me.NumericUpDown19.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox11.TabIndex = 25
        Me.CheckBox11.Tag = "4"
        Me.CheckBox11.Text = "HPF"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox14.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox14.TabIndex = 26
        Me.ComboBox14.Tag = "4"
        Me.ComboBox14.Text = "Butterworth"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Controls.Add(Me.ComboBox15)
        Me.Panel17.Controls.Add(Me.NumericUpDown20)
        Me.Panel17.Controls.Add(Me.CheckBox12)
        Me.Panel17.Controls.Add(Me.ComboBox16)
        Me.Panel17.Location = New System.Drawing.Point(4, 31)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(291, 79)
        Me.Panel17.TabIndex = 30
        Me.Panel17.Tag = "1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(98, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 13)
        Me.Label27.TabIndex = 36
        Me.Label27.Tag = "1"
        Me.Label27.Text = "X-Freq :"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox15.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox15.TabIndex = 28
        Me.ComboBox15.Tag = "4"
        Me.ComboBox15.Text = "6 dB/oct"
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown20.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown20.TabIndex = 35
        Me.NumericUpDown20.Tag = "4"
        Me.NumericUpDown20.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox12.TabIndex = 25
        Me.CheckBox12.Tag = "4"
        Me.CheckBox12.Text = "LPF"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox16.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox16.TabIndex = 26
        Me.ComboBox16.Tag = "4"
        Me.ComboBox16.Text = "Butterworth"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button10)
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Controls.Add(Me.Panel18)
        Me.TabPage5.Location = New System.Drawing.Point(4, 58)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(187, 0)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(4, 278)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(128, 23)
        Me.Button10.TabIndex = 41
        Me.Button10.Tag = "5"
        Me.Button10.Text = "Consolidate processing"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(152, 278)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(142, 23)
        Me.Button11.TabIndex = 40
        Me.Button11.Tag = "5"
        Me.Button11.Text = "Normalize trace"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.ComboBox62)
        Me.Panel18.Controls.Add(Me.Label65)
        Me.Panel18.Controls.Add(Me.CheckBox38)
        Me.Panel18.Controls.Add(Me.ComboBox52)
        Me.Panel18.Controls.Add(Me.CheckBox13)
        Me.Panel18.Controls.Add(Me.Panel19)
        Me.Panel18.Controls.Add(Me.Panel20)
        Me.Panel18.Controls.Add(Me.Panel21)
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(300, 275)
        Me.Panel18.TabIndex = 28
        '
        'ComboBox62
        '
        Me.ComboBox62.FormattingEnabled = True
        Me.ComboBox62.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox62.Location = New System.Drawing.Point(216, 7)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox62.TabIndex = 43
        Me.ComboBox62.Tag = "5"
        Me.ComboBox62.Text = "Normal"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(166, 10)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(44, 13)
        Me.Label65.TabIndex = 42
        Me.Label65.Tag = "1"
        Me.Label65.Text = "Polarity:"
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox38.TabIndex = 41
        Me.CheckBox38.Tag = "5"
        Me.CheckBox38.Text = "Add to sum:"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'ComboBox52
        '
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"1"})
        Me.ComboBox52.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox52.TabIndex = 40
        Me.ComboBox52.Tag = "5"
        Me.ComboBox52.Text = "1"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox13.TabIndex = 37
        Me.CheckBox13.Tag = "5"
        Me.CheckBox13.Text = "Active"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label28)
        Me.Panel19.Controls.Add(Me.Label29)
        Me.Panel19.Controls.Add(Me.NumericUpDown21)
        Me.Panel19.Controls.Add(Me.NumericUpDown22)
        Me.Panel19.Location = New System.Drawing.Point(4, 199)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(291, 42)
        Me.Panel19.TabIndex = 35
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(1, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 13)
        Me.Label28.TabIndex = 32
        Me.Label28.Tag = "1"
        Me.Label28.Text = "Delay (ms):"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(147, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 13)
        Me.Label29.TabIndex = 34
        Me.Label29.Tag = "1"
        Me.Label29.Text = "Gain (dB)"
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 2
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown21.TabIndex = 31
        Me.NumericUpDown21.Tag = "5"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.DecimalPlaces = 1
        Me.NumericUpDown22.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown22.TabIndex = 33
        Me.NumericUpDown22.Tag = "5"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label30)
        Me.Panel20.Controls.Add(Me.ComboBox17)
        Me.Panel20.Controls.Add(Me.NumericUpDown23)
        Me.Panel20.Controls.Add(Me.CheckBox14)
        Me.Panel20.Controls.Add(Me.ComboBox18)
        Me.Panel20.Location = New System.Drawing.Point(4, 116)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(291, 77)
        Me.Panel20.TabIndex = 29
        Me.Panel20.Tag = "1"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(98, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 13)
        Me.Label30.TabIndex = 38
        Me.Label30.Tag = "1"
        Me.Label30.Text = "X-Freq :"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox17.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox17.TabIndex = 28
        Me.ComboBox17.Tag = "5"
        Me.ComboBox17.Text = "6 dB/oct"
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown23.TabIndex = 37
        Me.NumericUpDown23.Tag = "5"
        Me.NumericUpDown23.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox14.TabIndex = 25
        Me.CheckBox14.Tag = "5"
        Me.CheckBox14.Text = "HPF"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox18.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox18.TabIndex = 26
        Me.ComboBox18.Tag = "5"
        Me.ComboBox18.Text = "Butterworth"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label31)
        Me.Panel21.Controls.Add(Me.ComboBox19)
        Me.Panel21.Controls.Add(Me.NumericUpDown24)
        Me.Panel21.Controls.Add(Me.CheckBox15)
        Me.Panel21.Controls.Add(Me.ComboBox20)
        Me.Panel21.Location = New System.Drawing.Point(4, 31)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(291, 79)
        Me.Panel21.TabIndex = 30
        Me.Panel21.Tag = "1"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(98, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 13)
        Me.Label31.TabIndex = 36
        Me.Label31.Tag = "1"
        Me.Label31.Text = "X-Freq :"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox19.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox19.TabIndex = 28
        Me.ComboBox19.Tag = "5"
        Me.ComboBox19.Text = "6 dB/oct"
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown24.TabIndex = 35
        Me.NumericUpDown24.Tag = "5"
        Me.NumericUpDown24.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox15.TabIndex = 25
        Me.CheckBox15.Tag = "5"
        Me.CheckBox15.Text = "LPF"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'ComboBox20
        '
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox20.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox20.TabIndex = 26
        Me.ComboBox20.Tag = "5"
        Me.ComboBox20.Text = "Butterworth"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button12)
        Me.TabPage6.Controls.Add(Me.Button13)
        Me.TabPage6.Controls.Add(Me.Panel22)
        Me.TabPage6.Location = New System.Drawing.Point(4, 58)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(187, 0)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(4, 278)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(128, 23)
        Me.Button12.TabIndex = 41
        Me.Button12.Tag = "6"
        Me.Button12.Text = "Consolidate processing"
        Me.Button12.UseVisualStyleBackColor = True
        Me.Button12.Visible = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(152, 278)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(142, 23)
        Me.Button13.TabIndex = 40
        Me.Button13.Tag = "6"
        Me.Button13.Text = "Normalize trace"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.ComboBox63)
        Me.Panel22.Controls.Add(Me.Label66)
        Me.Panel22.Controls.Add(Me.CheckBox39)
        Me.Panel22.Controls.Add(Me.ComboBox53)
        Me.Panel22.Controls.Add(Me.CheckBox16)
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Controls.Add(Me.Panel24)
        Me.Panel22.Controls.Add(Me.Panel25)
        Me.Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(300, 275)
        Me.Panel22.TabIndex = 28
        '
        'ComboBox63
        '
        Me.ComboBox63.FormattingEnabled = True
        Me.ComboBox63.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox63.Location = New System.Drawing.Point(216, 7)
        Me.ComboBox63.Name = "ComboBox63"
        Me.ComboBox63.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox63.TabIndex = 43
        Me.ComboBox63.Tag = "6"
        Me.ComboBox63.Text = "Normal"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(166, 10)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(44, 13)
    End Sub

End Class
