Partial Class CURVA
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'NumericUpDown74
        '
        Me.NumericUpDown74.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown74.TabIndex = 37
        Me.NumericUpDown74.Tag = "8"
        Me.NumericUpDown74.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox69.TabIndex = 25
        Me.CheckBox69.Tag = "8"
        Me.CheckBox69.Text = "HPF"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'ComboBox92
        '
        Me.ComboBox92.FormattingEnabled = True
        Me.ComboBox92.Items.AddRange(New Object() {"1"})
        Me.ComboBox92.Location = New System.Drawing.Point(304, 1168)
        Me.ComboBox92.Name = "ComboBox92"
        Me.ComboBox92.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox92.TabIndex = 87
        Me.ComboBox92.Tag = "8"
        Me.ComboBox92.Text = "1"
        '
        'Panel69
        '
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.Label111)
        Me.Panel69.Controls.Add(Me.ComboBox93)
        Me.Panel69.Controls.Add(Me.Label112)
        Me.Panel69.Controls.Add(Me.Label113)
        Me.Panel69.Controls.Add(Me.NumericUpDown75)
        Me.Panel69.Controls.Add(Me.NumericUpDown76)
        Me.Panel69.Location = New System.Drawing.Point(3, 1264)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(374, 30)
        Me.Panel69.TabIndex = 86
        Me.Panel69.Tag = "8"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(119, 5)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(59, 13)
        Me.Label111.TabIndex = 32
        Me.Label111.Tag = "8"
        Me.Label111.Text = "Delay (ms):"
        '
        'ComboBox93
        '
        Me.ComboBox93.FormattingEnabled = True
        Me.ComboBox93.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox93.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox93.Name = "ComboBox93"
        Me.ComboBox93.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox93.TabIndex = 39
        Me.ComboBox93.Tag = "8"
        Me.ComboBox93.Text = "Normal"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(7, 6)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(44, 13)
        Me.Label112.TabIndex = 35
        Me.Label112.Tag = "8"
        Me.Label112.Text = "Polarity:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(243, 5)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(51, 13)
        Me.Label113.TabIndex = 34
        Me.Label113.Tag = "8"
        Me.Label113.Text = "Gain (dB)"
        '
        'NumericUpDown75
        '
        Me.NumericUpDown75.DecimalPlaces = 2
        Me.NumericUpDown75.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown75.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown75.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown75.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown75.Name = "NumericUpDown75"
        Me.NumericUpDown75.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown75.TabIndex = 31
        Me.NumericUpDown75.Tag = "8"
        '
        'NumericUpDown76
        '
        Me.NumericUpDown76.DecimalPlaces = 1
        Me.NumericUpDown76.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown76.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown76.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown76.Name = "NumericUpDown76"
        Me.NumericUpDown76.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown76.TabIndex = 33
        Me.NumericUpDown76.Tag = "8"
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.Location = New System.Drawing.Point(7, 1170)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox70.TabIndex = 88
        Me.CheckBox70.Tag = "8"
        Me.CheckBox70.Text = "Active"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(4, 985)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(57, 16)
        Me.Label102.TabIndex = 83
        Me.Label102.Tag = "1"
        Me.Label102.Text = "Trace 7:"
        '
        'Panel64
        '
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.ComboBox86)
        Me.Panel64.Controls.Add(Me.Label103)
        Me.Panel64.Controls.Add(Me.NumericUpDown69)
        Me.Panel64.Controls.Add(Me.CheckBox63)
        Me.Panel64.Location = New System.Drawing.Point(3, 1029)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(374, 32)
        Me.Panel64.TabIndex = 78
        Me.Panel64.Tag = "7"
        '
        'ComboBox86
        '
        Me.ComboBox86.FormattingEnabled = True
        Me.ComboBox86.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox86.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox86.Name = "ComboBox86"
        Me.ComboBox86.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox86.TabIndex = 37
        Me.ComboBox86.Tag = "7"
        Me.ComboBox86.Text = "Butterworth 6dB/Oct"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(194, 6)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(44, 13)
        Me.Label103.TabIndex = 36
        Me.Label103.Tag = "7"
        Me.Label103.Text = "X-Freq :"
        '
        'NumericUpDown69
        '
        Me.NumericUpDown69.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown69.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown69.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown69.Name = "NumericUpDown69"
        Me.NumericUpDown69.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown69.TabIndex = 35
        Me.NumericUpDown69.Tag = "7"
        Me.NumericUpDown69.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox63.TabIndex = 25
        Me.CheckBox63.Tag = "7"
        Me.CheckBox63.Text = "LPF"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Location = New System.Drawing.Point(216, 1007)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox64.TabIndex = 82
        Me.CheckBox64.Tag = "7"
        Me.CheckBox64.Text = "Add to sum:"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'Panel65
        '
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.ComboBox87)
        Me.Panel65.Controls.Add(Me.Label104)
        Me.Panel65.Controls.Add(Me.NumericUpDown70)
        Me.Panel65.Controls.Add(Me.CheckBox65)
        Me.Panel65.Location = New System.Drawing.Point(3, 1063)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(374, 35)
        Me.Panel65.TabIndex = 77
        Me.Panel65.Tag = "7"
        '
        'ComboBox87
        '
        Me.ComboBox87.FormattingEnabled = True
        Me.ComboBox87.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox87.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox87.Name = "ComboBox87"
        Me.ComboBox87.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox87.TabIndex = 38
        Me.ComboBox87.Tag = "7"
        Me.ComboBox87.Text = "Butterworth 6dB/Oct"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(194, 5)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(44, 13)
        Me.Label104.TabIndex = 38
        Me.Label104.Tag = "7"
        Me.Label104.Text = "X-Freq :"
        '
        'NumericUpDown70
        '
        Me.NumericUpDown70.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown70.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown70.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown70.Name = "NumericUpDown70"
        Me.NumericUpDown70.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown70.TabIndex = 37
        Me.NumericUpDown70.Tag = "7"
        Me.NumericUpDown70.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox65.TabIndex = 25
        Me.CheckBox65.Tag = "7"
        Me.CheckBox65.Text = "HPF"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'ComboBox88
        '
        Me.ComboBox88.FormattingEnabled = True
        Me.ComboBox88.Items.AddRange(New Object() {"1"})
        Me.ComboBox88.Location = New System.Drawing.Point(304, 1005)
        Me.ComboBox88.Name = "ComboBox88"
        Me.ComboBox88.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox88.TabIndex = 80
        Me.ComboBox88.Tag = "7"
        Me.ComboBox88.Text = "1"
        '
        'Panel66
        '
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.Label105)
        Me.Panel66.Controls.Add(Me.ComboBox89)
        Me.Panel66.Controls.Add(Me.Label106)
        Me.Panel66.Controls.Add(Me.Label107)
        Me.Panel66.Controls.Add(Me.NumericUpDown71)
        Me.Panel66.Controls.Add(Me.NumericUpDown72)
        Me.Panel66.Location = New System.Drawing.Point(3, 1101)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(374, 30)
        Me.Panel66.TabIndex = 79
        Me.Panel66.Tag = "7"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(119, 5)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(59, 13)
        Me.Label105.TabIndex = 32
        Me.Label105.Tag = "7"
        Me.Label105.Text = "Delay (ms):"
        '
        'ComboBox89
        '
        Me.ComboBox89.FormattingEnabled = True
        Me.ComboBox89.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox89.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox89.Name = "ComboBox89"
        Me.ComboBox89.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox89.TabIndex = 39
        Me.ComboBox89.Tag = "7"
        Me.ComboBox89.Text = "Normal"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(7, 6)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(44, 13)
        Me.Label106.TabIndex = 35
        Me.Label106.Tag = "7"
        Me.Label106.Text = "Polarity:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(243, 5)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(51, 13)
        Me.Label107.TabIndex = 34
        Me.Label107.Tag = "7"
        Me.Label107.Text = "Gain (dB)"
        '
        'NumericUpDown71
        '
        Me.NumericUpDown71.DecimalPlaces = 2
        Me.NumericUpDown71.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown71.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown71.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown71.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown71.Name = "NumericUpDown71"
        Me.NumericUpDown71.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown71.TabIndex = 31
        Me.NumericUpDown71.Tag = "7"
        '
        'NumericUpDown72
        '
        Me.NumericUpDown72.DecimalPlaces = 1
        Me.NumericUpDown72.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown72.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown72.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown72.Name = "NumericUpDown72"
        Me.NumericUpDown72.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown72.TabIndex = 33
        Me.NumericUpDown72.Tag = "7"
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Location = New System.Drawing.Point(7, 1007)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox66.TabIndex = 81
        Me.CheckBox66.Tag = "7"
        Me.CheckBox66.Text = "Active"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(4, 825)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(57, 16)
        Me.Label96.TabIndex = 76
        Me.Label96.Tag = "1"
        Me.Label96.Text = "Trace 6:"
        '
        'Panel61
        '
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.ComboBox82)
        Me.Panel61.Controls.Add(Me.Label97)
        Me.Panel61.Controls.Add(Me.NumericUpDown65)
        Me.Panel61.Controls.Add(Me.CheckBox59)
        Me.Panel61.Location = New System.Drawing.Point(3, 869)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(374, 32)
        Me.Panel61.TabIndex = 71
        Me.Panel61.Tag = "6"
        '
        'ComboBox82
        '
        Me.ComboBox82.FormattingEnabled = True
        Me.ComboBox82.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox82.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox82.Name = "ComboBox82"
        Me.ComboBox82.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox82.TabIndex = 37
        Me.ComboBox82.Tag = "6"
        Me.ComboBox82.Text = "Butterworth 6dB/Oct"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(194, 6)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(44, 13)
        Me.Label97.TabIndex = 36
        Me.Label97.Tag = "6"
        Me.Label97.Text = "X-Freq :"
        '
        'NumericUpDown65
        '
        Me.NumericUpDown65.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown65.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown65.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown65.Name = "NumericUpDown65"
        Me.NumericUpDown65.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown65.TabIndex = 35
        Me.NumericUpDown65.Tag = "6"
        Me.NumericUpDown65.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox59.TabIndex = 25
        Me.CheckBox59.Tag = "6"
        Me.CheckBox59.Text = "LPF"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Location = New System.Drawing.Point(216, 847)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox60.TabIndex = 75
        Me.CheckBox60.Tag = "6"
        Me.CheckBox60.Text = "Add to sum:"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'Panel62
        '
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.ComboBox83)
        Me.Panel62.Controls.Add(Me.Label98)
        Me.Panel62.Controls.Add(Me.NumericUpDown66)
        Me.Panel62.Controls.Add(Me.CheckBox61)
        Me.Panel62.Location = New System.Drawing.Point(3, 903)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(374, 35)
        Me.Panel62.TabIndex = 70
        Me.Panel62.Tag = "6"
        '
        'ComboBox83
        '
        Me.ComboBox83.FormattingEnabled = True
        Me.ComboBox83.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox83.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox83.Name = "ComboBox83"
        Me.ComboBox83.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox83.TabIndex = 38
        Me.ComboBox83.Tag = "6"
        Me.ComboBox83.Text = "Butterworth 6dB/Oct"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(194, 5)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(44, 13)
        Me.Label98.TabIndex = 38
        Me.Label98.Tag = "6"
        Me.Label98.Text = "X-Freq :"
        '
        'NumericUpDown66
        '
        Me.NumericUpDown66.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown66.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown66.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown66.Name = "NumericUpDown66"
        Me.NumericUpDown66.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown66.TabIndex = 37
        Me.NumericUpDown66.Tag = "6"
        Me.NumericUpDown66.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox61.TabIndex = 25
        Me.CheckBox61.Tag = "6"
        Me.CheckBox61.Text = "HPF"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'ComboBox84
        '
        Me.ComboBox84.FormattingEnabled = True
        Me.ComboBox84.Items.AddRange(New Object() {"1"})
        Me.ComboBox84.Location = New System.Drawing.Point(304, 845)
        Me.ComboBox84.Name = "ComboBox84"
        Me.ComboBox84.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox84.TabIndex = 73
        Me.ComboBox84.Tag = "6"
        Me.ComboBox84.Text = "1"
        '
        'Panel63
        '
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.Label99)
        Me.Panel63.Controls.Add(Me.ComboBox85)
        Me.Panel63.Controls.Add(Me.Label100)
        Me.Panel63.Controls.Add(Me.Label101)
        Me.Panel63.Controls.Add(Me.NumericUpDown67)
        Me.Panel63.Controls.Add(Me.NumericUpDown68)
        Me.Panel63.Location = New System.Drawing.Point(3, 941)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(374, 30)
        Me.Panel63.TabIndex = 72
        Me.Panel63.Tag = "6"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(119, 5)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(59, 13)
        Me.Label99.TabIndex = 32
        Me.Label99.Tag = "6"
        Me.Label99.Text = "Delay (ms):"
        '
        'ComboBox85
        '
        Me.ComboBox85.FormattingEnabled = True
        Me.ComboBox85.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox85.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox85.Name = "ComboBox85"
        Me.ComboBox85.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox85.TabIndex = 39
        Me.ComboBox85.Tag = "6"
        Me.ComboBox85.Text = "Normal"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(7, 6)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(44, 13)
        Me.Label100.TabIndex = 35
        Me.Label100.Tag = "6"
        Me.Label100.Text = "Polarity:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(243, 5)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(51, 13)
        Me.Label101.TabIndex = 34
        Me.Label101.Tag = "6"
        Me.Label101.Text = "Gain (dB)"
        '
        'NumericUpDown67
        '
        Me.NumericUpDown67.DecimalPlaces = 2
        Me.NumericUpDown67.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown67.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown67.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown67.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown67.Name = "NumericUpDown67"
        Me.NumericUpDown67.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown67.TabIndex = 31
        Me.NumericUpDown67.Tag = "6"
        '
        'NumericUpDown68
        '
        Me.NumericUpDown68.DecimalPlaces = 1
        Me.NumericUpDown68.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown68.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown68.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown68.Name = "NumericUpDown68"
        Me.NumericUpDown68.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown68.TabIndex = 33
        Me.NumericUpDown68.Tag = "6"
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(7, 847)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox62.TabIndex = 74
        Me.CheckBox62.Tag = "6"
        Me.CheckBox62.Text = "Active"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(4, 662)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(57, 16)
        Me.Label90.TabIndex = 69
        Me.Label90.Tag = "1"
        Me.Label90.Text = "Trace 5:"
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.ComboBox78)
        Me.Panel58.Controls.Add(Me.Label91)
        Me.Panel58.Controls.Add(Me.NumericUpDown61)
        Me.Panel58.Controls.Add(Me.CheckBox55)
        Me.Panel58.Location = New System.Drawing.Point(3, 706)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(374, 32)
        Me.Panel58.TabIndex = 64
        Me.Panel58.Tag = "5"
        '
        'ComboBox78
        '
        Me.ComboBox78.FormattingEnabled = True
        Me.ComboBox78.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox78.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox78.Name = "ComboBox78"
        Me.ComboBox78.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox78.TabIndex = 37
        Me.ComboBox78.Tag = "5"
        Me.ComboBox78.Text = "Butterworth 6dB/Oct"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(194, 6)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(44, 13)
        Me.Label91.TabIndex = 36
        Me.Label91.Tag = "5"
        Me.Label91.Text = "X-Freq :"
        '
        'NumericUpDown61
        '
        Me.NumericUpDown61.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown61.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown61.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown61.Name = "NumericUpDown61"
        Me.NumericUpDown61.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown61.TabIndex = 35
        Me.NumericUpDown61.Tag = "5"
        Me.NumericUpDown61.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox55.TabIndex = 25
        Me.CheckBox55.Tag = "5"
        Me.CheckBox55.Text = "LPF"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(216, 684)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox56.TabIndex = 68
        Me.CheckBox56.Tag = "5"
        Me.CheckBox56.Text = "Add to sum:"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.ComboBox79)
        Me.Panel59.Controls.Add(Me.Label92)
        Me.Panel59.Controls.Add(Me.NumericUpDown62)
        Me.Panel59.Controls.Add(Me.CheckBox57)
        Me.Panel59.Location = New System.Drawing.Point(3, 740)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(374, 35)
        Me.Panel59.TabIndex = 63
        Me.Panel59.Tag = "5"
        '
        'ComboBox79
        '
        Me.ComboBox79.FormattingEnabled = True
        Me.ComboBox79.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox79.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox79.Name = "ComboBox79"
        Me.ComboBox79.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox79.TabIndex = 38
        Me.ComboBox79.Tag = "5"
        Me.ComboBox79.Text = "Butterworth 6dB/Oct"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(194, 5)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(44, 13)
        Me.Label92.TabIndex = 38
        Me.Label92.Tag = "5"
        Me.Label92.Text = "X-Freq :"
        '
        'NumericUpDown62
        '
        Me.NumericUpDown62.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown62.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown62.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown62.Name = "NumericUpDown62"
        Me.NumericUpDown62.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown62.TabIndex = 37
        Me.NumericUpDown62.Tag = "5"
        Me.NumericUpDown62.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox57.TabIndex = 25
        Me.CheckBox57.Tag = "5"
        Me.CheckBox57.Text = "HPF"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'ComboBox80
        '
        Me.ComboBox80.FormattingEnabled = True
        Me.ComboBox80.Items.AddRange(New Object() {"1"})
        Me.ComboBox80.Location = New System.Drawing.Point(304, 682)
        Me.ComboBox80.Name = "ComboBox80"
        Me.ComboBox80.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox80.TabIndex = 66
        Me.ComboBox80.Tag = "5"
        Me.ComboBox80.Text = "1"
        '
        'Panel60
        '
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label93)
        Me.Panel60.Controls.Add(Me.ComboBox81)
        Me.Panel60.Controls.Add(Me.Label94)
        Me.Panel60.Controls.Add(Me.Label95)
        Me.Panel60.Controls.Add(Me.NumericUpDown63)
        Me.Panel60.Controls.Add(Me.NumericUpDown64)
        Me.Panel60.Location = New System.Drawing.Point(3, 778)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(374, 30)
        Me.Panel60.TabIndex = 65
        Me.Panel60.Tag = "5"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(119, 5)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(59, 13)
        Me.Label93.TabIndex = 32
        Me.Label93.Tag = "5"
        Me.Label93.Text = "Delay (ms):"
        '
        'ComboBox81
        '
        Me.ComboBox81.FormattingEnabled = True
        Me.ComboBox81.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox81.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox81.Name = "ComboBox81"
        Me.ComboBox81.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox81.TabIndex = 39
        Me.ComboBox81.Tag = "5"
        Me.ComboBox81.Text = "Normal"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(7, 6)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(44, 13)
        Me.Label94.TabIndex = 35
        Me.Label94.Tag = "5"
        Me.Label94.Text = "Polarity:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(243, 5)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(51, 13)
        Me.Label95.TabIndex = 34
        Me.Label95.Tag = "5"
        Me.Label95.Text = "Gain (dB)"
        '
        'NumericUpDown63
        '
        Me.NumericUpDown63.DecimalPlaces = 2
        Me.NumericUpDown63.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown63.Location = New System.Drawing.Point(184, 3)
        Me.NumericUpDown63.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown63.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown63.Name = "NumericUpDown63"
        Me.NumericUpDown63.Size = New System.Drawing.Size(53, 20)
        Me.NumericUpDown63.TabIndex = 31
        Me.NumericUpDown63.Tag = "5"
        '
        'NumericUpDown64
        '
        Me.NumericUpDown64.DecimalPlaces = 1
        Me.NumericUpDown64.Location = New System.Drawing.Point(300, 3)
        Me.NumericUpDown64.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown64.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown64.Name = "NumericUpDown64"
        Me.NumericUpDown64.Size = New System.Drawing.Size(55, 20)
        Me.NumericUpDown64.TabIndex = 33
        Me.NumericUpDown64.Tag = "5"
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(7, 684)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox58.TabIndex = 67
        Me.CheckBox58.Tag = "5"
        Me.CheckBox58.Text = "Active"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(4, 501)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(57, 16)
        Me.Label84.TabIndex = 61
        Me.Label84.Tag = "1"
        Me.Label84.Text = "Trace 4:"
        '
        'Panel55
        '
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.ComboBox74)
        Me.Panel55.Controls.Add(Me.Label85)
        Me.Panel55.Controls.Add(Me.NumericUpDown57)
        Me.Panel55.Controls.Add(Me.CheckBox51)
        Me.Panel55.Location = New System.Drawing.Point(3, 545)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(374, 32)
        Me.Panel55.TabIndex = 56
        Me.Panel55.Tag = "4"
        '
        'ComboBox74
        '
        Me.ComboBox74.FormattingEnabled = True
        Me.ComboBox74.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox74.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox74.Name = "ComboBox74"
        Me.ComboBox74.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox74.TabIndex = 37
        Me.ComboBox74.Tag = "4"
        Me.ComboBox74.Text = "Butterworth 6dB/Oct"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(194, 6)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(44, 13)
        Me.Label85.TabIndex = 36
        Me.Label85.Tag = "4"
        Me.Label85.Text = "X-Freq :"
        '
        'NumericUpDown57
        '
        Me.NumericUpDown57.Location = New System.Drawing.Point(244, 4)
        Me.NumericUpDown57.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown57.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown57.Name = "NumericUpDown57"
        Me.NumericUpDown57.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown57.TabIndex = 35
        Me.NumericUpDown57.Tag = "4"
        Me.NumericUpDown57.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(3, 4)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox51.TabIndex = 25
        Me.CheckBox51.Tag = "4"
        Me.CheckBox51.Text = "LPF"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(216, 523)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox52.TabIndex = 60
        Me.CheckBox52.Tag = "4"
        Me.CheckBox52.Text = "Add to sum:"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.ComboBox75)
        Me.Panel56.Controls.Add(Me.Label86)
        Me.Panel56.Controls.Add(Me.NumericUpDown58)
        Me.Panel56.Controls.Add(Me.CheckBox53)
        Me.Panel56.Location = New System.Drawing.Point(3, 579)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(374, 35)
        Me.Panel56.TabIndex = 55
        Me.Panel56.Tag = "4"
        '
        'ComboBox75
        '
        Me.ComboBox75.FormattingEnabled = True
        Me.ComboBox75.Items.AddRange(New Object() {"Butterworth 6dB/Oct", "Butterworth 12dB/Oct", "Butterworth 18dB/Oct", "Butterworth 24dB/Oct", "Linkwitz-Riley 12dB/Oct", "Linkwitz-Riley 24dB/Oct"})
        Me.ComboBox75.Location = New System.Drawing.Point(54, 3)
        Me.ComboBox75.Name = "ComboBox75"
        Me.ComboBox75.Size = New System.Drawing.Size(126, 21)
        Me.ComboBox75.TabIndex = 38
        Me.ComboBox75.Tag = "4"
        Me.ComboBox75.Text = "Butterworth 6dB/Oct"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(194, 5)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(44, 13)
        Me.Label86.TabIndex = 38
        Me.Label86.Tag = "4"
        Me.Label86.Text = "X-Freq :"
        '
        'NumericUpDown58
        '
        Me.NumericUpDown58.Location = New System.Drawing.Point(244, 3)
        Me.NumericUpDown58.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown58.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown58.Name = "NumericUpDown58"
        Me.NumericUpDown58.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown58.TabIndex = 37
        Me.NumericUpDown58.Tag = "4"
        Me.NumericUpDown58.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Location = New System.Drawing.Point(3, 6)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox53.TabIndex = 25
        Me.CheckBox53.Tag = "4"
        Me.CheckBox53.Text = "HPF"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'ComboBox76
        '
        Me.ComboBox76.FormattingEnabled = True
        Me.ComboBox76.Items.AddRange(New Object() {"1"})
        Me.ComboBox76.Location = New System.Drawing.Point(304, 521)
        Me.ComboBox76.Name = "ComboBox76"
        Me.ComboBox76.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox76.TabIndex = 58
        Me.ComboBox76.Tag = "4"
        Me.ComboBox76.Text = "1"
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.Label87)
        Me.Panel57.Controls.Add(Me.ComboBox77)
        Me.Panel57.Controls.Add(Me.Label88)
        Me.Panel57.Controls.Add(Me.Label89)
        Me.Panel57.Controls.Add(Me.NumericUpDown59)
        Me.Panel57.Controls.Add(Me.NumericUpDown60)
        Me.Panel57.Location = New System.Drawing.Point(3, 617)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(374, 30)
        Me.Panel57.TabIndex = 57
        Me.Panel57.Tag = "4"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(119, 5)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(59, 13)
        Me.Label87.TabIndex = 32
        Me.Label87.Tag = "4"
        Me.Label87.Text = "Delay (ms):"
        '
        'ComboBox77
        '
        Me.ComboBox77.FormattingEnabled = True
        Me.ComboBox77.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox77.Location = New System.Drawing.Point(54, 2)
        Me.ComboBox77.Name = "ComboBox77"
        Me.ComboBox77.Size = New System.Drawing.Size(65, 21)
        Me.ComboBox77.TabIndex = 39
        Me.ComboBox77.Tag = "4"
        Me.ComboBox77.Text = "Normal"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(7, 6)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(44, 13)
        Me.Label88.TabIndex = 35
        Me.Label88.Tag = "4"
        Me.Label88.Text = "Polarity:"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(243, 5)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(51, 13)
        Me.Label89.TabIndex = 34
        Me.Label89.Tag = "4"
        Me.Label89.Text = "Gain (dB)"
        '
        'NumericUpDown59
        '
        Me.NumericUpDown59.DecimalPlaces = 2
        Me.NumericUpDown59.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown59.Location = New System.Drawing.Point(184, 3)
    End Sub

End Class
