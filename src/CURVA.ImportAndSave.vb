' Imports a measured frequency response from a text or CSV file into one trace of respuesta,
' handles the per-trace gain, sum and view-range controls, and writes the project to a file.
' Button1_Click checks the format and trace choices and opens importa_curva, and the import itself
' runs in importa_curva_FileOk. That handler parses the file by the format named in ComboBox41,
' marks the trace as imported, warns about levels above the view and unwraps the phase. Every
' control handler writes into respuesta or vision_respuesta and then calls variacion_en_el_sistema
' to rebuild the display, and returns early while controles_deshabilitados is True. The Normalize
' buttons set a gain control, whose ValueChanged handler then stores the gain. Button25_Click
' rebuilds proyecto through guarda_variable_proyecto before saving.
Imports System.IO
Partial Public Class CURVA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared handler for the trace gain controls: the sender's Tag must hold the respuesta index
    ''' of its trace. It also runs when NORMALIZA sets one of these controls, so a normalized gain
    ''' is stored and redrawn here too.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged, NumericUpDown30.ValueChanged, NumericUpDown34.ValueChanged, NumericUpDown38.ValueChanged, NumericUpDown42.ValueChanged, NumericUpDown6.ValueChanged, NumericUpDown14.ValueChanged, NumericUpDown18.ValueChanged, NumericUpDown22.ValueChanged, NumericUpDown26.ValueChanged, NumericUpDown84.ValueChanged, NumericUpDown80.ValueChanged, NumericUpDown76.ValueChanged, NumericUpDown72.ValueChanged, NumericUpDown68.ValueChanged, NumericUpDown64.ValueChanged, NumericUpDown60.ValueChanged, NumericUpDown56.ValueChanged, NumericUpDown52.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim ind As Integer
        ind = sender.tag
        respuesta(ind).gain = sender.value
        variacion_en_el_sistema()
    End Sub
    ''' <summary>
    ''' Only configures and opens the dialog; the file is read in importa_curva_FileOk, which runs
    ''' when the user confirms a file.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox41.Text = "Choose Software" Then
            MsgBox("Choose the software from which you are importing")
            Exit Sub
        End If

        If ComboBox42.Text = "Choose Trace nº" Then
            MsgBox("Choose the trace number at which you want to import")

            Exit Sub
        End If
        ' The CSV choice gets a csv filter, and the three other formats all get a txt filter.
        If ComboBox41.Text = "CSV File" Then
            importa_curva.Filter = "Curve import (*.csv)|*.csv"
            importa_curva.FilterIndex = 2
            importa_curva.Title = "Import curve from csv file"
            importa_curva.RestoreDirectory = True
        Else
            importa_curva.Filter = "Curve import (*.txt)|*.txt"
            importa_curva.FilterIndex = 2
            importa_curva.Title = "Import curve from fft external software"
            importa_curva.RestoreDirectory = True


        End If

        importa_curva.ShowDialog()
    End Sub
    Private Sub ComboBox41_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox41.SelectedIndexChanged
        ' The header lines box (TextBox59) is read only by the custom txt import.
        Panel77.Visible = (ComboBox41.SelectedItem = "Custom txt file")
    End Sub
    Public Sub IMPORTA()

    End Sub
    ''' <summary>
    ''' Each branch fills respuesta(cual_canal).frecuencia from index 1 and sets its point count.
    ''' The warning check and phase unwrapping after the branches apply to every format.
    ''' </summary>
    Private Sub importa_curva_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles importa_curva.FileOk
        Dim lineas_del_archivo As Integer
        Dim primer_caracter As Integer
        Dim primer_caracter2 As Integer
        Dim primer_caracter3 As Integer
        Dim line As String
        Dim primer_caracter_1 As Integer
        ' The second argument lets the reader detect the encoding from a byte order mark. Each
        ' branch closes the reader once its lines are buffered.
        Dim objstreamreader As New StreamReader(importa_curva.OpenFile, True)
        ' respuesta is 1-based, so the first item of ComboBox42 maps to trace 1.
        Dim cual_canal As Integer = ComboBox42.SelectedIndex + 1
        Dim variacion_angular As Single
        Dim i As Integer
        Dim contador As Integer
        Dim cadena_de_frecuencias_dividida() As String
        Dim line1 As String
        Dim index_temp As Integer
        Dim index21_temp As Integer
        Dim index2_temp As Integer
        Dim cadena_temp_1 As String
        Dim cadena_temp_2 As String
        Dim cadena_temp_3 As String
        Dim cadena_temp_4 As String
        Dim cadena_temp_5 As String
        Dim frecuencia_temp As Single
        Dim nivel_temp As Single
        Dim angulo_de_fase_temp As Single
        Dim linea_actual As Integer
        Dim cadena_de_frecuencias_dividida_temp() As String
        Dim cadena_de_frecuencias_dividida_temp2() As String
        Dim frecuencia_temp_1 As Single
        Dim nivel_temp_1 As Single
        Dim angulo_de_fase_temp_1 As Single
        Dim cadena_de_frecuencias_divididaa() As String

        Dim comas_iguales As Integer
        Dim terminacion As Boolean
        Dim cual_frecuencia As Integer
        Dim lineas_de_encabezado_a_saltar As Integer
        Dim cual_linea_del_archivo As Integer
        Dim primer_caracter_2 As Integer
        'LEE LINEA DEL ARCHIVO
        If ComboBox41.Text = "Sat-Live txt" Then

            ' Buffer of up to 50000 lines; slot 0 is never used.
            ReDim cadena_de_frecuencias_dividida_temp(50000)
            For i = 1 To 50000
                cadena_de_frecuencias_dividida_temp(i) = ""
            Next
            linea_actual = 1
            ' ReadLine gives Nothing at end of file, and in VB Nothing compares equal to "", so
            ' reading stops at the end of the file or at the first blank line, whichever comes
            ' first.
            For i = 1 To 50000
                cadena_temp_1 = objstreamreader.ReadLine()
                If cadena_temp_1 = "" Then
                    lineas_del_archivo = linea_actual - 1
                    Exit For
                End If
                ' Any line containing an asterisk is dropped without advancing linea_actual, so
                ' lineas_del_archivo counts only kept lines.
                If cadena_temp_1.IndexOf("*") = -1 Then
                    cadena_de_frecuencias_dividida_temp(linea_actual) = cadena_temp_1
                    linea_actual = linea_actual + 1
                End If
            Next
            objstreamreader.Close()
            linea_actual = 0

            ' This branch stores each point at its buffer line number, so the count equals the
            ' kept line count.
            respuesta(cual_canal).numero_de_frecuencias = lineas_del_archivo
            For linea_actual = 1 To lineas_del_archivo
                line = cadena_de_frecuencias_dividida_temp(linea_actual)
                ' Lines of 6 characters or fewer are skipped, but their slot in frecuencia is
                ' still counted and keeps its previous contents.
                If line.Length > 6 Then

                    ' Columns are space separated; the first column ends at the first space.
                    index_temp = line.IndexOf(" ", 0)


                    i = index_temp + 1
                    ' "Not x <> space" loops while the character is a space, so runs of spaces
                    ' between columns are skipped. For "100 -3.5 45": index_temp = 3,
                    ' primer_caracter_1 = 4, index21_temp = 8, giving "100", "-3.5" and, from
                    ' primer_caracter_2 = 9, "45".
                    Do While Not line.Substring(i, 1) <> " "
                        i = i + 1
                    Loop
                    primer_caracter_1 = i
                    index21_temp = line.IndexOf(" ", primer_caracter_1)


                    ' The first column goes to frecuencia, the second to nivel and everything
                    ' after the second gap to angulo_de_fase.
                    cadena_temp_3 = line.Substring(0, index_temp)
                    cadena_temp_4 = line.Substring(primer_caracter_1, index21_temp - primer_caracter_1)
                    i = index21_temp + 1
                    Do While Not line.Substring(i, 1) <> " "
                        i = i + 1
                    Loop
                    primer_caracter_2 = i


                    cadena_temp_5 = line.Substring(primer_caracter_2, line.Length - primer_caracter_2)
                    ' Val reads the leading number with a period as decimal separator whatever the
                    ' culture, and gives 0 when no number is found.
                    frecuencia_temp = Val(cadena_temp_3)
                    nivel_temp = Val(cadena_temp_4)
                    angulo_de_fase_temp = Val(cadena_temp_5)
                    respuesta(cual_canal).frecuencia(linea_actual).frecuencia = frecuencia_temp
                    respuesta(cual_canal).frecuencia(linea_actual).nivel = nivel_temp
                    respuesta(cual_canal).frecuencia(linea_actual).angulo_de_fase = angulo_de_fase_temp
                End If
            Next
            respuesta(cual_canal).numero_de_frecuencias = lineas_del_archivo
            ' curva_importada True is what makes guarda_variable_proyecto write this trace's
            ' points.
            trazo_active_checkbox(cual_canal).Checked = True
            respuesta(cual_canal).estado = True
            respuesta(cual_canal).curva_importada = True
            variacion_en_el_sistema()

        ElseIf ComboBox41.Text = "Smaart 7 txt" Then
            ' Tab-separated format; unlike the branch above, asterisk rows are buffered here and
            ' filtered during parsing.
            ReDim cadena_de_frecuencias_dividida_temp2(50000)
            For i = 1 To 50000
                cadena_de_frecuencias_dividida_temp2(i) = ""
            Next
            linea_actual = 1

            ' The first two lines are headers. Whether the second one contains "Phase" decides
            ' between three columns (terminacion True) and two columns.
            line = objstreamreader.ReadLine
            line = objstreamreader.ReadLine
            index_temp = line.IndexOf("Phase")

            ' Without a phase column one more header line is consumed before the data starts.
            If index_temp = -1 Then
                line = objstreamreader.ReadLine
                terminacion = False
            Else
                terminacion = True
            End If
            For i = 1 To 50000
                cadena_temp_2 = objstreamreader.ReadLine()
                If cadena_temp_2 = "" Then
                    lineas_del_archivo = linea_actual - 1
                    Exit For
                End If

                cadena_de_frecuencias_dividida_temp2(linea_actual) = cadena_temp_2
                linea_actual = linea_actual + 1
            Next
            objstreamreader.Close()
            primer_caracter = 0

            respuesta(cual_canal).numero_de_frecuencias = lineas_del_archivo
            cual_frecuencia = 1
            For linea_actual = 1 To lineas_del_archivo
                line1 = cadena_de_frecuencias_dividida_temp2(linea_actual)
                If line1.Length > 6 Then


                    ' For "1000 TAB -2.5 TAB 30": index_temp = 4 and index21_temp = 5; with phase,
                    ' index2_temp = 9, so the level is "-2.5", and the phase starts at 10 and is
                    ' "30".
                    index_temp = line1.IndexOf(vbTab, 0)
                    index21_temp = index_temp + 1
                    ' Without a phase column the level runs to the end of the line and the phase
                    ' is set to 0.
                    If terminacion = True Then
                        index2_temp = line1.IndexOf(vbTab, index21_temp)
                    Else
                        index2_temp = line1.Length

                    End If


                    cadena_temp_1 = line1.Substring(0, index_temp)
                    cadena_temp_2 = line1.Substring(index21_temp, index2_temp - index21_temp)
                    If terminacion = True Then
                        i = index2_temp + 1
                        ' Only spaces after the second tab are skipped here, not further tabs.
                        Do While Not line1.Substring(i, 1) <> " "
                            i = i + 1
                        Loop
                        primer_caracter3 = i
                        cadena_temp_3 = line1.Substring(primer_caracter3, line1.Length - primer_caracter3)
                    End If
                    frecuencia_temp_1 = Val(cadena_temp_1)
                    nivel_temp_1 = Val(cadena_temp_2)
                    If terminacion = True Then
                        angulo_de_fase_temp_1 = Val(cadena_temp_3)
                    Else
                        angulo_de_fase_temp_1 = 0
                    End If

                    ' A row whose frequency or level field is exactly "*" is dropped, and
                    ' cual_frecuencia advances only for stored rows, so points are packed without
                    ' gaps.
                    If cadena_temp_1 = "*" Or cadena_temp_2 = "*" Then
                    Else
                        respuesta(cual_canal).frecuencia(cual_frecuencia).frecuencia = frecuencia_temp_1
                        respuesta(cual_canal).frecuencia(cual_frecuencia).nivel = nivel_temp_1
                        respuesta(cual_canal).frecuencia(cual_frecuencia).angulo_de_fase = angulo_de_fase_temp_1
                        cual_frecuencia = cual_frecuencia + 1
                    End If
                End If
            Next
            ' The count is the number of stored rows, which can be lower than the buffered line
            ' count set earlier.
            respuesta(cual_canal).numero_de_frecuencias = cual_frecuencia - 1


            trazo_active_checkbox(cual_canal).Checked = True
            respuesta(cual_canal).estado = True
            respuesta(cual_canal).curva_importada = True

            variacion_en_el_sistema()
        ElseIf ComboBox41.Text = "Custom txt file" Then
            ' Custom format: the header lines to skip are taken from TextBox59, and the columns
            ' are split on tabs or spaces.
            ReDim cadena_de_frecuencias_dividida(50000)
            For i = 1 To 50000
                cadena_de_frecuencias_dividida(i) = ""
            Next
            linea_actual = 1
            ' Val gives 0 for text that isn't a number, so in that case no header line is skipped.
            lineas_de_encabezado_a_saltar = Val(TextBox59.Text)
            If TextBox59.Text <> "" Then
                For i = 1 To lineas_de_encabezado_a_saltar
                    objstreamreader.ReadLine()
                Next
            End If
            For i = 1 To 50000
                cadena_temp_1 = objstreamreader.ReadLine()
                If cadena_temp_1 = "" Then
                    lineas_del_archivo = linea_actual - 1
                    Exit For
                End If
                cadena_de_frecuencias_dividida(linea_actual) = cadena_temp_1
                linea_actual = linea_actual + 1
            Next
            objstreamreader.Close()
            linea_actual = 0

            cual_frecuencia = 1
            ' The separator is chosen once from the first data line: tab if it contains one,
            ' otherwise space, and it is then used for every line.
            If cadena_de_frecuencias_dividida(1).IndexOf(vbTab) <> -1 Then
                terminacion = True
            Else
                terminacion = False
            End If


            For linea_actual = 1 To lineas_del_archivo
                line = cadena_de_frecuencias_dividida(linea_actual)
                If line.Length > 6 Then

                    If terminacion = True Then
                        index_temp = line.IndexOf(vbTab, 0)
                    Else
                        index_temp = line.IndexOf(" ", 0)

                    End If
                    i = index_temp + 1
                    ' Unlike the first txt branch, any mix of spaces and tabs between columns is
                    ' skipped.
                    Do While line.Substring(i, 1) = " " Or line.Substring(i, 1) = vbTab
                        i = i + 1
                    Loop
                    primer_caracter = i
                    If terminacion = True Then
                        index21_temp = line.IndexOf(vbTab, primer_caracter)
                    Else
                        index21_temp = line.IndexOf(" ", primer_caracter)

                    End If
                    cadena_temp_1 = line.Substring(0, index_temp)
                    cadena_temp_2 = line.Substring(primer_caracter, index21_temp - primer_caracter)
                    i = index21_temp + 1
                    Do While line.Substring(i, 1) = " " Or line.Substring(i, 1) = vbTab
                        i = i + 1
                    Loop
                    primer_caracter2 = i


                    cadena_temp_3 = line.Substring(primer_caracter2, line.Length - primer_caracter2)
                    frecuencia_temp = Val(cadena_temp_1)
                    nivel_temp = Val(cadena_temp_2)
                    angulo_de_fase_temp = Val(cadena_temp_3)
                    ' Points are stored at their line number, as in the first txt branch, so short
                    ' lines keep their slot.
                    respuesta(cual_canal).frecuencia(linea_actual).frecuencia = frecuencia_temp
                    respuesta(cual_canal).frecuencia(linea_actual).nivel = nivel_temp
                    respuesta(cual_canal).frecuencia(linea_actual).angulo_de_fase = angulo_de_fase_temp
                End If
            Next
            respuesta(cual_canal).numero_de_frecuencias = lineas_del_archivo
            trazo_active_checkbox(cual_canal).Checked = True
            respuesta(cual_canal).estado = True
            respuesta(cual_canal).curva_importada = True

            variacion_en_el_sistema()
        ElseIf ComboBox41.Text = "CSV File" Then
            ' CSV format: lines are buffered until the first blank line, with no asterisk
            ' filtering.
            ReDim cadena_de_frecuencias_divididaa(50000)
            For i = 1 To 50000
                cadena_de_frecuencias_divididaa(i) = ""
            Next
            cual_linea_del_archivo = 1
            For i = 1 To 50000
                cadena_temp_5 = objstreamreader.ReadLine()
                If cadena_temp_5 = "" Then
                    lineas_del_archivo = cual_linea_del_archivo - 1
                    Exit For
                End If
                cadena_de_frecuencias_divididaa(cual_linea_del_archivo) = cadena_temp_5
                cual_linea_del_archivo = cual_linea_del_archivo + 1
            Next
            objstreamreader.Close()
            comas_iguales = cadena_de_frecuencias_divididaa(1).IndexOf(",")
            index_temp = cadena_de_frecuencias_divididaa(1).LastIndexOf(",")
            If comas_iguales = index_temp Then
                Exit Sub
            End If
            ' Commas become tabs so the same tab parsing as the custom branch applies.
            For i = 1 To lineas_del_archivo

                cadena_de_frecuencias_divididaa(i) = cadena_de_frecuencias_divididaa(i).Replace(",", vbTab)
            Next
            cual_frecuencia = 1
            If cadena_de_frecuencias_divididaa(1).IndexOf(vbTab) <> -1 Then
                terminacion = True
            Else
                terminacion = False
            End If
            For linea_actual = 1 To lineas_del_archivo
                line = cadena_de_frecuencias_divididaa(linea_actual)
                If line.Length > 6 Then
                    If terminacion = True Then
                        index_temp = line.IndexOf(vbTab, 0)
                    Else
                        index_temp = line.IndexOf(" ", 0)
                    End If
                    i = index_temp + 1
                    Do While line.Substring(i, 1) = " " Or line.Substring(i, 1) = vbTab
                        i = i + 1
                    Loop
                    primer_caracter = i
                    If terminacion = True Then
                        index21_temp = line.IndexOf(vbTab, primer_caracter)
                    Else
                        index21_temp = line.IndexOf(" ", primer_caracter)
                    End If
                    cadena_temp_1 = line.Substring(0, index_temp)
                    cadena_temp_2 = line.Substring(primer_caracter, index21_temp - primer_caracter)
                    i = index21_temp + 1
                    Do While line.Substring(i, 1) = " " Or line.Substring(i, 1) = vbTab
                        i = i + 1
                    Loop
                    primer_caracter2 = i

                    cadena_temp_3 = line.Substring(primer_caracter2, line.Length - primer_caracter2)
                    frecuencia_temp = Val(cadena_temp_1)
                    nivel_temp = Val(cadena_temp_2)
                    angulo_de_fase_temp = Val(cadena_temp_3)
                    respuesta(cual_canal).frecuencia(linea_actual).frecuencia = frecuencia_temp
                    respuesta(cual_canal).frecuencia(linea_actual).nivel = nivel_temp
                    ' The phase of every CSV point is stored as 0; the third column's value isn't
                    ' kept.
                    respuesta(cual_canal).frecuencia(linea_actual).angulo_de_fase = 0

                End If
            Next
            respuesta(cual_canal).numero_de_frecuencias = lineas_del_archivo
            trazo_active_checkbox(cual_canal).Checked = True
            respuesta(cual_canal).estado = True
            respuesta(cual_canal).curva_importada = True

            variacion_en_el_sistema()

        End If



        ' Warns when any point lies above the top of the view, nivel_de_abajo + rango_dinamico.
        ' With nivel_de_abajo -60 and rango_dinamico 80 the top is 20, so a level of 25 triggers
        ' the message. Gain is left as it is.
        Dim cuanto As Boolean
        cuanto = False
        For i = 1 To respuesta(cual_canal).numero_de_frecuencias

            If respuesta(cual_canal).frecuencia(i).nivel > vision_respuesta.nivel_de_abajo + vision_respuesta.rango_dinamico Then
                cuanto = True

            End If
        Next
        If cuanto = True Then
            MsgBox("Magnitude values are outside the current levels. Use the Normalize button to get an automatic update of the Gain control")

        End If
        ' Each shift is applied to all later points before the next pair is compared, so repeated
        ' wraps add up: two upward jumps leave the tail 720 degrees lower.
        For i = 1 To respuesta(cual_canal).numero_de_frecuencias - 1
            variacion_angular = Math.Abs(respuesta(cual_canal).frecuencia(i).angulo_de_fase - respuesta(cual_canal).frecuencia(i + 1).angulo_de_fase)
            If variacion_angular > 300 Then
                ' For example -170 followed by 175 differs by 345; the jump is upward, so 175 and
                ' all later points get -360 and it becomes -185. A downward jump adds 360.
                If respuesta(cual_canal).frecuencia(i + 1).angulo_de_fase > respuesta(cual_canal).frecuencia(i).angulo_de_fase Then
                    For contador = i + 1 To respuesta(cual_canal).numero_de_frecuencias
                        respuesta(cual_canal).frecuencia(contador).angulo_de_fase = respuesta(cual_canal).frecuencia(contador).angulo_de_fase - 360
                    Next
                ElseIf respuesta(cual_canal).frecuencia(i + 1).angulo_de_fase < respuesta(cual_canal).frecuencia(i).angulo_de_fase Then
                    For contador = i + 1 To respuesta(cual_canal).numero_de_frecuencias
                        respuesta(cual_canal).frecuencia(contador).angulo_de_fase = respuesta(cual_canal).frecuencia(contador).angulo_de_fase + 360
                    Next
                End If

            End If
        Next
        ' The sum and both charts are made again from the unwrapped phase.
        variacion_en_el_sistema()
    End Sub

    Public Sub NORMALIZA()

    End Sub

    ''' <summary>
    ''' Sets the trace's gain control to the negative of its highest imported level; a peak of 12.5
    ''' gives -12.5. The Tag of each button must be a trace number from 1 to 10.
    ''' </summary>
    Private Sub NORMALIZA(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button5.Click, Button7.Click, Button9.Click, Button11.Click, Button13.Click, Button15.Click, Button17.Click, Button19.Click, Button21.Click

        Dim i As Integer
        Dim num_ch As Integer
        num_ch = sender.tag
        Dim valor_relativo As Single
        ' Starts below any real level. With no points the loop doesn't run and the control is
        ' asked for 1000000.
        valor_relativo = -1000000
        Dim cuales_numeros() As NumericUpDown
        For i = 1 To respuesta(num_ch).numero_de_frecuencias
            If respuesta(num_ch).frecuencia(i).nivel > valor_relativo Then
                valor_relativo = respuesta(num_ch).frecuencia(i).nivel
            End If
        Next
        ' The gain controls aren't numbered in trace order: trace 1 is NumericUpDown8, trace 2
        ' NumericUpDown6, trace 7 NumericUpDown30.
        ReDim cuales_numeros(numero_maximo_de_curvas)
        cuales_numeros(1) = NumericUpDown8
        cuales_numeros(2) = NumericUpDown6
        cuales_numeros(3) = NumericUpDown14
        cuales_numeros(4) = NumericUpDown18
        cuales_numeros(5) = NumericUpDown22
        cuales_numeros(6) = NumericUpDown26
        cuales_numeros(7) = NumericUpDown30
        cuales_numeros(8) = NumericUpDown34
        cuales_numeros(9) = NumericUpDown38
        cuales_numeros(10) = NumericUpDown42
        ' Setting Value raises that control's ValueChanged, which stores the gain and redraws.
        ' NumericUpDown throws when the value lies outside its Minimum and Maximum.
        cuales_numeros(num_ch).Value = -valor_relativo

    End Sub


    ''' <summary>
    ''' The control gives the dB center of the view; the bottom is placed half a range below it.
    ''' With center 0 and range 80, the view spans -40 to 40.
    ''' </summary>
    Private Sub NumericUpDown45_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown45.ValueChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim A As Single

        A = sender.value

        vision_respuesta.nivel_de_abajo = A - vision_respuesta.rango_dinamico / 2
        variacion_en_el_sistema()
    End Sub
    ''' <summary>
    ''' Changes the view span while keeping its center. The new range is four times the chosen
    ''' number, so choosing 10 gives 40, and with center -20 the view spans -40 to 0.
    ''' </summary>
    Private Sub ComboBox43_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox43.SelectedIndexChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim RANGO_ELEGIDO As Single
        Dim CENTRO_ACTUAL As Object
        RANGO_ELEGIDO = Val(sender.text)
        Dim I As Single = RANGO_ELEGIDO * 4
        ' The center is read before rango_dinamico is replaced, so the new bottom is built from
        ' the old center.
        CENTRO_ACTUAL = vision_respuesta.centro_en_db_actual()
        vision_respuesta.rango_dinamico = I
        vision_respuesta.nivel_de_abajo = CENTRO_ACTUAL - vision_respuesta.rango_dinamico / 2
        variacion_en_el_sistema()
    End Sub
    ''' <summary>
    ''' Shared handler for the sum checkboxes: the sender's Tag must hold the trace index.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged, CheckBox35.CheckedChanged, CheckBox36.CheckedChanged, CheckBox37.CheckedChanged, CheckBox38.CheckedChanged, CheckBox39.CheckedChanged, CheckBox40.CheckedChanged, CheckBox41.CheckedChanged, CheckBox42.CheckedChanged, CheckBox43.CheckedChanged, CheckBox76.CheckedChanged, CheckBox72.CheckedChanged, CheckBox68.CheckedChanged, CheckBox64.CheckedChanged, CheckBox60.CheckedChanged, CheckBox56.CheckedChanged, CheckBox52.CheckedChanged, CheckBox48.CheckedChanged, CheckBox44.CheckedChanged
        If controles_deshabilitados = True Then Exit Sub
        Dim i As Integer
        i = sender.tag
        respuesta(i).estado_de_suma = sender.checked
        ' Assigned on every change, checked or not, so each trace is routed to sum 1.
        respuesta(i).suma_yendo_a = 1
        variacion_en_el_sistema()

    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' The project text is emptied and rebuilt from the current traces before either save path
        ' uses it.
        proyecto.Clear()
        guarda_variable_proyecto()

        Dim osw As StreamWriter

        ' Before the project has a path, only the save dialog is shown and this method writes
        ' nothing.
        If proyecto_guardado = False Then

            SaveFileDialog1.Filter = "Save a Virtual FFT project file |*.freak"

            SaveFileDialog1.Title = "Save a Virtual FFT project file"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.RestoreDirectory = True
            SaveFileDialog1.ShowDialog()
        Else
            ' The existing file is deleted and a new one is written with the whole project text.
            If My.Computer.FileSystem.FileExists(ruta_proyecto_guardado) Then My.Computer.FileSystem.DeleteFile(ruta_proyecto_guardado)
            osw = New StreamWriter(ruta_proyecto_guardado)
            osw.Write(proyecto)
            osw.Close()
            osw.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Writes the project as a fixed sequence of agrega_a_proyecto entries: a format string, the
    ''' curve count, 22 entries per trace (12 settings and 10 placeholders), then the sum block,
    ''' then each trace's imported points. A reader must take the entries back in exactly this
    ''' order.
    ''' </summary>
    Public Sub guarda_variable_proyecto()

        agrega_a_proyecto("FREQ_EXPLORER_100")
        agrega_a_proyecto(numero_maximo_de_curvas)
        Dim i As Integer
        Dim contador2 As Integer
        ' Traces run from 1 to numero_maximo_de_curvas - 1, and respuesta(11) is written
        ' separately as the sum.
        For i = 1 To numero_maximo_de_curvas - 1

            agrega_a_proyecto(respuesta(i).estado)
            agrega_a_proyecto(respuesta(i).boolean_hi_cut_encendido)
            agrega_a_proyecto(respuesta(i).tipo_de_filtro_hi_cut)
            agrega_a_proyecto(respuesta(i).hi_cut_frecuencia_de_corte)
            agrega_a_proyecto(respuesta(i).boolean_low_cut_encendido)
            agrega_a_proyecto(respuesta(i).tipo_de_filtro_low_cut)
            agrega_a_proyecto(respuesta(i).low_cut_frecuencia_de_corte)
            agrega_a_proyecto(respuesta(i).delay)
            agrega_a_proyecto(respuesta(i).gain)
            agrega_a_proyecto(respuesta(i).estado_de_suma)
            agrega_a_proyecto(respuesta(i).suma_yendo_a)
            agrega_a_proyecto(respuesta(i).polaridad)
            agrega_a_proyecto("future use 1")
            agrega_a_proyecto("2")
            agrega_a_proyecto("3")
            agrega_a_proyecto("4")
            agrega_a_proyecto("5")
            agrega_a_proyecto("6")
            agrega_a_proyecto("7")
            agrega_a_proyecto("8")
            agrega_a_proyecto("9")
            agrega_a_proyecto("10")
        Next


        ' Sum block: label, state and 10 placeholders, 12 entries in all.
        agrega_a_proyecto("Suma1")
        agrega_a_proyecto(respuesta(11).estado)
        agrega_a_proyecto("future use for sum 1")
        agrega_a_proyecto("2")
        agrega_a_proyecto("3")
        agrega_a_proyecto("4")
        agrega_a_proyecto("5")
        agrega_a_proyecto("6")
        agrega_a_proyecto("7")
        agrega_a_proyecto("8")
        agrega_a_proyecto("9")
        agrega_a_proyecto("10")


        ' Every trace writes its imported flag, and only imported traces follow it with a count
        ' and points.
        For i = 1 To numero_maximo_de_curvas - 1

            agrega_a_proyecto(respuesta(i).curva_importada)
            If respuesta(i).curva_importada = True Then
                agrega_a_proyecto(respuesta(i).numero_de_frecuencias)
                ' Starts at slot 0, which the import branches never fill, so a trace with n points
                ' writes n + 1 triples; 3 points give 4.
                For contador2 = 0 To respuesta(i).numero_de_frecuencias
                    agrega_a_proyecto(respuesta(i).frecuencia(contador2).frecuencia)
                    agrega_a_proyecto(respuesta(i).frecuencia(contador2).nivel)
                    agrega_a_proyecto(respuesta(i).frecuencia(contador2).angulo_de_fase)

                Next
            End If
        Next
    End Sub


End Class
