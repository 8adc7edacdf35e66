' Sets up the curve form when it opens and draws the level-versus-frequency chart. On load it
' builds the display parameters for both charts, creates the curve slots, gives each curve a pen
' colour and copies it to its swatches, and fills per-trace control arrays that other code can
' index by trace number 1 to 10. If the program was started with one argument, it opens that file
' as a project. dibuja_respuesta then renders the grid, labels and every enabled curve into a
' fresh bitmap and swaps it into PictureBox1, so it must run after the load handler has created
' the curves and the display parameters.
Imports System.IO
Imports System.Text
Partial Public Class CURVA
    Inherits Form

#Region " LOADER "
    'subs
    Sub LOAD()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Puts the value of version in the window title.
        Text = version

        proyecto = New StringBuilder
        ' Both charts take their canvas size from their picture boxes. The phase view repeats the
        ' first pair of bounds (30 and 20000) but uses -180 and 180 for its second pair instead of
        ' -12 and 24.
        vision_respuesta = New parametros_de_visualizacion_de_rf(PictureBox1.Size.Width, PictureBox1.Size.Height, 30.0F, 20000.0F, -12.0F, 24.0F)
        vision_fase = New parametros_de_visualizacion_de_r_fase(PictureBox2.Size.Width, PictureBox2.Size.Height, 30.0F, 20000.0F, -180.0F, 180.0F)


        ' Slots are used from index 1, and the code below touches slots 1 through 11, so
        ' numero_maximo_de_curvas must be at least 11 or those accesses find no object.
        For i = 1 To numero_maximo_de_curvas
            respuesta(i) = New curva_de_respuesta()
        Next

        ' Slots 1 to 10 start out as drawable. Slot 11 is held back below, so dibuja_respuesta
        ' skips it until something sets its flag to True.
        For i = 1 To 10
            respuesta(i).autorizacion_porque_hay_datos = True
        Next

        'recorta simple una vez mas

        respuesta(11).autorizacion_porque_hay_datos = False

        'colorea curvas
        respuesta(1).lapiz.Color = Color.Red
        respuesta(2).lapiz.Color = Color.Blue
        respuesta(3).lapiz.Color = Color.Green
        respuesta(4).lapiz.Color = Color.Yellow
        respuesta(5).lapiz.Color = Color.Purple
        respuesta(6).lapiz.Color = Color.Lime
        respuesta(7).lapiz.Color = Color.DarkOrange
        respuesta(8).lapiz.Color = Color.Gray
        respuesta(9).lapiz.Color = Color.White
        respuesta(10).lapiz.Color = Color.Cyan
        respuesta(11).lapiz.Color = Color.LightBlue

        ' The thick pen makes curve 11 stand out. It is also drawn last in dibuja_respuesta, so it
        ' lies on top of the other curves.
        respuesta(11).lapiz.Width = 5

        ' Each curve has two swatches. This set runs TextBox21 to 30, and the set below runs
        ' TextBox20 down to 11 in reverse order.
        TextBox21.BackColor = respuesta(1).lapiz.Color
        TextBox22.BackColor = respuesta(2).lapiz.Color
        TextBox23.BackColor = respuesta(3).lapiz.Color
        TextBox24.BackColor = respuesta(4).lapiz.Color
        TextBox25.BackColor = respuesta(5).lapiz.Color
        TextBox26.BackColor = respuesta(6).lapiz.Color
        TextBox27.BackColor = respuesta(7).lapiz.Color
        TextBox28.BackColor = respuesta(8).lapiz.Color
        TextBox29.BackColor = respuesta(9).lapiz.Color
        TextBox30.BackColor = respuesta(10).lapiz.Color

        TextBox20.BackColor = respuesta(1).lapiz.Color
        TextBox19.BackColor = respuesta(2).lapiz.Color
        TextBox18.BackColor = respuesta(3).lapiz.Color
        TextBox17.BackColor = respuesta(4).lapiz.Color
        TextBox16.BackColor = respuesta(5).lapiz.Color
        TextBox15.BackColor = respuesta(6).lapiz.Color
        TextBox14.BackColor = respuesta(7).lapiz.Color
        TextBox13.BackColor = respuesta(8).lapiz.Color
        TextBox12.BackColor = respuesta(9).lapiz.Color
        TextBox11.BackColor = respuesta(10).lapiz.Color

        TextBox53.BackColor = respuesta(11).lapiz.Color
        TextBox47.BackColor = respuesta(11).lapiz.Color

        ' This call comes before the display values are copied into the up/down controls below.
        Call variacion_en_el_sistema()

        ' Assigning Value raises ValueChanged, so any handler on these controls runs here. A value
        ' outside the control's Minimum and Maximum throws ArgumentOutOfRangeException.
        NumericUpDown2.Value = vision_respuesta.rango_dinamico
        NumericUpDown3.Value = vision_respuesta.frecuencia_izquierda
        NumericUpDown4.Value = vision_respuesta.frecuencia_derecha

        ' The control numbering does not follow trace order. These assignments alone decide which
        ' checkbox belongs to which trace, so a control swapped here changes the wrong trace.
        trazo_active_checkbox(1) = CheckBox1
        trazo_active_checkbox(2) = CheckBox46
        trazo_active_checkbox(3) = CheckBox50
        trazo_active_checkbox(4) = CheckBox54
        trazo_active_checkbox(5) = CheckBox58
        trazo_active_checkbox(6) = CheckBox62
        trazo_active_checkbox(7) = CheckBox66
        trazo_active_checkbox(8) = CheckBox70
        trazo_active_checkbox(9) = CheckBox74
        trazo_active_checkbox(10) = CheckBox78


        trazo_lpf_checkbox(1) = CheckBox2
        trazo_lpf_checkbox(2) = CheckBox31
        trazo_lpf_checkbox(3) = CheckBox47
        trazo_lpf_checkbox(4) = CheckBox51
        trazo_lpf_checkbox(5) = CheckBox55
        trazo_lpf_checkbox(6) = CheckBox59
        trazo_lpf_checkbox(7) = CheckBox63
        trazo_lpf_checkbox(8) = CheckBox67
        trazo_lpf_checkbox(9) = CheckBox71
        trazo_lpf_checkbox(10) = CheckBox75


        trazo_lpf_tipo_combobox(1) = ComboBox68
        trazo_lpf_tipo_combobox(2) = ComboBox2
        trazo_lpf_tipo_combobox(3) = ComboBox70
        trazo_lpf_tipo_combobox(4) = ComboBox74
        trazo_lpf_tipo_combobox(5) = ComboBox78
        trazo_lpf_tipo_combobox(6) = ComboBox82
        trazo_lpf_tipo_combobox(7) = ComboBox86
        trazo_lpf_tipo_combobox(8) = ComboBox90
        trazo_lpf_tipo_combobox(9) = ComboBox94
        trazo_lpf_tipo_combobox(10) = ComboBox98


        trazo_lpf_xfrec_numericupdown(1) = NumericUpDown10
        trazo_lpf_xfrec_numericupdown(2) = NumericUpDown49
        trazo_lpf_xfrec_numericupdown(3) = NumericUpDown53
        trazo_lpf_xfrec_numericupdown(4) = NumericUpDown57
        trazo_lpf_xfrec_numericupdown(5) = NumericUpDown61
        trazo_lpf_xfrec_numericupdown(6) = NumericUpDown65
        trazo_lpf_xfrec_numericupdown(7) = NumericUpDown69
        trazo_lpf_xfrec_numericupdown(8) = NumericUpDown73
        trazo_lpf_xfrec_numericupdown(9) = NumericUpDown77
        trazo_lpf_xfrec_numericupdown(10) = NumericUpDown81

        ' With Increment set to 10, each arrow click moves the crossover value by 10.
        For k = 1 To 10
            trazo_lpf_xfrec_numericupdown(k).Increment = 10
        Next

        trazo_hpf_checkbox(1) = CheckBox3
        trazo_hpf_checkbox(2) = CheckBox45
        trazo_hpf_checkbox(3) = CheckBox49
        trazo_hpf_checkbox(4) = CheckBox53
        trazo_hpf_checkbox(5) = CheckBox57
        trazo_hpf_checkbox(6) = CheckBox61
        trazo_hpf_checkbox(7) = CheckBox65
        trazo_hpf_checkbox(8) = CheckBox69
        trazo_hpf_checkbox(9) = CheckBox73
        trazo_hpf_checkbox(10) = CheckBox77


        trazo_hpf_tipo_combobox(1) = ComboBox1
        trazo_hpf_tipo_combobox(2) = ComboBox3
        trazo_hpf_tipo_combobox(3) = ComboBox71
        trazo_hpf_tipo_combobox(4) = ComboBox75
        trazo_hpf_tipo_combobox(5) = ComboBox79
        trazo_hpf_tipo_combobox(6) = ComboBox83
        trazo_hpf_tipo_combobox(7) = ComboBox87
        trazo_hpf_tipo_combobox(8) = ComboBox91
        trazo_hpf_tipo_combobox(9) = ComboBox95
        trazo_hpf_tipo_combobox(10) = ComboBox99


        trazo_hpf_xfrec_numericupdown(1) = NumericUpDown11
        trazo_hpf_xfrec_numericupdown(2) = NumericUpDown50
        trazo_hpf_xfrec_numericupdown(3) = NumericUpDown54
        trazo_hpf_xfrec_numericupdown(4) = NumericUpDown58
        trazo_hpf_xfrec_numericupdown(5) = NumericUpDown62
        trazo_hpf_xfrec_numericupdown(6) = NumericUpDown66
        trazo_hpf_xfrec_numericupdown(7) = NumericUpDown70
        trazo_hpf_xfrec_numericupdown(8) = NumericUpDown74
        trazo_hpf_xfrec_numericupdown(9) = NumericUpDown78
        trazo_hpf_xfrec_numericupdown(10) = NumericUpDown82

        For i = 1 To 10
            trazo_hpf_xfrec_numericupdown(i).Increment = 10
        Next


        trazo_delay_numericupdown(1) = NumericUpDown9
        trazo_delay_numericupdown(2) = NumericUpDown51
        trazo_delay_numericupdown(3) = NumericUpDown55
        trazo_delay_numericupdown(4) = NumericUpDown59
        trazo_delay_numericupdown(5) = NumericUpDown63
        trazo_delay_numericupdown(6) = NumericUpDown67
        trazo_delay_numericupdown(7) = NumericUpDown71
        trazo_delay_numericupdown(8) = NumericUpDown75
        trazo_delay_numericupdown(9) = NumericUpDown79
        trazo_delay_numericupdown(10) = NumericUpDown83


        trazo_gain_numericupdown(1) = NumericUpDown8
        trazo_gain_numericupdown(2) = NumericUpDown52
        trazo_gain_numericupdown(3) = NumericUpDown56
        trazo_gain_numericupdown(4) = NumericUpDown60
        trazo_gain_numericupdown(5) = NumericUpDown64
        trazo_gain_numericupdown(6) = NumericUpDown68
        trazo_gain_numericupdown(7) = NumericUpDown72
        trazo_gain_numericupdown(8) = NumericUpDown76
        trazo_gain_numericupdown(9) = NumericUpDown80
        trazo_gain_numericupdown(10) = NumericUpDown84


        trazo_sumado_checkbox(1) = CheckBox34
        trazo_sumado_checkbox(2) = CheckBox44
        trazo_sumado_checkbox(3) = CheckBox48
        trazo_sumado_checkbox(4) = CheckBox52
        trazo_sumado_checkbox(5) = CheckBox56
        trazo_sumado_checkbox(6) = CheckBox60
        trazo_sumado_checkbox(7) = CheckBox64
        trazo_sumado_checkbox(8) = CheckBox68
        trazo_sumado_checkbox(9) = CheckBox72
        trazo_sumado_checkbox(10) = CheckBox76


        trazo_va_a_suma_n_combobox(1) = ComboBox48
        trazo_va_a_suma_n_combobox(2) = ComboBox4
        trazo_va_a_suma_n_combobox(3) = ComboBox72
        trazo_va_a_suma_n_combobox(4) = ComboBox76
        trazo_va_a_suma_n_combobox(5) = ComboBox80
        trazo_va_a_suma_n_combobox(6) = ComboBox84
        trazo_va_a_suma_n_combobox(7) = ComboBox88
        trazo_va_a_suma_n_combobox(8) = ComboBox92
        trazo_va_a_suma_n_combobox(9) = ComboBox96
        trazo_va_a_suma_n_combobox(10) = ComboBox100

        trazo_polaridad(1) = ComboBox58
        trazo_polaridad(2) = ComboBox69
        trazo_polaridad(3) = ComboBox73
        trazo_polaridad(4) = ComboBox77
        trazo_polaridad(5) = ComboBox81
        trazo_polaridad(6) = ComboBox85
        trazo_polaridad(7) = ComboBox89
        trazo_polaridad(8) = ComboBox93
        trazo_polaridad(9) = ComboBox97
        trazo_polaridad(10) = ComboBox101

        ' Index 0 holds the program path, so a length of 2 means exactly one argument, which is
        ' treated as the path of a project file.
        Dim commandline() As String = Environment.GetCommandLineArgs

        If commandline.Length = 2 Then

            ' Using closes the reader once abre_archivo_proyecto returns, even if it throws. The
            ' path is also passed so the loader has the file name.
            Using abre_si_hay_archivo_de = New StreamReader(commandline(1))
                Call abre_archivo_proyecto(abre_si_hay_archivo_de, commandline(1))
            End Using

        End If

        ' This comes after every other setup step, including a possible project load, so the flag
        ' ends up False whatever those calls set.
        controles_deshabilitados = False 'again!!! in form opening instruction being fooling us...

    End Sub
