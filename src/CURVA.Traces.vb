Imports System.IO

Partial Public Class CURVA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Title text for the form. The project loader restores it after a load, and saving puts it in
    ''' front of the saved file's name.
    ''' </summary>
    Public version As String = "Freq Explorer 1.0.22 beta - Jalmeto Digital"
    ''' <summary>
    ''' Starts True, so every change handler that tests it returns at once while the designer builds
    ''' and sets the controls. actualiza_controles clears it in its Finally block. Handlers also set
    ''' it briefly around an uncheck they make themselves.
    ''' </summary>
    Public controles_deshabilitados As Boolean = True
    ''' <summary>
    ''' Sizes every array below with upper bound 11, giving indices 0 to 11. The arrays are sized
    ''' from this value only when the form is built. A later assignment, such as the one in the
    ''' project loader, changes loop bounds but not array lengths.
    ''' </summary>
    Public numero_maximo_de_curvas As Integer = 11
    ''' <summary>
    ''' Indices 1 to 10 are the individual traces and index 11 is the sum that genera_suma fills.
    ''' Loops here start at 1, so index 0 is never visited as a curve.
    ''' </summary>
    Public respuesta As curva_de_respuesta() = New curva_de_respuesta(numero_maximo_de_curvas) {}
    ''' <summary>
    ''' Set True by the save handler once the project text has been written.
    ''' </summary>
    Public proyecto_guardado As Boolean = False
    ''' <summary>
    ''' Per-curve control arrays, indexed by the same curve number as respuesta. Their elements are
    ''' Nothing until filled, and actualiza_controles reads every slot from 1 to
    ''' numero_maximo_de_curvas minus 1.
    ''' </summary>
    Public trazo_active_checkbox As CheckBox() = New CheckBox(numero_maximo_de_curvas) {}
    Public trazo_lpf_checkbox As CheckBox() = New CheckBox(numero_maximo_de_curvas) {}
    Public trazo_lpf_tipo_combobox As ComboBox() = New ComboBox(numero_maximo_de_curvas) {}
    Public trazo_lpf_pendiente_combobox As ComboBox() = New ComboBox(numero_maximo_de_curvas) {}
    Public trazo_lpf_xfrec_numericupdown As NumericUpDown() = New NumericUpDown(numero_maximo_de_curvas) {}
    Public trazo_hpf_checkbox As CheckBox() = New CheckBox(numero_maximo_de_curvas) {}
    Public trazo_hpf_tipo_combobox As ComboBox() = New ComboBox(numero_maximo_de_curvas) {}
    Public trazo_hpf_pendiente_combobox As ComboBox() = New ComboBox(numero_maximo_de_curvas) {}
    Public trazo_hpf_xfrec_numericupdown As NumericUpDown() = New NumericUpDown(numero_maximo_de_curvas) {}
    Public trazo_delay_numericupdown As NumericUpDown() = New NumericUpDown(numero_maximo_de_curvas) {}
    Public trazo_gain_numericupdown As NumericUpDown() = New NumericUpDown(numero_maximo_de_curvas) {}
    Public trazo_sumado_checkbox As CheckBox() = New CheckBox(numero_maximo_de_curvas) {}
    Public trazo_va_a_suma_n_combobox As ComboBox() = New ComboBox(numero_maximo_de_curvas) {}
    Public trazo_polaridad As ComboBox() = New ComboBox(numero_maximo_de_curvas) {}

    ''' <summary>
    ''' Field initialisers run before InitializeComponent, so the arrays above already exist when
    ''' the designer controls are created.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Draws the phase graph on a new bitmap: axis labels and ticks, an optional grid, then each
    ''' enabled curve with data sampled once per pixel column. The finished image replaces the one
    ''' in PictureBox2.
    ''' </summary>
    Private Sub dibuja_respuesta_de_fase()
        Dim canvas_para_fase As Graphics
        Dim punto_fase_primero, punto_fase As Point

        ' The bitmap matches the canvas size that vision_fase uses for its pixel-to-value mapping,
        ' so the columns 1 to ancho_de_canvas drawn later fit it.
        Dim bitmap_fase As Bitmap = New Bitmap(vision_fase.ancho_de_canvas, vision_fase.alto_de_canvas)
        canvas_para_fase = Graphics.FromImage(bitmap_fase)
        canvas_para_fase.FillRectangle(Brushes.Black, 0, 0, vision_fase.ancho_de_canvas, vision_fase.alto_de_canvas)

        Dim numero_de_curva As Integer

        Dim pluma_auxiliar As Pen = New Pen(Color.Gray, 0)

        Dim fuente As Font = New Font("arial", 10)
        Dim i As Integer
        ' Frequency labels every 100 px starting at x = 50. absisa_invertida turns the pixel into
        ' a frequency, shown with one decimal: 1234.56 becomes 1234.6. The label is shifted left
        ' by its length times 5 px to centre it, so "1234.6" moves 30 px.
        For i = 50 To vision_fase.ancho_de_canvas Step 100
            Dim valor As Single 'tiene que definir el tamaño de la variable
            valor = vision_fase.absisa_invertida(i)
            Dim aux As String
            aux = Math.Round(valor * 10) / 10
            canvas_para_fase.DrawString(aux + "Hz", fuente, Brushes.LightGray, i - (aux.Length / 2 * 10), vision_fase.alto_de_canvas - 20)
            canvas_para_fase.DrawLine(pluma_auxiliar, i, vision_fase.alto_de_canvas - 25, i, vision_fase.alto_de_canvas - 35)
        Next

        ' Phase labels every 25 px from 25 down to 25 px above the bottom, where
        ' ordenada_invertida turns each pixel row into an angle.
        For i = 25 To (vision_fase.alto_de_canvas - 25) Step 25
            Dim valor As Single 'tiene que definir el tamaño de la variable
            valor = vision_fase.ordenada_invertida(i)
            Dim aux As String
            aux = Math.Round(valor * 10) / 10
            canvas_para_fase.DrawString(aux + "", fuente, Brushes.LightGray, 2, i - 7)
            canvas_para_fase.DrawLine(pluma_auxiliar, 50, i, 60, i)
        Next


        ' Grid lines sit on the same pixel positions as the ticks. Vertical lines run from the
        ' tick area to the top, and horizontal ones from the right edge to x = 40.
        If vision_fase.boolean_dibujar_rejillas = True Then       'dibuja rejilla
            For i = 50 To vision_fase.ancho_de_canvas Step 100
                canvas_para_fase.DrawLine(pluma_auxiliar, i, vision_fase.alto_de_canvas - 25, i, 0)
            Next

            For i = 25 To (vision_fase.alto_de_canvas - 25) Step 25
                canvas_para_fase.DrawLine(pluma_auxiliar, vision_fase.ancho_de_canvas, i, 40, i)
            Next
        End If

        ' Inside each curve, column 1 only stores its point and draws nothing. So a curve never
        ' gets a line joined from the last point of the curve drawn before it.
        punto_fase_primero.X = 0
        punto_fase_primero.Y = 0
        ' The loop runs up to numero_maximo_de_curvas, so index 11, the sum, is drawn too when it
        ' is enabled and authorised.
        For numero_de_curva = 1 To numero_maximo_de_curvas       'PRIMER 'FOR' = DIBUJA CURVA
            If respuesta(numero_de_curva).estado = True And respuesta(numero_de_curva).autorizacion_porque_hay_datos = True Then
                For i = 1 To vision_fase.ancho_de_canvas
                    Dim frecuencia As Single = vision_fase.absisa_invertida(i)
                    ' Each column's frequency is turned into that curve's phase in degrees, then
                    ' into a pixel row by the same vision_fase mapping the labels use.
                    Dim un_valor_de_fase As Single = respuesta(numero_de_curva).grados_en(frecuencia)
                    Dim ordenada As Integer = vision_fase.ordenada(un_valor_de_fase)
                    punto_fase.X = i
                    punto_fase.Y = ordenada
                    If i <> 1 Then
                        canvas_para_fase.DrawLine(respuesta(numero_de_curva).lapiz, punto_fase_primero, punto_fase)
                    End If
                    punto_fase_primero.X = punto_fase.X
                    punto_fase_primero.Y = punto_fase.Y
                Next
            End If
        Next


        canvas_para_fase.DrawImage(bitmap_fase, 0, 0)
        canvas_para_fase.Dispose()
        pluma_auxiliar.Dispose()
        fuente.Dispose()
        ' The old image is disposed before the new one is assigned, so repeated redraws do not
        ' leave old bitmaps waiting for garbage collection.
        If PictureBox2.Image IsNot Nothing Then PictureBox2.Image.Dispose()
        PictureBox2.Image = bitmap_fase
    End Sub


    ''' <summary>
    ''' Writes the accumulated project text to the chosen file, shows the file name in the title,
    ''' and records the path and the saved state.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim sw As New StreamWriter(SaveFileDialog1.OpenFile())

        sw.Write(proyecto)

        Me.Text = version + " - " + SaveFileDialog1.FileName

        ruta_proyecto_guardado = SaveFileDialog1.FileName

        proyecto_guardado = True

        sw.Close()
        sw.Dispose()
    End Sub

    ''' <summary>
    ''' The single recompute step that every change handler ends with. It clears the sum's
    ''' authorisation, rebuilds the sum when at least one of curves 1 to 10 is flagged for summing,
    ''' then redraws both graphs. Each genera_suma call rebuilds the whole sum from every flagged
    ''' curve, so the result is the same however many are flagged. With three flagged curves it is
    ''' computed three times.
    ''' </summary>
    Sub variacion_en_el_sistema()
        Dim conteo As Integer
        respuesta(11).autorizacion_porque_hay_datos = False            'cuando hay variacion en el sistema, borra todas las sumas. Autoriza de nuevo cada suma (viendo si contiene data en alguna de sus curvas sumadas).
        For conteo = 1 To 10
            If respuesta(conteo).estado_de_suma Then
                respuesta(11).autorizacion_porque_hay_datos = True           ' si encuentra alguna suma. autoriza. 
                genera_suma()               'genera todas las sumas que encuentre activadas.
            End If
        Next conteo
        dibuja_respuesta()
        dibuja_respuesta_de_fase()
    End Sub


    ''' <summary>
    ''' Degrees to radians: 180 gives Math.PI. sexagesimal below is the inverse.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)
        Return (angulo * Math.PI / 180)
    End Function
    Public Function sexagesimal(ByVal angulo As Double)
        Return (angulo * 180 / Math.PI)
    End Function

    ''' <summary>
    ''' Builds curve 11 as the complex sum of the flagged curves 1 to 10, one point per frequency.
    ''' Each curve's dB level becomes a linear amplitude, 10^(dB/20), so 6 dB gives about 2.0. With
    ''' its phase this gives a vector, and the vectors are added. The total's length goes back to dB
    ''' and its angle to degrees. Two curves at 0 dB and 0° give real 2 and imaginary 0, so the sum
    ''' is about 6.02 dB at 0°.
    ''' </summary>
    Public Sub genera_suma()
        Dim numerador, denominador, nivel, angulo_de_fase As Single
        Dim i, j As Integer

        'para llenar la suma hacer una progresion geometrica entre estos puntos
        For j = 1 To 480

            ' Geometric frequency grid of 48 points per octave from 20 Hz: j = 48 gives 40 Hz and
            ' j = 480 gives 20 × 2^10 = 20480 Hz. Index 0 is not written here.
            numerador = 20 * 2 ^ ((1 / 48) * j)

            respuesta(11).frecuencia(j).frecuencia = numerador 'aqui se define la progresion de frecuencias

            For i = 1 To 10
                If respuesta(i).estado_de_suma = True Then      'debe ser marcado el boton de 'activar suma
                    ' numerador still holds the frequency at this point. After the inner loop it
                    ' is reused for the magnitude.
                    respuesta(i).amplitud_volatil = 10 ^ (respuesta(i).nivel_en(numerador) / 20)                            'en este pasaje esta al frecuencia (numerador)
                    respuesta(i).fase_volatil = respuesta(i).grados_en(numerador)
                    denominador = denominador + respuesta(i).amplitud_volatil * Math.Sin(radian(respuesta(i).fase_volatil))
                    nivel = nivel + respuesta(i).amplitud_volatil * Math.Cos(radian(respuesta(i).fase_volatil))

                    ' These per-curve components are overwritten at every frequency, so after the
                    ' loop they hold the values for j = 480.
                    respuesta(i).vector_x_volatil = respuesta(i).amplitud_volatil * Math.Cos(radian(respuesta(i).fase_volatil))
                    respuesta(i).vector_y_volatil = respuesta(i).amplitud_volatil * Math.Sin(radian(respuesta(i).fase_volatil))

                End If
            Next i
            ' denominador holds the summed imaginary parts and nivel the summed real parts. Atan2
            ' keeps the correct quadrant, for example real -1 and imaginary 0 give 180°.
            numerador = Math.Sqrt((denominador ^ 2) + (nivel ^ 2))
            angulo_de_fase = Math.Atan2(denominador, nivel)

            ' If the vectors cancel exactly, the magnitude is 0 and Math.Log10 returns negative
            ' infinity.
            nivel = 20 * Math.Log10(numerador)

            respuesta(11).frecuencia(j).nivel = nivel
            respuesta(11).frecuencia(j).angulo_de_fase = sexagesimal(angulo_de_fase)

            ' The three accumulators are reset for the next frequency. Without this, each point
            ' would include the sums of every earlier point.
            numerador = 0
            nivel = 0
            denominador = 0
        Next j

        ' Set after the loop to match the points 1 to 480 just written.
        respuesta(11).numero_de_frecuencias = 480

    End Sub

    Public Sub MOVE_RESPUESTA()


    End Sub

    ''' <summary>
    ''' Turns the mouse X on the level graph into a frequency, shows it in two labels rounded to 0.1
    ''' Hz, clears Label2, and refreshes the per-curve readouts at that frequency.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        Dim pos As Point = New Point()

        pos.X = e.X
        pos.Y = e.Y

        Dim actual_absisa_invertida As Single = vision_respuesta.absisa_invertida(pos.X)

        Label1.Text = "Freq: " + CStr(Math.Round(actual_absisa_invertida * 10) / 10) + " Hz."
        Label2.Text = ""
        Label14.Text = "Freq: " + CStr(Math.Round(actual_absisa_invertida * 10) / 10) + " Hz."

        genera_nivel_y_fase_inmediato(actual_absisa_invertida)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        ' Changes only the level view's range. The phase view keeps its own vertical scale.
        vision_respuesta.rango_dinamico = sender.value
        variacion_en_el_sistema()
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        ' The left frequency goes to both views so the level and phase graphs share one x-axis.
        ' NumericUpDown4 does the same for the right edge.
        vision_respuesta.frecuencia_izquierda = sender.value
        vision_fase.frecuencia_izquierda = sender.value
        variacion_en_el_sistema()
    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        vision_respuesta.frecuencia_derecha = sender.value
        vision_fase.frecuencia_derecha = sender.value
        variacion_en_el_sistema()
    End Sub

    ''' <summary>
    ''' Evaluates level and phase of every curve from 1 to 11 at one frequency, including hidden
    ''' ones, then fills the readout boxes. Values are rounded to one decimal: -3.04 dB shows as -3.
    ''' </summary>
    Public Sub genera_nivel_y_fase_inmediato(ByVal frecuencia_ As Single)

        Dim niveles As Single() = New Single(numero_maximo_de_curvas) {}
        Dim fases As Single() = New Single(numero_maximo_de_curvas) {}

        Dim cont As Integer
        For cont = 1 To numero_maximo_de_curvas
            niveles(cont) = respuesta(cont).nivel_en(frecuencia_)
            fases(cont) = respuesta(cont).grados_en(frecuencia_)

        Next

        ' Each level box shows its curve only when enabled and otherwise is emptied, so a stale
        ' reading does not stay after a curve is switched off.
        If respuesta(1).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox1.Text = "1: " + CStr(Math.Round(niveles(1) * 10) / 10) + " dB"
        Else : TextBox1.Text = ""
        End If

        If respuesta(2).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox2.Text = "2: " + CStr(Math.Round(niveles(2) * 10) / 10) + " dB"
        Else : TextBox2.Text = ""
        End If

        If respuesta(3).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox3.Text = "3: " + CStr(Math.Round(niveles(3) * 10) / 10) + " dB"
        Else : TextBox3.Text = ""
        End If

        If respuesta(4).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox4.Text = "4: " + CStr(Math.Round(niveles(4) * 10) / 10) + " dB"
        Else : TextBox4.Text = ""
        End If

        If respuesta(5).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox5.Text = "5: " + CStr(Math.Round(niveles(5) * 10) / 10) + " dB"
        Else : TextBox5.Text = ""
        End If

        If respuesta(6).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox6.Text = "6: " + CStr(Math.Round(niveles(6) * 10) / 10) + " dB"
        Else : TextBox6.Text = ""
        End If

        If respuesta(7).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox7.Text = "7: " + CStr(Math.Round(niveles(7) * 10) / 10) + " dB"
        Else : TextBox7.Text = ""
        End If

        If respuesta(8).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox8.Text = "8: " + CStr(Math.Round(niveles(8) * 10) / 10) + " dB"
        Else : TextBox8.Text = ""
        End If

        If respuesta(9).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox9.Text = "9: " + CStr(Math.Round(niveles(9) * 10) / 10) + " dB"
        Else : TextBox9.Text = ""
        End If

        If respuesta(10).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox10.Text = "10: " + CStr(Math.Round(niveles(10) * 10) / 10) + " dB"
        Else : TextBox10.Text = ""
        End If


        ' The phase boxes run in reverse order: TextBox40 is curve 1 and TextBox31 is curve 10.
        If respuesta(1).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox40.Text = "1: " + CStr(Math.Round(fases(1) * 10) / 10) + " deg"
        Else : TextBox40.Text = ""
        End If

        If respuesta(2).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox39.Text = "2: " + CStr(Math.Round(fases(2) * 10) / 10) + " deg"
        Else : TextBox39.Text = ""
        End If

        If respuesta(3).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox38.Text = "3: " + CStr(Math.Round(fases(3) * 10) / 10) + " deg"
        Else : TextBox38.Text = ""
        End If

        If respuesta(4).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox37.Text = "4: " + CStr((Math.Round(fases(4) * 10) / 10)) + " deg"
        Else : TextBox37.Text = ""
        End If

        If respuesta(5).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox36.Text = "5: " + CStr((Math.Round(fases(5) * 10) / 10)) + " deg"
        Else : TextBox36.Text = ""
        End If

        If respuesta(6).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox35.Text = "6: " + CStr((Math.Round(fases(6) * 10) / 10)) + " deg"
        Else : TextBox35.Text = ""
        End If

        If respuesta(7).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox34.Text = "7: " + CStr((Math.Round(fases(7) * 10) / 10)) + " deg"
        Else : TextBox34.Text = ""
        End If

        If respuesta(8).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox33.Text = "8: " + CStr((Math.Round(fases(8) * 10) / 10)) + " deg"
        Else : TextBox33.Text = ""
        End If

        If respuesta(9).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox32.Text = "9: " + CStr(Math.Round(fases(9) * 10) / 10) + " deg"
        Else : TextBox32.Text = ""
        End If

        If respuesta(10).estado = True And respuesta(1).autorizacion_porque_hay_datos = True Then
            TextBox31.Text = "10: " + CStr(Math.Round(fases(10) * 10) / 10) + " deg"
        Else : TextBox31.Text = ""
        End If


        ' The sum's readouts depend on the authorisation set by the last variacion_en_el_sistema,
        ' so they go blank when no curve is flagged for summing.
        If respuesta(11).estado = True And respuesta(11).autorizacion_porque_hay_datos = True Then
            TextBox49.Text = "S: " + CStr(Math.Round(niveles(11) * 10) / 10) + " dB"
        Else : TextBox49.Text = ""
        End If

        If respuesta(11).estado = True And respuesta(11).autorizacion_porque_hay_datos = True Then
            TextBox50.Text = "S: " + CStr(Math.Round(fases(11) * 10) / 10) + " deg"
        Else : TextBox50.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Shared by the low-cut enable checkboxes. Each control's Tag holds the curve index it writes
    ''' to.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged, CheckBox11.CheckedChanged, CheckBox14.CheckedChanged, CheckBox17.CheckedChanged, CheckBox20.CheckedChanged, CheckBox23.CheckedChanged, CheckBox26.CheckedChanged, CheckBox29.CheckedChanged, CheckBox5.CheckedChanged, CheckBox8.CheckedChanged, CheckBox45.CheckedChanged, CheckBox49.CheckedChanged, CheckBox53.CheckedChanged, CheckBox57.CheckedChanged, CheckBox61.CheckedChanged, CheckBox65.CheckedChanged, CheckBox69.CheckedChanged, CheckBox73.CheckedChanged, CheckBox77.CheckedChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim fuente As Integer
        fuente = sender.tag
        respuesta(fuente).boolean_low_cut_encendido = sender.checked

        variacion_en_el_sistema()
    End Sub

    ''' <summary>
    ''' Returns what lies between the first match of palabra and the next "fin" after it. With
    ''' palabra "gain=" and texto "gain=3,5fin", j = 8 and the substring is "3,5". The comma becomes
    ''' a point and Val gives 3.5. A missing palabra returns the text "error". A missing "fin" makes
    ''' j = -1, and Substring then throws for a negative length.
    ''' </summary>
    Private Function valor_tras_palabra(ByVal palabra As String, ByVal texto As String)
        Dim i As Integer

        Dim tamanio As Integer = palabra.Length
        i = texto.IndexOf(palabra, 0)

        If i = -1 Then Return "error"

        Dim j As Integer = texto.IndexOf("fin", i)

        Dim resultado As String = texto.Substring(i + tamanio, j - i - tamanio)

        ' The return type is Object, so callers get a Boolean for exact "True" or "False", a
        ' Double otherwise, and a String for "error".
        If resultado = "True" Then
            Return True
        ElseIf resultado = "False" Then
            Return False
        Else
            Return Val(Replace(resultado, ",", "."))
        End If

    End Function

    ''' <summary>
    ''' Each call adds one line, so the order of calls sets the line order of the saved file.
    ''' abre_archivo_proyecto must read it back in that same order.
    ''' </summary>
    Private Sub agrega_a_proyecto(ByVal texto As String)
        proyecto = proyecto.Append(texto + vbNewLine)
    End Sub

    ''' <summary>
    ''' Same search as valor_tras_palabra, but text that is not "True" or "False" comes back
    ''' unchanged, with no comma conversion and no Val.
    ''' </summary>
    Private Function valor_tras_palabra_string(ByVal palabra As String, ByVal texto As String)
        Dim i As Integer
        Dim tamanio As Integer = palabra.Length
        i = texto.IndexOf(palabra, 0)

        If i = -1 Then Return "error"

        Dim j As Integer = texto.IndexOf("fin", i)

        Dim resultado As String = texto.Substring(i + tamanio, j - i - tamanio)

        If resultado = "True" Then
            Return True
        ElseIf resultado = "False" Then
            Return False
        Else
            Return resultado
        End If
    End Function

    ''' <summary>
    ''' Shared by the low-cut frequency controls. The Tag picks the curve.
    ''' </summary>
    Private Sub NumericUpDown11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown11.ValueChanged, NumericUpDown15.ValueChanged, NumericUpDown19.ValueChanged, NumericUpDown23.ValueChanged, NumericUpDown27.ValueChanged, NumericUpDown31.ValueChanged, NumericUpDown35.ValueChanged, NumericUpDown39.ValueChanged, NumericUpDown43.ValueChanged, NumericUpDown7.ValueChanged, NumericUpDown50.ValueChanged, NumericUpDown54.ValueChanged, NumericUpDown58.ValueChanged, NumericUpDown62.ValueChanged, NumericUpDown66.ValueChanged, NumericUpDown70.ValueChanged, NumericUpDown74.ValueChanged, NumericUpDown78.ValueChanged, NumericUpDown82.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim fuente As Integer
        fuente = sender.tag
        respuesta(fuente).low_cut_frecuencia_de_corte = sender.value
        variacion_en_el_sistema()
    End Sub

    ''' <summary>
    ''' Shared by the hi-cut enable checkboxes of curves 1 to 10.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged, CheckBox31.CheckedChanged, CheckBox47.CheckedChanged, CheckBox51.CheckedChanged, CheckBox55.CheckedChanged, CheckBox59.CheckedChanged, CheckBox63.CheckedChanged, CheckBox67.CheckedChanged, CheckBox71.CheckedChanged, CheckBox75.CheckedChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim fuente As Integer
        fuente = sender.tag
        respuesta(fuente).boolean_hi_cut_encendido = sender.checked

        variacion_en_el_sistema()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged, ComboBox11.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, ComboBox19.SelectedIndexChanged, ComboBox23.SelectedIndexChanged, ComboBox27.SelectedIndexChanged, ComboBox31.SelectedIndexChanged, ComboBox35.SelectedIndexChanged, ComboBox39.SelectedIndexChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim combo As ComboBox
        combo = sender
        Dim fuente As Integer
        fuente = sender.tag
        Dim slope As Single
        ' SelectedIndex 0 to 3 gives slope 1 to 4. No selection (-1) leaves it at 0.
        If combo.SelectedIndex = 0 Then slope = 1.0
        If combo.SelectedIndex = 1 Then slope = 2.0
        If combo.SelectedIndex = 2 Then slope = 3.0
        If combo.SelectedIndex = 3 Then slope = 4.0

        variacion_en_el_sistema()
    End Sub


    ''' <summary>
    ''' Shared by the hi-cut frequency controls. The value is written to the curve named by Tag,
    ''' then everything is recomputed.
    ''' </summary>
    Private Sub NumericUpDown10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown10.ValueChanged, NumericUpDown12.ValueChanged, NumericUpDown16.ValueChanged, NumericUpDown20.ValueChanged, NumericUpDown24.ValueChanged, NumericUpDown28.ValueChanged, NumericUpDown32.ValueChanged, NumericUpDown36.ValueChanged, NumericUpDown40.ValueChanged, NumericUpDown44.ValueChanged, NumericUpDown49.ValueChanged, NumericUpDown53.ValueChanged, NumericUpDown57.ValueChanged, NumericUpDown61.ValueChanged, NumericUpDown65.ValueChanged, NumericUpDown69.ValueChanged, NumericUpDown73.ValueChanged, NumericUpDown77.ValueChanged, NumericUpDown81.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim fuente As Integer
        fuente = sender.tag
        respuesta(fuente).hi_cut_frecuencia_de_corte = sender.value
        variacion_en_el_sistema()
    End Sub

    Public Sub Move_de_fase()

    End Sub

    ''' <summary>
    ''' Like the level graph's handler, but it also shows the angle under the pointer, without
    ''' rounding.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        Dim pos As Point = New Point()
        pos.X = e.X
        pos.Y = e.Y
        Dim actual_absisa_invertida As Single = vision_fase.absisa_invertida(pos.X)
        Dim actual_ordenada_invertida As Single = vision_fase.ordenada_invertida(pos.Y)
        Label1.Text = "Freq: " + CStr(Math.Round(actual_absisa_invertida * 10) / 10) + " Hz."
        Label2.Text = ""
        Label14.Text = "Freq: " + CStr(Math.Round(actual_absisa_invertida * 10) / 10) + " Hz."
        Label8.Text = "Angle: " + CStr(actual_ordenada_invertida) + " deg."

        genera_nivel_y_fase_inmediato(actual_absisa_invertida)
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox16.SelectedIndexChanged, ComboBox20.SelectedIndexChanged, ComboBox24.SelectedIndexChanged, ComboBox28.SelectedIndexChanged, ComboBox32.SelectedIndexChanged, ComboBox36.SelectedIndexChanged, ComboBox40.SelectedIndexChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim el_fuente As Integer = sender.tag
        Dim combo As ComboBox = sender
        ' Index 0 and 1 map to the two filter names. Any other index leaves the stored type as it
        ' was.
        If combo.SelectedIndex = 0 Then respuesta(el_fuente).tipo_de_filtro_hi_cut = "butterworth"
        If combo.SelectedIndex = 1 Then respuesta(el_fuente).tipo_de_filtro_hi_cut = "linkwitzr"
        variacion_en_el_sistema()
    End Sub

    ''' <summary>
    ''' Shared by the delay controls. The value goes straight into the curve named by Tag.
    ''' </summary>
    Private Sub NumericUpDown9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown9.ValueChanged, NumericUpDown5.ValueChanged, NumericUpDown13.ValueChanged, NumericUpDown17.ValueChanged, NumericUpDown21.ValueChanged, NumericUpDown25.ValueChanged, NumericUpDown29.ValueChanged, NumericUpDown33.ValueChanged, NumericUpDown37.ValueChanged, NumericUpDown41.ValueChanged, NumericUpDown51.ValueChanged, NumericUpDown55.ValueChanged, NumericUpDown59.ValueChanged, NumericUpDown63.ValueChanged, NumericUpDown67.ValueChanged, NumericUpDown71.ValueChanged, NumericUpDown75.ValueChanged, NumericUpDown79.ValueChanged, NumericUpDown83.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim fuente As Integer
        fuente = sender.tag
        respuesta(fuente).delay = sender.value
        variacion_en_el_sistema()
    End Sub

    ''' <summary>
    ''' Shared by the curve-active checkboxes. Tag 11 is the sum.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox19.CheckedChanged, CheckBox22.CheckedChanged, CheckBox25.CheckedChanged, CheckBox28.CheckedChanged, CheckBox4.CheckedChanged, CheckBox7.CheckedChanged, CheckBox10.CheckedChanged, CheckBox13.CheckedChanged, CheckBox16.CheckedChanged, CheckBox_suma_estado.CheckedChanged, CheckBox46.CheckedChanged, CheckBox50.CheckedChanged, CheckBox54.CheckedChanged, CheckBox58.CheckedChanged, CheckBox62.CheckedChanged, CheckBox66.CheckedChanged, CheckBox70.CheckedChanged, CheckBox74.CheckedChanged, CheckBox78.CheckedChanged
        If controles_deshabilitados = True Then Exit Sub

        ' Runs on both check and uncheck. With no authorisation from the last recompute, even an
        ' uncheck shows the message and leaves respuesta(11).estado unchanged.
        If sender.tag = 11 Then
            If respuesta(11).autorizacion_porque_hay_datos = False Then
                MsgBox("No trace is going to Sum 1")
                ' The flag is set around the uncheck so this handler, raised again by the change,
                ' exits instead of showing the message twice.
                controles_deshabilitados = True
                sender.checked = False
                controles_deshabilitados = False
                Exit Sub
            End If
        End If

        Dim fuente As Integer
        fuente = sender.tag
        respuesta(fuente).estado = sender.checked
        variacion_en_el_sistema()
    End Sub

End Class
