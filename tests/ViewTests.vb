Public Class ViewTests

    <Fact>
    Public Sub Graphic_options_move_the_level_window_and_the_frequency_range()
        Using form = ShownForm()
            Dim levelChart As Image = form.PictureBox1.Image
            Dim phaseChart As Image = form.PictureBox2.Image
            ' Start: bottom -12 dB, range 24 dB, so the centre is 0 dB.
            form.NumericUpDown45.Value = 10              ' Offset (dB): the centre
            ' A redraw frees the charts it replaces.
            Assert.Throws(Of ArgumentException)(Function() levelChart.Width)
            Assert.Throws(Of ArgumentException)(Function() phaseChart.Width)
            Assert.Equal(-2.0F, form.vision_respuesta.nivel_de_abajo)

            form.ComboBox43.SelectedItem = "10"          ' dB/Division: 4 divisions
            Assert.Equal(40.0F, form.vision_respuesta.rango_dinamico)
            Assert.Equal(-10.0F, form.vision_respuesta.nivel_de_abajo)

            form.NumericUpDown3.Value = 100              ' Min freq
            form.NumericUpDown4.Value = 10000            ' Max freq
            Assert.Equal(100.0F, form.vision_respuesta.frecuencia_izquierda)
            Assert.Equal(100.0F, form.vision_fase.frecuencia_izquierda)
            Assert.Equal(10000.0F, form.vision_respuesta.frecuencia_derecha)
            Assert.Equal(10000.0F, form.vision_fase.frecuencia_derecha)
        End Using
    End Sub

    <Fact>
    Public Sub Mouse_over_the_level_chart_reads_out_frequency_and_active_traces()
        Using form = ShownForm()
            form.CheckBox1.Checked = True
            form.NumericUpDown8.Value = 3                ' trace 1 gain

            RaiseMouseMove(form.PictureBox1, 200, 50)

            Dim frequency As Single = form.vision_respuesta.absisa_invertida(200)
            Assert.Equal("Freq: " & CStr(Math.Round(frequency * 10) / 10) & " Hz.", form.Label1.Text)
            Assert.Equal("1: 3 dB", form.TextBox1.Text)
            Assert.Equal("1: 0 deg", form.TextBox40.Text)
            Assert.Equal("", form.TextBox2.Text)         ' trace 2 is off

            form.CheckBox34.Checked = True               ' trace 1: Add to sum
            form.CheckBox79.Checked = True               ' Sum curve active
            RaiseMouseMove(form.PictureBox1, 200, 50)
            Assert.Equal("S: 3 dB", form.TextBox49.Text)
            form.CheckBox34.Checked = False              ' no trace goes to the sum: it is not drawn
            RaiseMouseMove(form.PictureBox1, 200, 50)
            Assert.Equal("", form.TextBox49.Text)
        End Using
    End Sub

End Class