#End Region
#Region " frequency response DIBUJAR "
    'Subs
    Private Sub dibuja_respuesta()

        'dibuja

        Dim punto_re As Point, punto_re_primero As Point
        ' A new bitmap is made on every redraw at the size of the canvas in vision_respuesta, and
        ' it is cleared to black before drawing.
        Dim bitmap_respuesta As New Bitmap(vision_respuesta.ancho_de_canvas, vision_respuesta.alto_de_canvas)
        Dim canvas_para_respuesta As Graphics = Graphics.FromImage(bitmap_respuesta)
        canvas_para_respuesta.FillRectangle(Brushes.Black, 0, 0, vision_respuesta.ancho_de_canvas, vision_respuesta.alto_de_canvas)

        'dibuja rejilla y glosas

        Dim pen_gris_1_pixel As Pen = New Pen(Color.LightGray, 0)
        ' The pen and font are made per call and disposed at the end.
        Dim fuente_letra As Font = New Font("arial", 10)

        'vertical

        For i = 50 To vision_respuesta.ancho_de_canvas Step 100
            Dim frecuencia As Single, texto_de_frecuencia As String
            frecuencia = vision_respuesta.absisa_invertida(i)
            ' Rounds to one decimal: 1234.567 becomes 12345.67, then 12346, then 1234.6. The
            ' number is converted to a string implicitly.
            texto_de_frecuencia = Math.Round(frecuencia * 10) / 10
            ' Roughly centres the label by moving it left about 10 pixels per character of the
            ' number, leaving out "Hz". For "1234.6" (6 characters) the text starts at i - 30.
            canvas_para_respuesta.DrawString(texto_de_frecuencia & "Hz", fuente_letra, Brushes.LightGray, i - (texto_de_frecuencia.Length / 2) * 10, vision_respuesta.alto_de_canvas - 20)
            ' A short tick from 25 to 35 pixels above the bottom edge marks the exact column under
            ' each label.
            canvas_para_respuesta.DrawLine(pen_gris_1_pixel, i, vision_respuesta.alto_de_canvas - 25, i, vision_respuesta.alto_de_canvas - 35)
        Next

        ' Level labels go every 50 pixels from y = 50 to 50 pixels above the bottom, which keeps
        ' them clear of the frequency labels.
        For i = 50 To vision_respuesta.alto_de_canvas - 50 Step 50
            Dim nivel As Single, texto_de_nivel As String
            nivel = vision_respuesta.ordenada_invertida(i)
            texto_de_nivel = Math.Round(nivel * 10) / 10
            ' The -7 shift roughly centres the text on the tick drawn at y = i.
            canvas_para_respuesta.DrawString(texto_de_nivel & "dB", fuente_letra, Brushes.LightGray, 2, i - 7)
            canvas_para_respuesta.DrawLine(pen_gris_1_pixel, 50, i, 60, i)
        Next

        ' Full grid lines reuse the same spacing as the ticks. Vertical lines run from just above
        ' the frequency labels to the top, and horizontal lines run from the right edge to x = 50,
        ' past the level labels.
        If vision_respuesta.boolean_dibujar_rejillas = True Then
            For i = 50 To vision_respuesta.ancho_de_canvas Step 100
                canvas_para_respuesta.DrawLine(pen_gris_1_pixel, i, vision_respuesta.alto_de_canvas - 25, i, 0)
            Next

            For i = 50 To vision_respuesta.alto_de_canvas - 50 Step 50
                canvas_para_respuesta.DrawLine(pen_gris_1_pixel, vision_respuesta.ancho_de_canvas, i, 50, i)
            Next
        End If

        'aqui el muñeco

        punto_re_primero.X = 0
        ' punto_re_primero holds the previous point of the polyline. It is carried from one column
        ' to the next and, as it stands, from one curve to the next.
        punto_re_primero.Y = 0

        ' Curves are drawn in index order, so later curves cover earlier ones where they overlap.
        ' This includes the wide curve 11.
        For k = 1 To 11
            ' A curve is drawn only when it is switched on and also marked as having data.
            If respuesta(k).estado = True And respuesta(k).autorizacion_porque_hay_datos = True Then
                ' Each pixel column from 1 to the canvas width is turned into a frequency, then
                ' into the curve's level there, then into a y pixel. Column 0 is never plotted.
                For i = 1 To vision_respuesta.ancho_de_canvas
                    Dim frecuencia As Single, nivel As Single

                    frecuencia = vision_respuesta.absisa_invertida(i)
                    nivel = respuesta(k).nivel_en(frecuencia)

                    Dim ordenada As Integer
                    ordenada = vision_respuesta.ordenada(nivel)

                    punto_re.X = i
                    punto_re.Y = ordenada

                    ' Skipping the first column stops a line being drawn from the last point of
                    ' the previous curve, or from (0,0), to the start of this one.
                    If i <> 1 Then
                        canvas_para_respuesta.DrawLine(respuesta(k).lapiz, punto_re_primero, punto_re)
                    End If
                    punto_re_primero.X = punto_re.X
                    punto_re_primero.Y = punto_re.Y
                Next
            End If
        Next

        canvas_para_respuesta.DrawImage(bitmap_respuesta, 0, 0)
        ' The Graphics is released before the bitmap is handed to the picture box.
        canvas_para_respuesta.Dispose()
        pen_gris_1_pixel.Dispose()
        fuente_letra.Dispose()

        ' The bitmap of the previous redraw is freed as this one takes its place.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        ' The picture box now holds this bitmap until the next redraw disposes it, so the bitmap
        ' must not be disposed here.
        PictureBox1.Image = bitmap_respuesta
    End Sub
#End Region

End Class
