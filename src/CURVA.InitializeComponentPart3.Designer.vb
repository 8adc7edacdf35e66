Partial Class CURVA
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label66
        '
        Me.Label66.TabIndex = 42
        Me.Label66.Tag = "1"
        Me.Label66.Text = "Polarity:"
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox39.TabIndex = 41
        Me.CheckBox39.Tag = "6"
        Me.CheckBox39.Text = "Add to sum:"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'ComboBox53
        '
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {"1"})
        Me.ComboBox53.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox53.TabIndex = 40
        Me.ComboBox53.Tag = "6"
        Me.ComboBox53.Text = "1"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox16.TabIndex = 37
        Me.CheckBox16.Tag = "6"
        Me.CheckBox16.Text = "Active"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Label32)
        Me.Panel23.Controls.Add(Me.Label33)
        Me.Panel23.Controls.Add(Me.NumericUpDown25)
        Me.Panel23.Controls.Add(Me.NumericUpDown26)
        Me.Panel23.Location = New System.Drawing.Point(4, 199)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(291, 42)
        Me.Panel23.TabIndex = 35
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(1, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(59, 13)
        Me.Label32.TabIndex = 32
        Me.Label32.Tag = "1"
        Me.Label32.Text = "Delay (ms):"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(147, 16)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 13)
        Me.Label33.TabIndex = 34
        Me.Label33.Tag = "1"
        Me.Label33.Text = "Gain (dB)"
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.DecimalPlaces = 2
        Me.NumericUpDown25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown25.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown25.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown25.TabIndex = 31
        Me.NumericUpDown25.Tag = "6"
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.DecimalPlaces = 1
        Me.NumericUpDown26.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown26.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown26.TabIndex = 33
        Me.NumericUpDown26.Tag = "6"
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label34)
        Me.Panel24.Controls.Add(Me.ComboBox21)
        Me.Panel24.Controls.Add(Me.NumericUpDown27)
        Me.Panel24.Controls.Add(Me.CheckBox17)
        Me.Panel24.Controls.Add(Me.ComboBox22)
        Me.Panel24.Location = New System.Drawing.Point(4, 116)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(291, 77)
        Me.Panel24.TabIndex = 29
        Me.Panel24.Tag = "1"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(98, 40)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 13)
        Me.Label34.TabIndex = 38
        Me.Label34.Tag = "1"
        Me.Label34.Text = "X-Freq :"
        '
        'ComboBox21
        '
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox21.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox21.TabIndex = 28
        Me.ComboBox21.Tag = "6"
        Me.ComboBox21.Text = "6 dB/oct"
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown27.TabIndex = 37
        Me.NumericUpDown27.Tag = "6"
        Me.NumericUpDown27.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox17.TabIndex = 25
        Me.CheckBox17.Tag = "6"
        Me.CheckBox17.Text = "HPF"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'ComboBox22
        '
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox22.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox22.TabIndex = 26
        Me.ComboBox22.Tag = "6"
        Me.ComboBox22.Text = "Butterworth"
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label35)
        Me.Panel25.Controls.Add(Me.ComboBox23)
        Me.Panel25.Controls.Add(Me.NumericUpDown28)
        Me.Panel25.Controls.Add(Me.CheckBox18)
        Me.Panel25.Controls.Add(Me.ComboBox24)
        Me.Panel25.Location = New System.Drawing.Point(4, 31)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(291, 79)
        Me.Panel25.TabIndex = 30
        Me.Panel25.Tag = "1"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(98, 42)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 13)
        Me.Label35.TabIndex = 36
        Me.Label35.Tag = "1"
        Me.Label35.Text = "X-Freq :"
        '
        'ComboBox23
        '
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox23.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox23.TabIndex = 28
        Me.ComboBox23.Tag = "6"
        Me.ComboBox23.Text = "6 dB/oct"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown28.TabIndex = 35
        Me.NumericUpDown28.Tag = "6"
        Me.NumericUpDown28.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox18.TabIndex = 25
        Me.CheckBox18.Tag = "6"
        Me.CheckBox18.Text = "LPF"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'ComboBox24
        '
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox24.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox24.TabIndex = 26
        Me.ComboBox24.Tag = "6"
        Me.ComboBox24.Text = "Butterworth"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button14)
        Me.TabPage7.Controls.Add(Me.Button15)
        Me.TabPage7.Controls.Add(Me.Panel26)
        Me.TabPage7.Location = New System.Drawing.Point(4, 58)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(187, 0)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(4, 278)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(128, 23)
        Me.Button14.TabIndex = 41
        Me.Button14.Tag = "7"
        Me.Button14.Text = "Consolidate processing"
        Me.Button14.UseVisualStyleBackColor = True
        Me.Button14.Visible = False
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(152, 278)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(142, 23)
        Me.Button15.TabIndex = 40
        Me.Button15.Tag = "7"
        Me.Button15.Text = "Normalize trace"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.ComboBox64)
        Me.Panel26.Controls.Add(Me.Label67)
        Me.Panel26.Controls.Add(Me.CheckBox40)
        Me.Panel26.Controls.Add(Me.ComboBox54)
        Me.Panel26.Controls.Add(Me.CheckBox19)
        Me.Panel26.Controls.Add(Me.Panel27)
        Me.Panel26.Controls.Add(Me.Panel28)
        Me.Panel26.Controls.Add(Me.Panel29)
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(300, 275)
        Me.Panel26.TabIndex = 28
        '
        'ComboBox64
        '
        Me.ComboBox64.FormattingEnabled = True
        Me.ComboBox64.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox64.Location = New System.Drawing.Point(217, 7)
        Me.ComboBox64.Name = "ComboBox64"
        Me.ComboBox64.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox64.TabIndex = 43
        Me.ComboBox64.Tag = "7"
        Me.ComboBox64.Text = "Normal"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(167, 10)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(44, 13)
        Me.Label67.TabIndex = 42
        Me.Label67.Tag = "1"
        Me.Label67.Text = "Polarity:"
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox40.TabIndex = 41
        Me.CheckBox40.Tag = "7"
        Me.CheckBox40.Text = "Add to sum:"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'ComboBox54
        '
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {"1"})
        Me.ComboBox54.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox54.TabIndex = 40
        Me.ComboBox54.Tag = "7"
        Me.ComboBox54.Text = "1"
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox19.TabIndex = 37
        Me.CheckBox19.Tag = "7"
        Me.CheckBox19.Text = "Active"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label36)
        Me.Panel27.Controls.Add(Me.Label37)
        Me.Panel27.Controls.Add(Me.NumericUpDown29)
        Me.Panel27.Controls.Add(Me.NumericUpDown30)
        Me.Panel27.Location = New System.Drawing.Point(4, 199)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(291, 42)
        Me.Panel27.TabIndex = 35
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(1, 15)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(59, 13)
        Me.Label36.TabIndex = 32
        Me.Label36.Tag = "1"
        Me.Label36.Text = "Delay (ms):"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(147, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 13)
        Me.Label37.TabIndex = 34
        Me.Label37.Tag = "1"
        Me.Label37.Text = "Gain (dB)"
        '
        'NumericUpDown29
        '
        Me.NumericUpDown29.DecimalPlaces = 2
        Me.NumericUpDown29.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown29.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown29.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown29.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown29.Name = "NumericUpDown29"
        Me.NumericUpDown29.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown29.TabIndex = 31
        Me.NumericUpDown29.Tag = "7"
        '
        'NumericUpDown30
        '
        Me.NumericUpDown30.DecimalPlaces = 1
        Me.NumericUpDown30.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown30.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown30.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown30.Name = "NumericUpDown30"
        Me.NumericUpDown30.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown30.TabIndex = 33
        Me.NumericUpDown30.Tag = "7"
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label38)
        Me.Panel28.Controls.Add(Me.ComboBox25)
        Me.Panel28.Controls.Add(Me.NumericUpDown31)
        Me.Panel28.Controls.Add(Me.CheckBox20)
        Me.Panel28.Controls.Add(Me.ComboBox26)
        Me.Panel28.Location = New System.Drawing.Point(4, 116)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(291, 77)
        Me.Panel28.TabIndex = 29
        Me.Panel28.Tag = "1"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(98, 40)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 13)
        Me.Label38.TabIndex = 38
        Me.Label38.Tag = "1"
        Me.Label38.Text = "X-Freq :"
        '
        'ComboBox25
        '
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox25.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox25.TabIndex = 28
        Me.ComboBox25.Tag = "7"
        Me.ComboBox25.Text = "6 dB/oct"
        '
        'NumericUpDown31
        '
        Me.NumericUpDown31.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown31.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown31.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown31.Name = "NumericUpDown31"
        Me.NumericUpDown31.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown31.TabIndex = 37
        Me.NumericUpDown31.Tag = "7"
        Me.NumericUpDown31.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox20.TabIndex = 25
        Me.CheckBox20.Tag = "7"
        Me.CheckBox20.Text = "HPF"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'ComboBox26
        '
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox26.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox26.TabIndex = 26
        Me.ComboBox26.Tag = "7"
        Me.ComboBox26.Text = "Butterworth"
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label39)
        Me.Panel29.Controls.Add(Me.ComboBox27)
        Me.Panel29.Controls.Add(Me.NumericUpDown32)
        Me.Panel29.Controls.Add(Me.CheckBox21)
        Me.Panel29.Controls.Add(Me.ComboBox28)
        Me.Panel29.Location = New System.Drawing.Point(4, 31)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(291, 79)
        Me.Panel29.TabIndex = 30
        Me.Panel29.Tag = "1"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(98, 42)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(44, 13)
        Me.Label39.TabIndex = 36
        Me.Label39.Tag = "1"
        Me.Label39.Text = "X-Freq :"
        '
        'ComboBox27
        '
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox27.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox27.TabIndex = 28
        Me.ComboBox27.Tag = "7"
        Me.ComboBox27.Text = "6 dB/oct"
        '
        'NumericUpDown32
        '
        Me.NumericUpDown32.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown32.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown32.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown32.Name = "NumericUpDown32"
        Me.NumericUpDown32.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown32.TabIndex = 35
        Me.NumericUpDown32.Tag = "7"
        Me.NumericUpDown32.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox21.TabIndex = 25
        Me.CheckBox21.Tag = "7"
        Me.CheckBox21.Text = "LPF"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'ComboBox28
        '
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox28.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox28.TabIndex = 26
        Me.ComboBox28.Tag = "7"
        Me.ComboBox28.Text = "Butterworth"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button16)
        Me.TabPage8.Controls.Add(Me.Button17)
        Me.TabPage8.Controls.Add(Me.Panel30)
        Me.TabPage8.Location = New System.Drawing.Point(4, 58)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(187, 0)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(5, 278)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(128, 23)
        Me.Button16.TabIndex = 41
        Me.Button16.Tag = "8"
        Me.Button16.Text = "Consolidate processing"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(153, 278)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(142, 23)
        Me.Button17.TabIndex = 40
        Me.Button17.Tag = "8"
        Me.Button17.Text = "Normalize trace"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.ComboBox65)
        Me.Panel30.Controls.Add(Me.Label68)
        Me.Panel30.Controls.Add(Me.CheckBox41)
        Me.Panel30.Controls.Add(Me.ComboBox55)
        Me.Panel30.Controls.Add(Me.CheckBox22)
        Me.Panel30.Controls.Add(Me.Panel31)
        Me.Panel30.Controls.Add(Me.Panel32)
        Me.Panel30.Controls.Add(Me.Panel33)
        Me.Panel30.Location = New System.Drawing.Point(0, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(300, 275)
        Me.Panel30.TabIndex = 28
        '
        'ComboBox65
        '
        Me.ComboBox65.FormattingEnabled = True
        Me.ComboBox65.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox65.Location = New System.Drawing.Point(216, 7)
        Me.ComboBox65.Name = "ComboBox65"
        Me.ComboBox65.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox65.TabIndex = 43
        Me.ComboBox65.Tag = "8"
        Me.ComboBox65.Text = "Normal"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(166, 10)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(44, 13)
        Me.Label68.TabIndex = 42
        Me.Label68.Tag = "1"
        Me.Label68.Text = "Polarity:"
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox41.TabIndex = 41
        Me.CheckBox41.Tag = "8"
        Me.CheckBox41.Text = "Add to sum:"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'ComboBox55
        '
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"1"})
        Me.ComboBox55.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox55.TabIndex = 40
        Me.ComboBox55.Tag = "8"
        Me.ComboBox55.Text = "1"
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox22.TabIndex = 37
        Me.CheckBox22.Tag = "8"
        Me.CheckBox22.Text = "Active"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Label40)
        Me.Panel31.Controls.Add(Me.Label41)
        Me.Panel31.Controls.Add(Me.NumericUpDown33)
        Me.Panel31.Controls.Add(Me.NumericUpDown34)
        Me.Panel31.Location = New System.Drawing.Point(4, 199)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(291, 42)
        Me.Panel31.TabIndex = 35
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(1, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(59, 13)
        Me.Label40.TabIndex = 32
        Me.Label40.Tag = "1"
        Me.Label40.Text = "Delay (ms):"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(147, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(51, 13)
        Me.Label41.TabIndex = 34
        Me.Label41.Tag = "1"
        Me.Label41.Text = "Gain (dB)"
        '
        'NumericUpDown33
        '
        Me.NumericUpDown33.DecimalPlaces = 2
        Me.NumericUpDown33.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown33.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown33.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown33.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown33.Name = "NumericUpDown33"
        Me.NumericUpDown33.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown33.TabIndex = 31
        Me.NumericUpDown33.Tag = "8"
        '
        'NumericUpDown34
        '
        Me.NumericUpDown34.DecimalPlaces = 1
        Me.NumericUpDown34.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown34.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown34.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown34.Name = "NumericUpDown34"
        Me.NumericUpDown34.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown34.TabIndex = 33
        Me.NumericUpDown34.Tag = "8"
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label42)
        Me.Panel32.Controls.Add(Me.ComboBox29)
        Me.Panel32.Controls.Add(Me.NumericUpDown35)
        Me.Panel32.Controls.Add(Me.CheckBox23)
        Me.Panel32.Controls.Add(Me.ComboBox30)
        Me.Panel32.Location = New System.Drawing.Point(4, 116)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(291, 77)
        Me.Panel32.TabIndex = 29
        Me.Panel32.Tag = "1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(98, 40)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(44, 13)
        Me.Label42.TabIndex = 38
        Me.Label42.Tag = "1"
        Me.Label42.Text = "X-Freq :"
        '
        'ComboBox29
        '
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox29.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox29.TabIndex = 28
        Me.ComboBox29.Tag = "8"
        Me.ComboBox29.Text = "6 dB/oct"
        '
        'NumericUpDown35
        '
        Me.NumericUpDown35.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown35.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown35.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown35.Name = "NumericUpDown35"
        Me.NumericUpDown35.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown35.TabIndex = 37
        Me.NumericUpDown35.Tag = "8"
        Me.NumericUpDown35.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox23.TabIndex = 25
        Me.CheckBox23.Tag = "8"
        Me.CheckBox23.Text = "HPF"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'ComboBox30
        '
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox30.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox30.TabIndex = 26
        Me.ComboBox30.Tag = "8"
        Me.ComboBox30.Text = "Butterworth"
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label43)
        Me.Panel33.Controls.Add(Me.ComboBox31)
        Me.Panel33.Controls.Add(Me.NumericUpDown36)
        Me.Panel33.Controls.Add(Me.CheckBox24)
        Me.Panel33.Controls.Add(Me.ComboBox32)
        Me.Panel33.Location = New System.Drawing.Point(4, 31)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(291, 79)
        Me.Panel33.TabIndex = 30
        Me.Panel33.Tag = "1"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(98, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(44, 13)
        Me.Label43.TabIndex = 36
        Me.Label43.Tag = "1"
        Me.Label43.Text = "X-Freq :"
        '
        'ComboBox31
        '
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox31.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox31.TabIndex = 28
        Me.ComboBox31.Tag = "8"
        Me.ComboBox31.Text = "6 dB/oct"
        '
        'NumericUpDown36
        '
        Me.NumericUpDown36.Location = New System.Drawing.Point(148, 40)
        Me.NumericUpDown36.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown36.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown36.Name = "NumericUpDown36"
        Me.NumericUpDown36.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown36.TabIndex = 35
        Me.NumericUpDown36.Tag = "8"
        Me.NumericUpDown36.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox24.TabIndex = 25
        Me.CheckBox24.Tag = "8"
        Me.CheckBox24.Text = "LPF"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'ComboBox32
        '
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox32.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox32.TabIndex = 26
        Me.ComboBox32.Tag = "8"
        Me.ComboBox32.Text = "Butterworth"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Button18)
        Me.TabPage9.Controls.Add(Me.Button19)
        Me.TabPage9.Controls.Add(Me.Panel34)
        Me.TabPage9.Location = New System.Drawing.Point(4, 58)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(187, 0)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(4, 278)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(128, 23)
        Me.Button18.TabIndex = 41
        Me.Button18.Tag = "9"
        Me.Button18.Text = "Consolidate processing"
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button18.Visible = False
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(152, 278)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(142, 23)
        Me.Button19.TabIndex = 40
        Me.Button19.Tag = "9"
        Me.Button19.Text = "Normalize trace"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.ComboBox66)
        Me.Panel34.Controls.Add(Me.Label69)
        Me.Panel34.Controls.Add(Me.CheckBox42)
        Me.Panel34.Controls.Add(Me.ComboBox56)
        Me.Panel34.Controls.Add(Me.CheckBox25)
        Me.Panel34.Controls.Add(Me.Panel35)
        Me.Panel34.Controls.Add(Me.Panel36)
        Me.Panel34.Controls.Add(Me.Panel37)
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(300, 275)
        Me.Panel34.TabIndex = 28
        '
        'ComboBox66
        '
        Me.ComboBox66.FormattingEnabled = True
        Me.ComboBox66.Items.AddRange(New Object() {"Normal", "Inverted"})
        Me.ComboBox66.Location = New System.Drawing.Point(216, 7)
        Me.ComboBox66.Name = "ComboBox66"
        Me.ComboBox66.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox66.TabIndex = 43
        Me.ComboBox66.Tag = "9"
        Me.ComboBox66.Text = "Normal"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(166, 10)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(44, 13)
        Me.Label69.TabIndex = 42
        Me.Label69.Tag = "1"
        Me.Label69.Text = "Polarity:"
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Location = New System.Drawing.Point(151, 249)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox42.TabIndex = 41
        Me.CheckBox42.Tag = "9"
        Me.CheckBox42.Text = "Add to sum:"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'ComboBox56
        '
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"1"})
        Me.ComboBox56.Location = New System.Drawing.Point(233, 247)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(62, 21)
        Me.ComboBox56.TabIndex = 40
        Me.ComboBox56.Tag = "9"
        Me.ComboBox56.Text = "1"
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(8, 9)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox25.TabIndex = 37
        Me.CheckBox25.Tag = "9"
        Me.CheckBox25.Text = "Active"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label44)
        Me.Panel35.Controls.Add(Me.Label45)
        Me.Panel35.Controls.Add(Me.NumericUpDown37)
        Me.Panel35.Controls.Add(Me.NumericUpDown38)
        Me.Panel35.Location = New System.Drawing.Point(4, 199)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(291, 42)
        Me.Panel35.TabIndex = 35
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(1, 15)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(59, 13)
        Me.Label44.TabIndex = 32
        Me.Label44.Tag = "1"
        Me.Label44.Text = "Delay (ms):"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(147, 16)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(51, 13)
        Me.Label45.TabIndex = 34
        Me.Label45.Tag = "1"
        Me.Label45.Text = "Gain (dB)"
        '
        'NumericUpDown37
        '
        Me.NumericUpDown37.DecimalPlaces = 2
        Me.NumericUpDown37.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown37.Location = New System.Drawing.Point(66, 13)
        Me.NumericUpDown37.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown37.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown37.Name = "NumericUpDown37"
        Me.NumericUpDown37.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown37.TabIndex = 31
        Me.NumericUpDown37.Tag = "9"
        '
        'NumericUpDown38
        '
        Me.NumericUpDown38.DecimalPlaces = 1
        Me.NumericUpDown38.Location = New System.Drawing.Point(212, 14)
        Me.NumericUpDown38.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown38.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.NumericUpDown38.Name = "NumericUpDown38"
        Me.NumericUpDown38.Size = New System.Drawing.Size(64, 20)
        Me.NumericUpDown38.TabIndex = 33
        Me.NumericUpDown38.Tag = "9"
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label46)
        Me.Panel36.Controls.Add(Me.ComboBox33)
        Me.Panel36.Controls.Add(Me.NumericUpDown39)
        Me.Panel36.Controls.Add(Me.CheckBox26)
        Me.Panel36.Controls.Add(Me.ComboBox34)
        Me.Panel36.Location = New System.Drawing.Point(4, 116)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(291, 77)
        Me.Panel36.TabIndex = 29
        Me.Panel36.Tag = "1"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(98, 40)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(44, 13)
        Me.Label46.TabIndex = 38
        Me.Label46.Tag = "1"
        Me.Label46.Text = "X-Freq :"
        '
        'ComboBox33
        '
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox33.Location = New System.Drawing.Point(3, 37)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox33.TabIndex = 28
        Me.ComboBox33.Tag = "9"
        Me.ComboBox33.Text = "6 dB/oct"
        '
        'NumericUpDown39
        '
        Me.NumericUpDown39.Location = New System.Drawing.Point(148, 38)
        Me.NumericUpDown39.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown39.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown39.Name = "NumericUpDown39"
        Me.NumericUpDown39.Size = New System.Drawing.Size(78, 20)
        Me.NumericUpDown39.TabIndex = 37
        Me.NumericUpDown39.Tag = "9"
        Me.NumericUpDown39.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(3, 14)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox26.TabIndex = 25
        Me.CheckBox26.Tag = "9"
        Me.CheckBox26.Text = "HPF"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'ComboBox34
        '
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"Butterworth", "Linkwitz-Riley"})
        Me.ComboBox34.Location = New System.Drawing.Point(64, 12)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox34.TabIndex = 26
        Me.ComboBox34.Tag = "9"
        Me.ComboBox34.Text = "Butterworth"
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Label47)
        Me.Panel37.Controls.Add(Me.ComboBox35)
        Me.Panel37.Controls.Add(Me.NumericUpDown40)
        Me.Panel37.Controls.Add(Me.CheckBox27)
        Me.Panel37.Controls.Add(Me.ComboBox36)
        Me.Panel37.Location = New System.Drawing.Point(4, 31)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(291, 79)
        Me.Panel37.TabIndex = 30
        Me.Panel37.Tag = "1"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(98, 42)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(44, 13)
        Me.Label47.TabIndex = 36
        Me.Label47.Tag = "1"
        Me.Label47.Text = "X-Freq :"
        '
        'ComboBox35
        '
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"6 dB/oct", "12 dB/oct", "18 dB/oct", "24 dB/oct"})
        Me.ComboBox35.Location = New System.Drawing.Point(3, 39)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(89, 21)
        Me.ComboBox35.TabIndex = 28
    End Sub
End Class
