Partial Class CURVA
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ComboBox35
        '
        Me.ComboBox35.Tag = "9"
        Me.ComboBox35.Text = "6 dB/oct"
        '
        'NumericUpDown40
        '
        Me.NumericUpDown40.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown40.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown40.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown40.Name = "NumericUpDown40"
        Me.NumericUpDown40.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown40.TabIndex = 35
        Me.NumericUpDown40.Tag = "9"
        Me.NumericUpDown40.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox27.TabIndex = 25
        Me.CheckBox27.Tag = "9"
        Me.CheckBox27.Text = "LPF"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'ComboBox36
        '
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox36.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox36.TabIndex = 26
        Me.ComboBox36.Tag = "9"
        Me.ComboBox36.Text = "Butterworth"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Button20)
        Me.TabPage10.Controls.Add(Me.Button21)
        Me.TabPage10.Controls.Add(Me.Panel38)
        Me.TabPage10.Location = New System.Drawing.Point(4, 58)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(187, 0)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(5, 278)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(128, 23)
        Me.Button20.TabIndex = 41
        Me.Button20.Tag = "10"
        Me.Button20.Text = "Consolidate processing"
        Me.Button20.UseVisualStyleBackColor = True
        Me.Button20.Visible = False
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(153, 278)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(142, 23)
        Me.Button21.TabIndex = 40
        Me.Button21.Tag = "10"
        Me.Button21.Text = "Normalize trace"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.ComboBox67)
        Me.Panel38.Controls.Add(Me.Label70)
        Me.Panel38.Controls.Add(Me.CheckBox43)
        Me.Panel38.Controls.Add(Me.ComboBox57)
        Me.Panel38.Controls.Add(Me.CheckBox28)
        Me.Panel38.Controls.Add(Me.Panel39)
        Me.Panel38.Controls.Add(Me.Panel40)
        Me.Panel38.Controls.Add(Me.Panel41)
        Me.Panel38.Location = New System.Drawing.Point(0, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(300, 275)
        Me.Panel38.TabIndex = 28
        '
        'ComboBox67
        '
        Me.ComboBox67.FormattingEnabled = True
        Me.ComboBox67.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox67.Location = New System.Drawing.Point(217, 7)
        Me.ComboBox67.Name = "ComboBox67"
        Me.ComboBox67.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox67.TabIndex = 43
        Me.ComboBox67.Tag = "10"
        Me.ComboBox67.Text = "Normal"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(167, 10)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(44, 13)
        Me.Label70.TabIndex = 42
        Me.Label70.Tag = "1"
        Me.Label70.Text = "Polarity:"
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox43.TabIndex = 41
        Me.CheckBox43.Tag = "10"
        Me.CheckBox43.Text = "Add to sum:"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'ComboBox57
        '
        Me.ComboBox57.FormattingEnabled = True
        Me.ComboBox57.Items.AddRange(New Object() {"1"})
        Me.ComboBox57.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox57.TabIndex = 40
        Me.ComboBox57.Tag = "10"
        Me.ComboBox57.Text = "1"
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox28.TabIndex = 37
        Me.CheckBox28.Tag = "10"
        Me.CheckBox28.Text = "Active"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Label48)
        Me.Panel39.Controls.Add(Me.Label49)
        Me.Panel39.Controls.Add(Me.NumericUpDown41)
        Me.Panel39.Controls.Add(Me.NumericUpDown42)
        Me.Panel39.Location = New System.Drawing.Point(4, 199)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(291, 42)
        Me.Panel39.TabIndex = 35
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(1, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(59, 13)
        Me.Label48.TabIndex = 32
        Me.Label48.Tag = "1"
        Me.Label48.Text = "Delay (ms):"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(147, 16)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(51, 13)
        Me.Label49.TabIndex = 34
        Me.Label49.Tag = "1"
        Me.Label49.Text = "Gain (dB)"
        '
        'NumericUpDown41
        '
        Me.NumericUpDown41.DecimalPlaces = 2
        Me.NumericUpDown41.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown41.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown41.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown41.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown41.Name = "NumericUpDown41"
        Me.NumericUpDown41.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown41.TabIndex = 31
        Me.NumericUpDown41.Tag = "10"
        '
        'NumericUpDown42
        '
        Me.NumericUpDown42.DecimalPlaces = 1
        Me.NumericUpDown42.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown42.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown42.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown42.Name = "NumericUpDown42"
        Me.NumericUpDown42.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown42.TabIndex = 33
        Me.NumericUpDown42.Tag = "10"
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.Label50)
        Me.Panel40.Controls.Add(Me.ComboBox37)
        Me.Panel40.Controls.Add(Me.NumericUpDown43)
        Me.Panel40.Controls.Add(Me.CheckBox29)
        Me.Panel40.Controls.Add(Me.ComboBox38)
        Me.Panel40.Location = New System.Drawing.Point(4, 116)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(291, 77)
        Me.Panel40.TabIndex = 29
        Me.Panel40.Tag = "1"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(98, 40)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 13)
        Me.Label50.TabIndex = 38
        Me.Label50.Tag = "1"
        Me.Label50.Text = "X-Freq :"
        '
        'ComboBox37
        '
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox37.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox37.TabIndex = 28
        Me.ComboBox37.Tag = "10"
        Me.ComboBox37.Text = "6 dB/oct"
        '
        'NumericUpDown43
        '
        Me.NumericUpDown43.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown43.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown43.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown43.Name = "NumericUpDown43"
        Me.NumericUpDown43.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown43.TabIndex = 37
        Me.NumericUpDown43.Tag = "10"
        Me.NumericUpDown43.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox29.TabIndex = 25
        Me.CheckBox29.Tag = "10"
        Me.CheckBox29.Text = "HPF"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'ComboBox38
        '
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox38.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox38.TabIndex = 26
        Me.ComboBox38.Tag = "10"
        Me.ComboBox38.Text = "Butterworth"
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.Label51)
        Me.Panel41.Controls.Add(Me.ComboBox39)
        Me.Panel41.Controls.Add(Me.NumericUpDown44)
        Me.Panel41.Controls.Add(Me.CheckBox30)
        Me.Panel41.Controls.Add(Me.ComboBox40)
        Me.Panel41.Location = New System.Drawing.Point(4, 31)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(291, 79)
        Me.Panel41.TabIndex = 30
        Me.Panel41.Tag = "1"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(98, 42)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(44, 13)
        Me.Label51.TabIndex = 36
        Me.Label51.Tag = "1"
        Me.Label51.Text = "X-Freq :"
        '
        'ComboBox39
        '
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox39.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox39.TabIndex = 28
        Me.ComboBox39.Tag = "10"
        Me.ComboBox39.Text = "6 dB/oct"
        '
        'NumericUpDown44
        '
        Me.NumericUpDown44.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown44.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown44.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown44.Name = "NumericUpDown44"
        Me.NumericUpDown44.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown44.TabIndex = 35
        Me.NumericUpDown44.Tag = "10"
        Me.NumericUpDown44.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox30.TabIndex = 25
        Me.CheckBox30.Tag = "10"
        Me.CheckBox30.Text = "LPF"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'ComboBox40
        '
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox40.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox40.TabIndex = 26
        Me.ComboBox40.Tag = "10"
        Me.ComboBox40.Text = "Butterworth"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Button22)
        Me.TabPage16.Controls.Add(Me.Panel43)
        Me.TabPage16.Location = New System.Drawing.Point(4, 58)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(187, 0)
        Me.TabPage16.TabIndex = 10
        Me.TabPage16.Text = "Sum 1"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(156, 280)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(142, 23)
        Me.Button22.TabIndex = 42
        Me.Button22.Tag = "11"
        Me.Button22.Text = "Normalize trace"
        Me.Button22.UseVisualStyleBackColor = True
        Me.Button22.Visible = False
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.CheckBox_suma_estado)
        Me.Panel43.Controls.Add(Me.Panel44)
        Me.Panel43.Controls.Add(Me.Panel45)
        Me.Panel43.Controls.Add(Me.Panel46)
        Me.Panel43.Location = New System.Drawing.Point(3, 2)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(300, 275)
        Me.Panel43.TabIndex = 41
        '
        'CheckBox_suma_estado
        '
        Me.CheckBox_suma_estado.AutoSize = True
        Me.CheckBox_suma_estado.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox_suma_estado.Name = "CheckBox_suma_estado"
        Me.CheckBox_suma_estado.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox_suma_estado.TabIndex = 37
        Me.CheckBox_suma_estado.Tag = "11"
        Me.CheckBox_suma_estado.Text = "Active"
        Me.CheckBox_suma_estado.UseVisualStyleBackColor = True
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.Label57)
        Me.Panel44.Controls.Add(Me.Label58)
        Me.Panel44.Controls.Add(Me.NumericUpDown1)
        Me.Panel44.Controls.Add(Me.NumericUpDown46)
        Me.Panel44.Location = New System.Drawing.Point(4, 199)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(291, 42)
        Me.Panel44.TabIndex = 35
        Me.Panel44.Visible = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(1, 15)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(59, 13)
        Me.Label57.TabIndex = 32
        Me.Label57.Tag = "1"
        Me.Label57.Text = "Delay (ms):"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(147, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(51, 13)
        Me.Label58.TabIndex = 34
        Me.Label58.Tag = "1"
        Me.Label58.Text = "Gain (dB)"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown1.TabIndex = 31
        Me.NumericUpDown1.Tag = "11"
        '
        'NumericUpDown46
        '
        Me.NumericUpDown46.DecimalPlaces = 1
        Me.NumericUpDown46.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown46.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown46.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown46.Name = "NumericUpDown46"
        Me.NumericUpDown46.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown46.TabIndex = 33
        Me.NumericUpDown46.Tag = "11"
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label59)
        Me.Panel45.Controls.Add(Me.ComboBox44)
        Me.Panel45.Controls.Add(Me.NumericUpDown47)
        Me.Panel45.Controls.Add(Me.CheckBox32)
        Me.Panel45.Controls.Add(Me.ComboBox45)
        Me.Panel45.Location = New System.Drawing.Point(4, 116)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(291, 77)
        Me.Panel45.TabIndex = 29
        Me.Panel45.Tag = "1"
        Me.Panel45.Visible = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(98, 40)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(44, 13)
        Me.Label59.TabIndex = 38
        Me.Label59.Tag = "1"
        Me.Label59.Text = "X-Freq :"
        '
        'ComboBox44
        '
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox44.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox44.TabIndex = 28
        Me.ComboBox44.Tag = "11"
        Me.ComboBox44.Text = "6 dB/oct"
        '
        'NumericUpDown47
        '
        Me.NumericUpDown47.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown47.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown47.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown47.Name = "NumericUpDown47"
        Me.NumericUpDown47.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown47.TabIndex = 37
        Me.NumericUpDown47.Tag = "11"
        Me.NumericUpDown47.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox32.TabIndex = 25
        Me.CheckBox32.Tag = "11"
        Me.CheckBox32.Text = "HPF"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'ComboBox45
        '
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox45.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox45.TabIndex = 26
        Me.ComboBox45.Tag = "11"
        Me.ComboBox45.Text = "Butterworth"
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.Label60)
        Me.Panel46.Controls.Add(Me.ComboBox46)
        Me.Panel46.Controls.Add(Me.NumericUpDown48)
        Me.Panel46.Controls.Add(Me.CheckBox33)
        Me.Panel46.Controls.Add(Me.ComboBox47)
        Me.Panel46.Location = New System.Drawing.Point(4, 31)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(291, 79)
        Me.Panel46.TabIndex = 30
        Me.Panel46.Tag = "1"
        Me.Panel46.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(98, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 13)
        Me.Label60.TabIndex = 36
        Me.Label60.Tag = "1"
        Me.Label60.Text = "X-Freq :"
        '
        'ComboBox46
        '
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox46.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox46.TabIndex = 28
        Me.ComboBox46.Tag = "11"
        Me.ComboBox46.Text = "6 dB/oct"
        '
        'NumericUpDown48
        '
        Me.NumericUpDown48.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown48.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown48.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown48.Name = "NumericUpDown48"
        Me.NumericUpDown48.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown48.TabIndex = 35
        Me.NumericUpDown48.Tag = "11"
        Me.NumericUpDown48.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox33.TabIndex = 25
        Me.CheckBox33.Tag = "11"
        Me.CheckBox33.Text = "LPF"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'ComboBox47
        '
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox47.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox47.TabIndex = 26
        Me.ComboBox47.Tag = "11"
        Me.ComboBox47.Text = "Butterworth"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(666, 655)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 23)
        Me.Button2.TabIndex = 38
        Me.Button2.Tag = "1"
        Me.Button2.Text = "Normalize trace"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'ComboBox58
        '
        Me.ComboBox58.FormattingEnabled = True
        Me.ComboBox58.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox58.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox58.TabIndex = 39
        Me.ComboBox58.Tag = "1"
        Me.ComboBox58.Text = "Normal"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(7, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(44, 13)
        Me.Label61.TabIndex = 35
        Me.Label61.Tag = "1"
        Me.Label61.Text = "Polarity:"
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(216, 31)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox34.TabIndex = 39
        Me.CheckBox34.Tag = "1"
        Me.CheckBox34.Text = "Add to sum:"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'ComboBox48
        '
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"1"})
        Me.ComboBox48.Location = New System.Drawing.Point(304, 29)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox48.TabIndex = 37
        Me.ComboBox48.Tag = "1"
        Me.ComboBox48.Text = "1"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(7, 31)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox1.TabIndex = 37
        Me.CheckBox1.Tag = "1"
        Me.CheckBox1.Text = "Active"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.ComboBox58)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.NumericUpDown9)
        Me.Panel4.Controls.Add(Me.NumericUpDown8)
        Me.Panel4.Location = New System.Drawing.Point(3, 125)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(374, 30)
        Me.Panel4.TabIndex = 35
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(119, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Tag = "1"
        Me.Label11.Text = "Delay (ms):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(243, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Tag = "1"
        Me.Label10.Text = "Gain (dB)"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.DecimalPlaces = 2
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown9.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown9.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown9.TabIndex = 31
        Me.NumericUpDown9.Tag = "1"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.DecimalPlaces = 1
        Me.NumericUpDown8.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown8.TabIndex = 33
        Me.NumericUpDown8.Tag = "1"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.NumericUpDown11)
        Me.Panel1.Controls.Add(Me.CheckBox3)
        Me.Panel1.Location = New System.Drawing.Point(3, 87)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(374, 35)
        Me.Panel1.TabIndex = 29
        Me.Panel1.Tag = "1"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox1.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox1.TabIndex = 38
        Me.ComboBox1.Tag = "1"
        Me.ComboBox1.Text = "Butterworth 6dB/Oct"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(194, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 38
        Me.Label13.Tag = "1"
        Me.Label13.Text = "X-Freq :"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown11.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown11.TabIndex = 37
        Me.NumericUpDown11.Tag = "1"
        Me.NumericUpDown11.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox3.TabIndex = 25
        Me.CheckBox3.Tag = "1"
        Me.CheckBox3.Text = "HPF"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ComboBox68)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.NumericUpDown10)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Location = New System.Drawing.Point(3, 53)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(374, 32)
        Me.Panel2.TabIndex = 30
        Me.Panel2.Tag = "1"
        '
        'ComboBox68
        '
        Me.ComboBox68.FormattingEnabled = True
        Me.ComboBox68.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox68.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox68.Name = "ComboBox68"
        Me.ComboBox68.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox68.TabIndex = 37
        Me.ComboBox68.Tag = "1"
        Me.ComboBox68.Text = "Butterworth 6dB/Oct"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(194, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 36
        Me.Label12.Tag = "1"
        Me.Label12.Text = "X-Freq :"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown10.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown10.TabIndex = 35
        Me.NumericUpDown10.Tag = "1"
        Me.NumericUpDown10.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox2.TabIndex = 25
        Me.CheckBox2.Tag = "1"
        Me.CheckBox2.Text = "LPF"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 508)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 16)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Angle:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 485)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 16)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Freq :"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.ComboBox43)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.NumericUpDown45)
        Me.Panel3.Controls.Add(Me.Label56)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.NumericUpDown3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.NumericUpDown4)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(585, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(666, 33)
        Me.Panel3.TabIndex = 26
        '
        'ComboBox43
        '
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "12"})
        Me.ComboBox43.Location = New System.Drawing.Point(334, 6)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(46, 21)
        Me.ComboBox43.TabIndex = 17
        Me.ComboBox43.Text = "6"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(269, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "dB/Division"
        '
        'NumericUpDown45
        '
        Me.NumericUpDown45.Location = New System.Drawing.Point(211, 7)
        Me.NumericUpDown45.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown45.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown45.Name = "NumericUpDown45"
        Me.NumericUpDown45.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown45.TabIndex = 14
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(148, 9)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(57, 13)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "Offset (dB)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 20)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Graphic options"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(188, 211)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 22)
        Me.TextBox1.TabIndex = 28
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(297, 210)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 22)
        Me.TextBox2.TabIndex = 29
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(404, 210)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 22)
        Me.TextBox3.TabIndex = 30
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(513, 210)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 22)
        Me.TextBox4.TabIndex = 31
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(619, 210)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 22)
        Me.TextBox5.TabIndex = 32
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(188, 237)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 22)
        Me.TextBox6.TabIndex = 33
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(297, 236)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(80, 22)
        Me.TextBox7.TabIndex = 34
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(404, 236)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(80, 22)
        Me.TextBox8.TabIndex = 35
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(513, 236)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(80, 22)
        Me.TextBox9.TabIndex = 36
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(619, 236)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(80, 22)
        Me.TextBox10.TabIndex = 37
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(177, 211)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(10, 22)
        Me.TextBox21.TabIndex = 48
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(281, 210)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(10, 22)
        Me.TextBox22.TabIndex = 49
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(388, 210)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(10, 22)
        Me.TextBox23.TabIndex = 50
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(497, 210)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(10, 22)
        Me.TextBox24.TabIndex = 51
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(603, 210)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(10, 22)
        Me.TextBox25.TabIndex = 52
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(177, 237)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(10, 22)
        Me.TextBox26.TabIndex = 53
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(281, 237)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(10, 22)
        Me.TextBox27.TabIndex = 54
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.SystemColors.Control
    End Sub

End Class
