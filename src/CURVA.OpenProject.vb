' Loads a line-by-line project file into the shared respuesta array and keeps the form's per-trace
' controls in step with it. Button27 opens the file dialog, FileOk hands the stream to
' abre_archivo_proyecto, and that routine calls actualiza_controles and then
' variacion_en_el_sistema. Indexes 1 to numero_maximo_de_curvas - 1 are traces, and index 11 is
' the sum. The controles_deshabilitados flag makes the change handlers return early while code
' itself sets controls. Each edit handler writes one field of respuesta and recomputes. Other
' buttons copy the sum into a trace or export trace 1 as text.
Partial Public Class CURVA
    Inherits System.Windows.Forms.Form

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Me.OpenFileDialog1.Filter = "Virtual FFT Project (*.freak)|*.freak"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.Title = "Opens a Virtual FFT Project"
        Me.OpenFileDialog1.RestoreDirectory = True
        ' The return value is ignored, because loading happens in the FileOk handler, and that
        ' event fires only when a file is confirmed.
        Me.OpenFileDialog1.ShowDialog()
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' The Using block closes the reader after loading, even when abre_archivo_proyecto throws.
        Using archivo_proyecto As New System.IO.StreamReader(Me.OpenFileDialog1.OpenFile())
            Me.Text = "Opening project, please wait..."
            Call abre_archivo_proyecto(archivo_proyecto, Me.OpenFileDialog1.FileName)
        End Using
    End Sub
    ''' <summary>
    ''' The format is purely positional: each ReadLine takes the next line, so the reads must keep
    ''' the writer's exact order, and one line out of step shifts every later field. Val turns a
    ''' non-numeric line into 0.
    ''' </summary>
    Public Sub abre_archivo_proyecto(ByVal lector As System.IO.StreamReader, ByVal ruta As String)
        Dim dato, i, j As Integer
        lector.ReadLine() 'letrero descripcion
        ' The loops run to this value minus one, so a stored 11 loads traces 1 to 10.
        numero_maximo_de_curvas = Val(lector.ReadLine())
        'lee todas las respuestas sin archivo
        For i = 1 To numero_maximo_de_curvas - 1
            ' Equals is case-sensitive, so any text other than exactly "True", including "true",
            ' loads as False.
            If lector.ReadLine.Equals("True") Then
                respuesta(i).estado = True
            Else
                respuesta(i).estado = False
            End If
            If lector.ReadLine.Equals("True") Then
                respuesta(i).boolean_hi_cut_encendido = True
            Else
                respuesta(i).boolean_hi_cut_encendido = False
            End If
            respuesta(i).tipo_de_filtro_hi_cut = Val(lector.ReadLine())
            respuesta(i).hi_cut_frecuencia_de_corte = Val(lector.ReadLine())
            If lector.ReadLine.Equals("True") Then
                respuesta(i).boolean_low_cut_encendido = True
            Else
                respuesta(i).boolean_low_cut_encendido = False
            End If
            respuesta(i).tipo_de_filtro_low_cut = Val(lector.ReadLine())
            respuesta(i).low_cut_frecuencia_de_corte = Val(lector.ReadLine())
            respuesta(i).delay = Val(lector.ReadLine())
            respuesta(i).gain = Val(lector.ReadLine())
            If lector.ReadLine.Equals("True") Then
                respuesta(i).estado_de_suma = True
            Else
                respuesta(i).estado_de_suma = False
            End If
            respuesta(i).suma_yendo_a = Val(lector.ReadLine())
            respuesta(i).polaridad = Val(lector.ReadLine())
            ' Each trace block is 22 lines: the 12 settings above and 10 lines that are read and
            ' discarded.
            For j = 1 To 10
                lector.ReadLine()
            Next
        Next i
        lector.ReadLine() 'lee en blanco
        ' Only the sum's on/off state is restored for index 11.
        If lector.ReadLine.Equals("True") Then      'true o false  
            respuesta(11).estado = True
        Else
            respuesta(11).estado = False
        End If
        'lee las salidas ya
        For j = 1 To 10
            lector.ReadLine()
        Next

        'Lee las respuestas que tengan archivo
        For i = 1 To numero_maximo_de_curvas - 1
            If lector.ReadLine.Equals("True") Then      'true o false  
                respuesta(i).curva_importada = True
            Else
                respuesta(i).curva_importada = False
            End If
            If respuesta(i).curva_importada = True Then
                respuesta(i).numero_de_frecuencias = Val(lector.ReadLine())
                ' The upper bound is inclusive. A count of 3 reads points 0 to 3, so that trace
                ' takes the flag, the count and 4 triples, which is 14 lines.
                For dato = 0 To respuesta(i).numero_de_frecuencias
                    respuesta(i).frecuencia(dato).frecuencia = Val(lector.ReadLine())
                    respuesta(i).frecuencia(dato).nivel = Val(lector.ReadLine())
                    respuesta(i).frecuencia(dato).angulo_de_fase = Val(lector.ReadLine())
                Next
            End If
        Next i
        ' Controls are filled before the recompute, and the title is restored only if both steps
        ' above run without throwing.
        Call actualiza_controles()
        Me.Text = version
        Call variacion_en_el_sistema()
    End Sub
    ''' <summary>
    ''' Copies every trace's stored settings into its controls, so the screen matches respuesta
    ''' after a load.
    ''' </summary>
    Public Sub actualiza_controles()
        Dim i As Integer
        ' While the flag is set, the change handlers exit early, so filling a control neither
        ' writes back into respuesta nor triggers one recompute per control.
        controles_deshabilitados = True
        Try
            For i = 1 To numero_maximo_de_curvas - 1
                trazo_active_checkbox(i).Checked = respuesta(i).estado
                trazo_lpf_checkbox(i).Checked = respuesta(i).boolean_hi_cut_encendido
                trazo_lpf_tipo_combobox(i).SelectedIndex = respuesta(i).tipo_de_filtro_hi_cut
                ' Assigning a NumericUpDown a value outside its Minimum and Maximum throws. The
                ' throw stops the loop, so later traces keep their old controls.
                trazo_lpf_xfrec_numericupdown(i).Value = respuesta(i).hi_cut_frecuencia_de_corte
                trazo_hpf_checkbox(i).Checked = respuesta(i).boolean_low_cut_encendido
                trazo_hpf_tipo_combobox(i).SelectedIndex = respuesta(i).tipo_de_filtro_low_cut
                trazo_hpf_xfrec_numericupdown(i).Value = respuesta(i).low_cut_frecuencia_de_corte
                trazo_delay_numericupdown(i).Value = respuesta(i).delay
                trazo_gain_numericupdown(i).Value = respuesta(i).gain
                trazo_sumado_checkbox(i).Checked = respuesta(i).estado_de_suma
                ' The stored target sum is 1-based and the combo is 0-based, so sum 1 selects
                ' index 0.
                trazo_va_a_suma_n_combobox(i).SelectedIndex = respuesta(i).suma_yendo_a - 1
                ' Polarity is stored in degrees by the polarity handler. 0 selects the first
                ' entry, and any other value, such as 180, selects the second.
                If respuesta(i).polaridad = 0 Then
                    trazo_polaridad(i).SelectedIndex = 0
                Else
                    trazo_polaridad(i).SelectedIndex = 1
                End If
            Next i
            CheckBox79.Checked = respuesta(11).estado
        Finally
            ' The flag is cleared even when a loaded value throws, so later edits are not ignored.
            controles_deshabilitados = False
        End Try
    End Sub
    ''' <summary>
    ''' Shows trace 2's point at index 1, its last point and its point count. No Handles clause
    ''' wires this declaration to a button.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("frecuencia minima r2 : " & CStr(respuesta(2).frecuencia(1).frecuencia))
        MsgBox("frecuencia_maxima r2:  " & CStr(respuesta(2).frecuencia(respuesta(2).numero_de_frecuencias).frecuencia))
        MsgBox("numero de frec r2:  " & CStr(respuesta(2).numero_de_frecuencias))
    End Sub
    ''' <summary>
    ''' Shows the same three values for trace 1, and it is likewise not wired to a button here.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("frecuencia minima r1 : " & CStr(respuesta(1).frecuencia(1).frecuencia))
        MsgBox("frecuencia_maxima r1:  " & CStr(respuesta(1).frecuencia(respuesta(1).numero_de_frecuencias).frecuencia))
        MsgBox("numero de frec r1:  " & CStr(respuesta(1).numero_de_frecuencias))
    End Sub
    ''' <summary>
    ''' Copies the computed sum curve into the trace chosen in ComboBox102, turning it into a fixed
    ''' imported curve.
    ''' </summary>
    Private Sub Button29_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim destino, dato As Integer
        If respuesta(11).autorizacion_porque_hay_datos = False Then
            MsgBox("No trace is going to Sum 1")
            Exit Sub
        End If
        ' Val reads the combo text, so "3" makes trace 3 the destination.
        destino = Val(ComboBox102.Text)
        ' Values are copied, not the points, so later changes of the sum leave the copy as it was.
        respuesta(destino).numero_de_frecuencias = respuesta(11).numero_de_frecuencias
        ' Like the loader, this copies count + 1 points, from 0 to the count.
        For dato = 0 To respuesta(11).numero_de_frecuencias
            respuesta(destino).frecuencia(dato).frecuencia = respuesta(11).frecuencia(dato).frecuencia
            respuesta(destino).frecuencia(dato).nivel = respuesta(11).frecuencia(dato).nivel
            respuesta(destino).frecuencia(dato).angulo_de_fase = respuesta(11).frecuencia(dato).angulo_de_fase
        Next
        ' Marking the trace as imported makes it behave like a curve read from a file.
        respuesta(destino).curva_importada = True
        trazo_active_checkbox(destino).Checked = True
        Call variacion_en_el_sistema()
    End Sub
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim dato As Integer
        Dim texto As New System.Text.StringBuilder
        ' Angle numbers go in steps of 5 degrees: 0 is 0º, 1 is 5º, 2 is 10º.
        Dim angulo_real As Integer = Val(TextBox57.Text) * 5
        ' angulo_real is an Integer, so the product is rounded half to even: "2.5" gives 12.5,
        ' which is stored as 12.
        TextBox60.Text = angulo_real
        ' Builds one tab-separated row per point of trace 1, starting at index 1, so point 0 is
        ' not exported. The columns are TextBox56's text, the angle, frequency, level and phase.
        For dato = 1 To respuesta(1).numero_de_frecuencias
            texto.Append(TextBox56.Text & vbTab & angulo_real & vbTab & respuesta(1).frecuencia(dato).frecuencia & vbTab & respuesta(1).frecuencia(dato).nivel & vbTab & respuesta(1).frecuencia(dato).angulo_de_fase & vbNewLine)
        Next
        TextBox55.Text = texto.ToString
    End Sub
    ''' <summary>
    ''' Handles the ten hi-cut filter-type combos, one per trace.
    ''' </summary>
    Private Sub ComboBox68_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBox68.SelectedIndexChanged, ComboBox70.SelectedIndexChanged, ComboBox74.SelectedIndexChanged, ComboBox78.SelectedIndexChanged, ComboBox82.SelectedIndexChanged, ComboBox86.SelectedIndexChanged, ComboBox90.SelectedIndexChanged, ComboBox94.SelectedIndexChanged, ComboBox98.SelectedIndexChanged
        Dim cual_id As Integer
        Dim este_combobox As ComboBox
        If controles_deshabilitados Then Exit Sub
        ' Each combo's Tag holds its trace index, and the late-bound read converts it to Integer.
        cual_id = sender.tag
        este_combobox = CType(sender, ComboBox)
        respuesta(cual_id).tipo_de_filtro_hi_cut = este_combobox.SelectedIndex
        Call variacion_en_el_sistema()
    End Sub
    ''' <summary>
    ''' Does the same for the ten low-cut filter-type combos, storing into the low-cut field.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox71.SelectedIndexChanged, ComboBox75.SelectedIndexChanged, ComboBox79.SelectedIndexChanged, ComboBox87.SelectedIndexChanged, ComboBox83.SelectedIndexChanged, ComboBox91.SelectedIndexChanged, ComboBox95.SelectedIndexChanged, ComboBox99.SelectedIndexChanged
        Dim cual_id As Integer
        Dim este_combobox As ComboBox
        If controles_deshabilitados Then Exit Sub
        cual_id = sender.tag
        este_combobox = CType(sender, ComboBox)
        respuesta(cual_id).tipo_de_filtro_low_cut = este_combobox.SelectedIndex
        Call variacion_en_el_sistema()
    End Sub

    ''' <summary>
    ''' Handles the ten polarity combos, which use the same Tag scheme.
    ''' </summary>
    Private Sub ComboBox58_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox58.SelectedIndexChanged, ComboBox69.SelectedIndexChanged, ComboBox73.SelectedIndexChanged, ComboBox77.SelectedIndexChanged, ComboBox81.SelectedIndexChanged, ComboBox101.SelectedIndexChanged, ComboBox89.SelectedIndexChanged, ComboBox85.SelectedIndexChanged, ComboBox93.SelectedIndexChanged, ComboBox97.SelectedIndexChanged
        Dim cb As ComboBox = CType(sender, ComboBox)
        Dim a As Single, i As Integer
        If controles_deshabilitados Then Exit Sub
        a = cb.SelectedIndex
        i = cb.Tag
        ' Index 0 stores 0 degrees and index 1 stores 180, which actualiza_controles maps back to
        ' the same entries.
        respuesta(i).polaridad = a * 180
        Call variacion_en_el_sistema()
    End Sub
    ''' <summary>
    ''' Toggles the sum on or off. It flips the stored state rather than reading the box, so the box
    ''' and respuesta(11).estado must stay in step.
    ''' </summary>
    Private Sub CheckBox79_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox79.CheckedChanged
        Dim hay_una_sumable As Boolean, i As Integer

        If controles_deshabilitados Then Exit Sub
        ' This scan always covers traces 1 to 10, whatever numero_maximo_de_curvas is.
        For i = 1 To 10
            If respuesta(i).estado_de_suma Then
                hay_una_sumable = True
            End If
        Next
        ' Turning the sum off needs no check, while turning it on needs at least one trace routed
        ' to a sum.
        If respuesta(11).estado Then
            respuesta(11).estado = False
            Call variacion_en_el_sistema()
        ElseIf hay_una_sumable Then
            respuesta(11).estado = True
            Call variacion_en_el_sistema()
        Else
            MsgBox("No curves are going to sum")
            ' The flag makes the CheckedChanged event raised by unchecking return at once, so the
            ' refusal does not toggle the state.
            controles_deshabilitados = True
            sender.checked = False
            controles_deshabilitados = False
        End If
    End Sub
End Class
