Partial Class CURVA
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CURVA))
        Button92.BackColor = System.Drawing.SystemColors.Control
        Button92.Location = New System.Drawing.Point(381, 4)
        Button92.Name = "Button92"
        Button92.Size = New System.Drawing.Size(25, 25)
        Button92.TabIndex = 1103
        Button92.Tag = "2"
        Button92.Text = "C"
        Button92.UseVisualStyleBackColor = False
        Button93.BackColor = System.Drawing.SystemColors.Control
        Button93.Location = New System.Drawing.Point(356, 4)
        Button93.Name = "Button93"
        Button93.Size = New System.Drawing.Size(25, 25)
        Button93.TabIndex = 1102
        Button93.Tag = "1"
        Button93.Text = "A"
        Button93.UseVisualStyleBackColor = False
        Button56.BackColor = System.Drawing.SystemColors.Control
        Button56.Location = New System.Drawing.Point(325, 4)
        Button56.Name = "Button56"
        Button56.Size = New System.Drawing.Size(25, 25)
        Button56.TabIndex = 1101
        Button56.Text = "3"
        Button56.UseVisualStyleBackColor = False
        Button55.BackColor = System.Drawing.SystemColors.Control
        Button55.Location = New System.Drawing.Point(300, 4)
        Button55.Name = "Button55"
        Button55.Size = New System.Drawing.Size(25, 25)
        Button55.TabIndex = 1100
        Button55.Text = "2"
        Button55.UseVisualStyleBackColor = False
        Button54.BackColor = System.Drawing.SystemColors.Control
        Button54.Location = New System.Drawing.Point(275, 4)
        Button54.Name = "Button54"
        Button54.Size = New System.Drawing.Size(25, 25)
        Button54.TabIndex = 1099
        Button54.Text = "1"
        Button54.UseVisualStyleBackColor = False
        Button23.BackColor = System.Drawing.Color.LightGray
        Button23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button23.ForeColor = System.Drawing.Color.Black
        Button23.Location = New System.Drawing.Point(242, 4)
        Button23.Name = "Button23"
        Button23.Size = New System.Drawing.Size(25, 25)
        Button23.TabIndex = 1098
        Button23.UseVisualStyleBackColor = False
        autos.BackColor = System.Drawing.Color.LightGray
        autos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        autos.ForeColor = System.Drawing.Color.Black
        autos.Location = New System.Drawing.Point(192, 4)
        autos.Name = "autos"
        autos.Size = New System.Drawing.Size(25, 25)
        autos.TabIndex = 1094
        autos.UseVisualStyleBackColor = False
        Button25.BackColor = System.Drawing.SystemColors.Control
        Button25.Image = My.Resources.Resources.boton_guardar
        Button25.Location = New System.Drawing.Point(29, 3)
        Button25.Name = "Button25"
        Button25.Size = New System.Drawing.Size(25, 25)
        Button25.TabIndex = 1076
        Button25.UseVisualStyleBackColor = False
        Button26.BackColor = System.Drawing.Color.LightGray
        Button26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button26.ForeColor = System.Drawing.Color.Black
        Button26.Location = New System.Drawing.Point(217, 4)
        Button26.Name = "Button26"
        Button26.Size = New System.Drawing.Size(25, 25)
        Button26.TabIndex = 598
        Button26.UseVisualStyleBackColor = False
        medirdistancia_boton.BackColor = System.Drawing.SystemColors.Control
        medirdistancia_boton.Location = New System.Drawing.Point(161, 3)
        medirdistancia_boton.Name = "medirdistancia_boton"
        medirdistancia_boton.Size = New System.Drawing.Size(25, 25)
        medirdistancia_boton.TabIndex = 1092
        medirdistancia_boton.UseVisualStyleBackColor = False
        Button27.Image = My.Resources.Resources.boton_abrir
        Button27.Location = New System.Drawing.Point(4, 3)
        Button27.Name = "Button27"
        Button27.Size = New System.Drawing.Size(25, 25)
        Button27.TabIndex = 1085
        Button27.UseVisualStyleBackColor = True
        dibujoactivado_boton.BackColor = System.Drawing.SystemColors.Control
        dibujoactivado_boton.Location = New System.Drawing.Point(86, 3)
        dibujoactivado_boton.Name = "dibujoactivado_boton"
        dibujoactivado_boton.Size = New System.Drawing.Size(25, 25)
        dibujoactivado_boton.TabIndex = 1087
        dibujoactivado_boton.UseVisualStyleBackColor = False
        dibujoactivado_boton.Visible = False
        borrar_todas_lineas_boton.BackColor = System.Drawing.SystemColors.Control
        borrar_todas_lineas_boton.Location = New System.Drawing.Point(136, 3)
        borrar_todas_lineas_boton.Name = "borrar_todas_lineas_boton"
        borrar_todas_lineas_boton.Size = New System.Drawing.Size(25, 25)
        borrar_todas_lineas_boton.TabIndex = 1090
        borrar_todas_lineas_boton.UseVisualStyleBackColor = False
        borrar_boton.BackColor = System.Drawing.SystemColors.Control
        borrar_boton.Location = New System.Drawing.Point(111, 3)
        borrar_boton.Name = "borrar_boton"
        borrar_boton.Size = New System.Drawing.Size(25, 25)
        borrar_boton.TabIndex = 1088
        borrar_boton.UseVisualStyleBackColor = False
        Button24.Image = My.Resources.Resources.boton_nuevo
        Button24.Location = New System.Drawing.Point(122, 6)
        Button24.Name = "Button24"
        Button24.Size = New System.Drawing.Size(25, 25)
        Button24.TabIndex = 1086
        Button24.UseVisualStyleBackColor = True
        Button24.Visible = False
        OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1284, 780)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel47)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.Button24)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CURVA"
        Me.Text = "Freq Explorer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
