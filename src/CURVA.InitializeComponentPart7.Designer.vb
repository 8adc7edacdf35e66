Partial Class CURVA
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CURVA))
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown59.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown59.Name = "NumericUpDown59"
        Me.NumericUpDown59.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown59.TabIndex = 31
        Me.NumericUpDown59.Tag = "4"
        '
        'NumericUpDown60
        '
        Me.NumericUpDown60.DecimalPlaces = 1
        Me.NumericUpDown60.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown60.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown60.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown60.Name = "NumericUpDown60"
        Me.NumericUpDown60.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown60.TabIndex = 33
        Me.NumericUpDown60.Tag = "4"
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Location = New System.Drawing.Point(7, 523)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox54.TabIndex = 59
        Me.CheckBox54.Tag = "4"
        Me.CheckBox54.Text = "Active"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(4, 337)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(57, 16)
        Me.Label78.TabIndex = 54
        Me.Label78.Tag = "1"
        Me.Label78.Text = "Trace 3:"
        '
        'Panel52
        '
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.ComboBox70)
        Me.Panel52.Controls.Add(Me.Label79)
        Me.Panel52.Controls.Add(Me.NumericUpDown53)
        Me.Panel52.Controls.Add(Me.CheckBox47)
        Me.Panel52.Location = New System.Drawing.Point(3, 381)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(374, 32)
        Me.Panel52.TabIndex = 49
        Me.Panel52.Tag = "3"
        '
        'ComboBox70
        '
        Me.ComboBox70.FormattingEnabled = True
        Me.ComboBox70.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox70.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox70.Name = "ComboBox70"
        Me.ComboBox70.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox70.TabIndex = 37
        Me.ComboBox70.Tag = "3"
        Me.ComboBox70.Text = "Butterworth 6dB/Oct"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(194, 6)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(44, 13)
        Me.Label79.TabIndex = 36
        Me.Label79.Tag = "3"
        Me.Label79.Text = "X-Freq :"
        '
        'NumericUpDown53
        '
        Me.NumericUpDown53.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown53.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown53.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown53.Name = "NumericUpDown53"
        Me.NumericUpDown53.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown53.TabIndex = 35
        Me.NumericUpDown53.Tag = "3"
        Me.NumericUpDown53.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox47.TabIndex = 25
        Me.CheckBox47.Tag = "3"
        Me.CheckBox47.Text = "LPF"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Location = New System.Drawing.Point(216, 359)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox48.TabIndex = 53
        Me.CheckBox48.Tag = "3"
        Me.CheckBox48.Text = "Add to sum:"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.ComboBox71)
        Me.Panel53.Controls.Add(Me.Label80)
        Me.Panel53.Controls.Add(Me.NumericUpDown54)
        Me.Panel53.Controls.Add(Me.CheckBox49)
        Me.Panel53.Location = New System.Drawing.Point(3, 415)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(374, 35)
        Me.Panel53.TabIndex = 48
        Me.Panel53.Tag = "3"
        '
        'ComboBox71
        '
        Me.ComboBox71.FormattingEnabled = True
        Me.ComboBox71.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox71.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox71.Name = "ComboBox71"
        Me.ComboBox71.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox71.TabIndex = 38
        Me.ComboBox71.Tag = "3"
        Me.ComboBox71.Text = "Butterworth 6dB/Oct"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(194, 5)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(44, 13)
        Me.Label80.TabIndex = 38
        Me.Label80.Tag = "3"
        Me.Label80.Text = "X-Freq :"
        '
        'NumericUpDown54
        '
        Me.NumericUpDown54.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown54.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown54.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown54.Name = "NumericUpDown54"
        Me.NumericUpDown54.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown54.TabIndex = 37
        Me.NumericUpDown54.Tag = "3"
        Me.NumericUpDown54.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox49.TabIndex = 25
        Me.CheckBox49.Tag = "3"
        Me.CheckBox49.Text = "HPF"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'ComboBox72
        '
        Me.ComboBox72.FormattingEnabled = True
        Me.ComboBox72.Items.AddRange(New Object() {"1"})
        Me.ComboBox72.Location = New System.Drawing.Point(304, 357)
        Me.ComboBox72.Name = "ComboBox72"
        Me.ComboBox72.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox72.TabIndex = 51
        Me.ComboBox72.Tag = "1"
        Me.ComboBox72.Text = "1"
        '
        'Panel54
        '
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.Label81)
        Me.Panel54.Controls.Add(Me.ComboBox73)
        Me.Panel54.Controls.Add(Me.Label82)
        Me.Panel54.Controls.Add(Me.Label83)
        Me.Panel54.Controls.Add(Me.NumericUpDown55)
        Me.Panel54.Controls.Add(Me.NumericUpDown56)
        Me.Panel54.Location = New System.Drawing.Point(3, 453)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(374, 30)
        Me.Panel54.TabIndex = 50
        Me.Panel54.Tag = "3"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(119, 5)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(59, 13)
        Me.Label81.TabIndex = 32
        Me.Label81.Tag = "3"
        Me.Label81.Text = "Delay (ms):"
        '
        'ComboBox73
        '
        Me.ComboBox73.FormattingEnabled = True
        Me.ComboBox73.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox73.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox73.Name = "ComboBox73"
        Me.ComboBox73.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox73.TabIndex = 39
        Me.ComboBox73.Tag = "3"
        Me.ComboBox73.Text = "Normal"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(7, 6)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(44, 13)
        Me.Label82.TabIndex = 35
        Me.Label82.Tag = "3"
        Me.Label82.Text = "Polarity:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(243, 5)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(51, 13)
        Me.Label83.TabIndex = 34
        Me.Label83.Tag = "3"
        Me.Label83.Text = "Gain (dB)"
        '
        'NumericUpDown55
        '
        Me.NumericUpDown55.DecimalPlaces = 2
        Me.NumericUpDown55.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown55.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown55.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown55.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown55.Name = "NumericUpDown55"
        Me.NumericUpDown55.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown55.TabIndex = 31
        Me.NumericUpDown55.Tag = "3"
        '
        'NumericUpDown56
        '
        Me.NumericUpDown56.DecimalPlaces = 1
        Me.NumericUpDown56.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown56.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown56.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown56.Name = "NumericUpDown56"
        Me.NumericUpDown56.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown56.TabIndex = 33
        Me.NumericUpDown56.Tag = "3"
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(7, 359)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox50.TabIndex = 52
        Me.CheckBox50.Tag = "3"
        Me.CheckBox50.Text = "Active"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(4, 174)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(57, 16)
        Me.Label72.TabIndex = 47
        Me.Label72.Tag = "2"
        Me.Label72.Text = "Trace 2:"
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.ComboBox2)
        Me.Panel49.Controls.Add(Me.Label73)
        Me.Panel49.Controls.Add(Me.NumericUpDown49)
        Me.Panel49.Controls.Add(Me.CheckBox31)
        Me.Panel49.Location = New System.Drawing.Point(3, 218)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(374, 32)
        Me.Panel49.TabIndex = 42
        Me.Panel49.Tag = "2"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox2.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox2.TabIndex = 37
        Me.ComboBox2.Tag = "2"
        Me.ComboBox2.Text = "Butterworth 6dB/Oct"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(194, 6)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(44, 13)
        Me.Label73.TabIndex = 36
        Me.Label73.Tag = "1"
        Me.Label73.Text = "X-Freq :"
        '
        'NumericUpDown49
        '
        Me.NumericUpDown49.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown49.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown49.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown49.Name = "NumericUpDown49"
        Me.NumericUpDown49.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown49.TabIndex = 35
        Me.NumericUpDown49.Tag = "2"
        Me.NumericUpDown49.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox31.TabIndex = 25
        Me.CheckBox31.Tag = "2"
        Me.CheckBox31.Text = "LPF"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Location = New System.Drawing.Point(216, 196)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox44.TabIndex = 46
        Me.CheckBox44.Tag = "2"
        Me.CheckBox44.Text = "Add to sum:"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Panel50
        '
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.ComboBox3)
        Me.Panel50.Controls.Add(Me.Label74)
        Me.Panel50.Controls.Add(Me.NumericUpDown50)
        Me.Panel50.Controls.Add(Me.CheckBox45)
        Me.Panel50.Location = New System.Drawing.Point(3, 252)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(374, 35)
        Me.Panel50.TabIndex = 41
        Me.Panel50.Tag = "2"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox3.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox3.TabIndex = 38
        Me.ComboBox3.Tag = "2"
        Me.ComboBox3.Text = "Butterworth 6dB/Oct"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(194, 5)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(44, 13)
        Me.Label74.TabIndex = 38
        Me.Label74.Tag = "1"
        Me.Label74.Text = "X-Freq :"
        '
        'NumericUpDown50
        '
        Me.NumericUpDown50.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown50.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown50.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown50.Name = "NumericUpDown50"
        Me.NumericUpDown50.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown50.TabIndex = 37
        Me.NumericUpDown50.Tag = "2"
        Me.NumericUpDown50.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox45.TabIndex = 25
        Me.CheckBox45.Tag = "2"
        Me.CheckBox45.Text = "HPF"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"1"})
        Me.ComboBox4.Location = New System.Drawing.Point(304, 194)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox4.TabIndex = 44
        Me.ComboBox4.Tag = "2"
        Me.ComboBox4.Text = "1"
        '
        'Panel51
        '
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.Label75)
        Me.Panel51.Controls.Add(Me.ComboBox69)
        Me.Panel51.Controls.Add(Me.Label76)
        Me.Panel51.Controls.Add(Me.Label77)
        Me.Panel51.Controls.Add(Me.NumericUpDown51)
        Me.Panel51.Controls.Add(Me.NumericUpDown52)
        Me.Panel51.Location = New System.Drawing.Point(3, 290)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(374, 30)
        Me.Panel51.TabIndex = 43
        Me.Panel51.Tag = "2"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(119, 5)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(59, 13)
        Me.Label75.TabIndex = 32
        Me.Label75.Tag = "1"
        Me.Label75.Text = "Delay (ms):"
        '
        'ComboBox69
        '
        Me.ComboBox69.FormattingEnabled = True
        Me.ComboBox69.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox69.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox69.Name = "ComboBox69"
        Me.ComboBox69.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox69.TabIndex = 39
        Me.ComboBox69.Tag = "2"
        Me.ComboBox69.Text = "Normal"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(7, 6)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(44, 13)
        Me.Label76.TabIndex = 35
        Me.Label76.Tag = "1"
        Me.Label76.Text = "Polarity:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(243, 5)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(51, 13)
        Me.Label77.TabIndex = 34
        Me.Label77.Tag = "1"
        Me.Label77.Text = "Gain (dB)"
        '
        'NumericUpDown51
        '
        Me.NumericUpDown51.DecimalPlaces = 2
        Me.NumericUpDown51.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown51.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown51.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown51.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown51.Name = "NumericUpDown51"
        Me.NumericUpDown51.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown51.TabIndex = 31
        Me.NumericUpDown51.Tag = "2"
        '
        'NumericUpDown52
        '
        Me.NumericUpDown52.DecimalPlaces = 1
        Me.NumericUpDown52.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown52.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown52.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown52.Name = "NumericUpDown52"
        Me.NumericUpDown52.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown52.TabIndex = 33
        Me.NumericUpDown52.Tag = "2"
        '
        'CheckBox46
        '
        Me.CheckBox46.AutoSize = True
        Me.CheckBox46.Location = New System.Drawing.Point(7, 196)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox46.TabIndex = 45
        Me.CheckBox46.Tag = "2"
        Me.CheckBox46.Text = "Active"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(4, 9)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(57, 16)
        Me.Label71.TabIndex = 40
        Me.Label71.Tag = "1"
        Me.Label71.Text = "Trace 1:"
        '
        'TextBox46
        '
        Me.TextBox46.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(707, 505)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(10, 22)
        Me.TextBox46.TabIndex = 87
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(707, 478)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(10, 22)
        Me.TextBox47.TabIndex = 86
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(723, 504)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(80, 22)
        Me.TextBox48.TabIndex = 85
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(723, 209)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(80, 22)
        Me.TextBox49.TabIndex = 80
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(723, 478)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(80, 22)
        Me.TextBox50.TabIndex = 84
        '
        'TextBox51
        '
        Me.TextBox51.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(723, 235)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(80, 22)
        Me.TextBox51.TabIndex = 81
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(707, 236)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(10, 22)
        Me.TextBox52.TabIndex = 83
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(707, 209)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(10, 22)
        Me.TextBox53.TabIndex = 82
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Panel77)
        Me.Panel42.Controls.Add(Me.Label53)
        Me.Panel42.Controls.Add(Me.Label52)
        Me.Panel42.Controls.Add(Me.ComboBox42)
        Me.Panel42.Controls.Add(Me.Label9)
        Me.Panel42.Controls.Add(Me.Label7)
        Me.Panel42.Controls.Add(Me.ComboBox41)
        Me.Panel42.Controls.Add(Me.Button1)
        Me.Panel42.Location = New System.Drawing.Point(6, 571)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(654, 86)
        Me.Panel42.TabIndex = 78
        '
        'Panel77
        '
        Me.Panel77.Controls.Add(Me.TextBox59)
        Me.Panel77.Controls.Add(Me.Label131)
        Me.Panel77.Location = New System.Drawing.Point(116, 36)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(200, 33)
        Me.Panel77.TabIndex = 106
        Me.Panel77.Visible = False
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(149, 3)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(36, 22)
        Me.TextBox59.TabIndex = 59
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(4, 8)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(139, 13)
        Me.Label131.TabIndex = 39
        Me.Label131.Tag = "1"
        Me.Label131.Text = "nº of lines to ignore (header)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(389, 62)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(255, 13)
        Me.Label53.TabIndex = 38
        Me.Label53.Tag = "1"
        Me.Label53.Text = "Before importing read the instructions at the help tab."
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(315, 12)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(23, 13)
        Me.Label52.TabIndex = 37
        Me.Label52.Tag = "1"
        Me.Label52.Text = "To:"
        '
        'ComboBox42
        '
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"Trace 1", "Trace 2", "Trace 3", "Trace 4", "Trace 5", "Trace 6", "Trace 7", "Trace 8", "Trace 9", "Trace 10"})
        Me.ComboBox42.Location = New System.Drawing.Point(354, 9)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox42.TabIndex = 36
        Me.ComboBox42.Text = "Choose Trace nº"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(119, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Tag = "1"
        Me.Label9.Text = "From:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 16)
        Me.Label7.TabIndex = 35
        Me.Label7.Tag = "1"
        Me.Label7.Text = "Import Trace"
        '
        'ComboBox41
        '
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"Sat-Live txt", "CSV File", "Smaart 7 txt", "Custom txt file"})
        Me.ComboBox41.Location = New System.Drawing.Point(158, 9)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox41.TabIndex = 1
        Me.ComboBox41.Text = "Choose Software"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(502, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(142, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Import"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(800, 200)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(3, 270)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(800, 200)
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.WebBrowser1)
        Me.TabPage12.Location = New System.Drawing.Point(4, 27)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1245, 681)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "News"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1239, 675)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://news.example/noticias_grande_freq_explorer.html", System.UriKind.Absolute)
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.TextBox45)
        Me.TabPage13.Controls.Add(Me.TabControl3)
        Me.TabPage13.Controls.Add(Me.TextBox43)
        Me.TabPage13.Location = New System.Drawing.Point(4, 27)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(1245, 681)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Help"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(862, 155)
        Me.TextBox45.Multiline = True
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(237, 257)
        Me.TextBox45.TabIndex = 5
        Me.TextBox45.Text = resources.GetString("TextBox45.Text")
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Location = New System.Drawing.Point(6, 133)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(850, 563)
        Me.TabControl3.TabIndex = 4
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.TextBox42)
        Me.TabPage14.Controls.Add(Me.PictureBox3)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(787, 537)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "Smaart 7 users"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(6, 6)
        Me.TextBox42.Multiline = True
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(306, 169)
        Me.TextBox42.TabIndex = 1
        Me.TextBox42.Text = resources.GetString("TextBox42.Text")
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.capt_smaart
        Me.PictureBox3.Location = New System.Drawing.Point(6, 181)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(770, 337)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Label55)
        Me.TabPage15.Controls.Add(Me.Label54)
        Me.TabPage15.Controls.Add(Me.TextBox44)
        Me.TabPage15.Controls.Add(Me.PictureBox5)
        Me.TabPage15.Controls.Add(Me.PictureBox4)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(842, 537)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "txt importing"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(472, 168)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(76, 13)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "Without phase"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(6, 168)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(61, 13)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "With phase"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(3, 6)
        Me.TextBox44.Multiline = True
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(306, 131)
        Me.TextBox44.TabIndex = 2
        Me.TextBox44.Text = resources.GetString("TextBox44.Text")
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.formato_para_texto_planosinfase
        Me.PictureBox5.Location = New System.Drawing.Point(475, 184)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(362, 292)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.formato_para_texto_plano
        Me.PictureBox4.Location = New System.Drawing.Point(6, 184)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(452, 292)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.TextBox54)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(842, 537)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "CSV Files"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(3, 3)
        Me.TextBox54.Multiline = True
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(306, 42)
        Me.TextBox54.TabIndex = 1
        Me.TextBox54.Text = "Currently importing only magnitude csv. Soon will be able to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "impor" & _
            "t impulse csv."
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(6, 4)
        Me.TextBox43.Multiline = True
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(288, 123)
        Me.TextBox43.TabIndex = 3
        Me.TextBox43.Text = resources.GetString("TextBox43.Text")
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.Label126)
        Me.TabPage18.Controls.Add(Me.Panel76)
        Me.TabPage18.Location = New System.Drawing.Point(4, 27)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(1245, 681)
        Me.TabPage18.TabIndex = 3
        Me.TabPage18.Text = "dev use"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(5, 13)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(154, 13)
        Me.Label126.TabIndex = 16
        Me.Label126.Text = "This page is for developers use"
        '
        'Panel76
        '
        Me.Panel76.Controls.Add(Me.TextBox60)
        Me.Panel76.Controls.Add(Me.Label132)
        Me.Panel76.Controls.Add(Me.Button28)
        Me.Panel76.Controls.Add(Me.TextBox58)
        Me.Panel76.Controls.Add(Me.TextBox57)
        Me.Panel76.Controls.Add(Me.Label130)
        Me.Panel76.Controls.Add(Me.TextBox56)
        Me.Panel76.Controls.Add(Me.Label129)
        Me.Panel76.Controls.Add(Me.Label128)
        Me.Panel76.Controls.Add(Me.Label127)
        Me.Panel76.Controls.Add(Me.TextBox55)
        Me.Panel76.Location = New System.Drawing.Point(5, 38)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(1117, 579)
        Me.Panel76.TabIndex = 0
        Me.Panel76.Visible = False
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(608, 65)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(63, 20)
        Me.TextBox60.TabIndex = 26
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(478, 68)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(133, 13)
        Me.Label132.TabIndex = 25
        Me.Label132.Text = "corresponde a angulo real:"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(22, 104)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(115, 23)
        Me.Button28.TabIndex = 24
        Me.Button28.Text = "Generar"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(760, 131)
        Me.TextBox58.Multiline = True
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox58.Size = New System.Drawing.Size(334, 269)
        Me.TextBox58.TabIndex = 23
        Me.TextBox58.Text = "Esta forma de trabajo supone que tenemos 1 respuesta de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "frecuencia para cada á" & _
            "ngulo considerado."
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(409, 65)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(63, 20)
        Me.TextBox57.TabIndex = 22
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(296, 68)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(108, 13)
        Me.Label130.TabIndex = 21
        Me.Label130.Text = "NUMERO de angulo "
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(135, 65)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(136, 20)
        Me.TextBox56.TabIndex = 20
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(22, 68)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(115, 13)
        Me.Label129.TabIndex = 19
        Me.Label129.Text = "nombre modelo en ddt:"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(19, 39)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(199, 13)
        Me.Label128.TabIndex = 18
        Me.Label128.Text = "se tomará siempre en cuenta la curva n1"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(19, 11)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(686, 13)
        Me.Label127.TabIndex = 17
        Me.Label127.Text = "Para pasar a formato ddt cajas medidas en casa. Es importante considerar el paso," & _
            " o sea el angulo utilizado... 0º 0   5º 1   10º 2 ..... xº  => (x-1)*5"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(22, 131)
        Me.TextBox55.Multiline = True
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox55.Size = New System.Drawing.Size(732, 431)
        Me.TextBox55.TabIndex = 0
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(65, 3)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(514, 56)
        Me.WebBrowser2.TabIndex = 79
        Me.WebBrowser2.Url = New System.Uri("http://news.example/noticias_virtualfft.html", System.UriKind.Absolute)
        '
        'importa_curva
        '
        Me.importa_curva.FileName = "OpenFileDialog1"
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.SystemColors.Control
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel47.Controls.Add(Me.Button46)
        Me.Panel47.Controls.Add(Me.Button91)
        Me.Panel47.Controls.Add(Me.Button92)
        Me.Panel47.Controls.Add(Me.Button93)
        Me.Panel47.Controls.Add(Me.Button56)
        Me.Panel47.Controls.Add(Me.Button55)
        Me.Panel47.Controls.Add(Me.Button54)
        Me.Panel47.Controls.Add(Me.Button23)
        Me.Panel47.Controls.Add(Me.autos)
        Me.Panel47.Controls.Add(Me.Button25)
        Me.Panel47.Controls.Add(Me.Button26)
        Me.Panel47.Controls.Add(Me.medirdistancia_boton)
        Me.Panel47.Controls.Add(Me.Button27)
        Me.Panel47.Controls.Add(Me.dibujoactivado_boton)
        Me.Panel47.Controls.Add(Me.borrar_todas_lineas_boton)
        Me.Panel47.Controls.Add(Me.borrar_boton)
        Me.Panel47.Location = New System.Drawing.Point(3, 3)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(61, 33)
        Me.Panel47.TabIndex = 590
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.SystemColors.Control
        Me.Button46.Location = New System.Drawing.Point(437, 4)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(126, 25)
        Me.Button46.TabIndex = 1105
        Me.Button46.Tag = "3"
        Me.Button46.Text = "Current units : Meters"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.SystemColors.Control
        Me.Button91.Location = New System.Drawing.Point(406, 4)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(25, 25)
        Me.Button91.TabIndex = 1104
        Me.Button91.Tag = "3"
        Me.Button91.Text = "F"
        Me.Button91.UseVisualStyleBackColor = False
    End Sub

End Class
