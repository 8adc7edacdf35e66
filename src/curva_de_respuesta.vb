''' <summary>
''' Models a frequency response as a table of points, each with a frequency, level and phase, plus a
''' global gain, delay, polarity and switchable low-cut and high-cut filters. nivel_en and grados_en
''' linearly interpolate the table at any frequency. They then add the attenuation or phase shift of
''' each active filter, computed by dispatchers that turn a type code into an order and pick a
''' Butterworth or Linkwitz formula. Every formula works in angular frequency, multiplying both the
''' query and the cutoff by 2π, and sexagesimal turns arctangents into degrees. The constructor must
''' allocate every table slot before resetear fills a default log-spaced grid.
''' </summary>
Public Class curva_de_respuesta
    Public autorizacion_porque_hay_datos As Boolean = False
    Public curva_importada As Boolean = False
    Public numero_de_frecuencias As Integer = 10
    Public numero_maximo_de_frecuencias As Integer = 30000

    ''' <summary>
    ''' Holds numero_maximo_de_frecuencias + 1 slots (indices 0 to 30000); nivel_en and grados_en
    ''' read only up to numero_de_frecuencias, so that field is the last valid index rather than a
    ''' count.
    ''' </summary>
    Public frecuencia(numero_maximo_de_frecuencias) As frecuencia_gain_angulo

    Public lapiz As Pen
    Public estado As Boolean = False
    ''' <summary>
    ''' Delay in milliseconds: corrimiento_por_delay divides it by 1000 before turning it into
    ''' phase, and grados_en skips it entirely when it is zero.
    ''' </summary>
    Public delay As Single
    ''' <summary>
    ''' Offset in dB added to each in-range value nivel_en returns; the -100 out-of-range result is
    ''' returned without it.
    ''' </summary>
    Public gain As Single
    ''' <summary>
    ''' Degrees added to each phase grados_en returns, except the 0 it gives outside the table's
    ''' range.
    ''' </summary>
    Public polaridad As Single = 0

    ''' <summary>
    ''' Filter type codes 0 to 5 are shared by both cut filters; the dispatchers test them in If
    ''' chains, so an unknown code leaves the attenuation and phase at 0.
    ''' </summary>
    Public Shared TIPO_DE_FILTRO_BUTTERWORTH_6 As Integer = 0
    ''' <summary>
    ''' The low-cut starts as code 0 at 200 Hz and affects nivel_en and grados_en only while
    ''' boolean_low_cut_encendido is True.
    ''' </summary>
    Public tipo_de_filtro_low_cut As Integer = TIPO_DE_FILTRO_BUTTERWORTH_6
    Public boolean_low_cut_encendido As Boolean = False
    Public low_cut_frecuencia_de_corte As Single = 200

    Public Shared TIPO_DE_FILTRO_BUTTERWORTH_12 As Integer = 1
    Public Shared TIPO_DE_FILTRO_BUTTERWORTH_18 As Integer = 2
    Public Shared TIPO_DE_FILTRO_BUTTERWORTH_24 As Integer = 3
    Public Shared TIPO_DE_FILTRO_LR_12 As Integer = 4
    Public Shared TIPO_DE_FILTRO_LR_24 As Integer = 5
    ''' <summary>
    ''' The hi-cut likewise starts as code 0 at 200 Hz and counts only while
    ''' boolean_hi_cut_encendido is True.
    ''' </summary>
    Public tipo_de_filtro_hi_cut As Integer = TIPO_DE_FILTRO_BUTTERWORTH_6
    Public boolean_hi_cut_encendido As Boolean = False
    Public hi_cut_frecuencia_de_corte As Single = 200

    Public estado_de_suma = False
    Public suma_yendo_a As Integer = 1

    Public amplitud_volatil As Single
    Public fase_volatil As Single
    Public vector_x_volatil As Single
    Public vector_y_volatil As Single

    Public Sub New()

        ' Each slot must exist before resetear writes into its fields, and the loop covers all
        ' 30001 slots, so any index up to numero_maximo_de_frecuencias can be written without
        ' allocating.
        For i As Integer = 0 To numero_maximo_de_frecuencias
            frecuencia(i) = New frecuencia_gain_angulo
        Next
        resetear()
        lapiz = New Pen(Color.Red, 3)


    End Sub

    ''' <summary>
    ''' Rebuilds a default flat grid of 241 points spaced 24 per octave from 20 Hz, each at level 0
    ''' dB and phase 0, and makes index 240 the last valid one.
    ''' </summary>
    Public Sub resetear()
        For i = 0 To 240
            ' Example: i = 0 gives 20 Hz, i = 24 gives 40 Hz, i = 240 gives 20 * 2^10 = 20480 Hz.
            frecuencia(i).frecuencia = 20 * 2 ^ (1 / 24 * i)
            frecuencia(i).nivel = 0
            frecuencia(i).angulo_de_fase = 0


        Next
        numero_de_frecuencias = 240
    End Sub
    ''' <summary>
    ''' Returns the level in dB at any frequency by linear interpolation between the two
    ''' neighbouring table points, plus active filter attenuation and gain. It assumes frequencies
    ''' ascend with index, since the search takes the first point at or above the query.
    ''' </summary>
    Public Function nivel_en(ByVal frecuencia_ As Single)
        Dim frecuencia_baja_ As Integer = 1
        Dim frecuencia_alta_ As Integer = 1
        Dim distancia_a_la_frecuencia_alta As Single
        Dim distancia_a_la_frecuencia_baja As Single
        Dim a As Single
        ' An exact match on the first or last table frequency takes that stored level directly and
        ' then has gain added.
        Select Case frecuencia_
            Case frecuencia(0).frecuencia
                a = frecuencia(0).nivel
            Case frecuencia(numero_de_frecuencias).frecuencia
                a = frecuencia(numero_de_frecuencias).nivel
            Case Else
                ' A query below the table leaves the lower index at -1, and one above it leaves
                ' both indices at 1, but the range check below returns before either is used.
                For i = 0 To numero_de_frecuencias
                    If frecuencia(i).frecuencia >= frecuencia_ Then
                        frecuencia_alta_ = i
                        frecuencia_baja_ = i - 1
                        Exit For
                    End If
                Next
                If frecuencia_ < frecuencia(0).frecuencia Or frecuencia_ > frecuencia(numero_de_frecuencias).frecuencia Then Return -100
                distancia_a_la_frecuencia_baja = frecuencia_ - frecuencia(frecuencia_baja_).frecuencia
                distancia_a_la_frecuencia_alta = frecuencia(frecuencia_alta_).frecuencia - frecuencia_
                ' Weights each neighbour by the distance to the other one. Example: 100 Hz at 0 dB
                ' and 110 Hz at -6 dB, query 105 Hz: (5 * -6 + 5 * 0) / 10 = -3 dB. An exact
                ' interior match has zero distance to the upper point and returns its level.
                a = (distancia_a_la_frecuencia_baja * frecuencia(frecuencia_alta_).nivel + distancia_a_la_frecuencia_alta * frecuencia(frecuencia_baja_).nivel) / (frecuencia(frecuencia_alta_).frecuencia - frecuencia(frecuencia_baja_).frecuencia)
                ' Filter attenuations are added only in this interpolated branch, after the range
                ' check has passed.
                If boolean_low_cut_encendido Then a += atenuacion_low_cut(frecuencia_)
                If boolean_hi_cut_encendido Then a += atenuacion_hi_cut(frecuencia_)
        End Select
        Return a + gain

    End Function
    ''' <summary>
    ''' Returns the phase in degrees at any frequency, interpolated like nivel_en but over indices 1
    ''' through numero_de_frecuencias, then adds filter phase shifts, delay phase and polarity;
    ''' outside that range it returns 0.
    ''' </summary>
    Public Function grados_en(ByVal frecuencia_ As Single)

        Dim frecuencia_baja_ As Integer = 1
        Dim frecuencia_alta_ As Integer = 1
        Dim distancia_a_la_frecuencia_alta As Single
        Dim distancia_a_la_frecuencia_baja As Single
        Dim a As Single
        Select Case frecuencia_
            Case frecuencia(1).frecuencia
                Return frecuencia(1).angulo_de_fase + polaridad
            Case frecuencia(numero_de_frecuencias).frecuencia
                Return frecuencia(numero_de_frecuencias).angulo_de_fase + polaridad
            Case Else
                ' The strict comparison makes an exact interior match the lower neighbour, with
                ' distance 0, so the stored phase of that point is used.
                For i = 1 To numero_de_frecuencias
                    If frecuencia(i).frecuencia > frecuencia_ Then
                        frecuencia_alta_ = i
                        frecuencia_baja_ = i - 1
                        Exit For
                    End If
                Next
                If frecuencia_ < frecuencia(1).frecuencia Or frecuencia_ > frecuencia(numero_de_frecuencias).frecuencia Then Return 0
                distancia_a_la_frecuencia_baja = frecuencia_ - frecuencia(frecuencia_baja_).frecuencia
                distancia_a_la_frecuencia_alta = frecuencia(frecuencia_alta_).frecuencia - frecuencia_
                a = (distancia_a_la_frecuencia_baja * frecuencia(frecuencia_alta_).angulo_de_fase + distancia_a_la_frecuencia_alta * frecuencia(frecuencia_baja_).angulo_de_fase) / (frecuencia(frecuencia_alta_).frecuencia - frecuencia(frecuencia_baja_).frecuencia)
                If boolean_low_cut_encendido Then a += corrimiento_fase_low_cut(frecuencia_)
                If boolean_hi_cut_encendido Then a += corrimiento_fase_hi_cut(frecuencia_)
                If delay <> 0 Then a += corrimiento_por_delay(frecuencia_)

                Return a + polaridad
        End Select

    End Function
    ''' <summary>
    ''' Chooses the low-cut magnitude formula: Butterworth codes pass orders 1 to 4, and the LR
    ''' codes pass 2 and 4 to the Linkwitz formula.
    ''' </summary>
    Public Function atenuacion_low_cut(ByVal frecuencia_ As Single)
        Dim f As Single = frecuencia_
        Dim a As Single
        If tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_6 Then
            a = atenuacion_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 1)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_12 Then
            a = atenuacion_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_18 Then
            a = atenuacion_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 3)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_24 Then
            a = atenuacion_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 4)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_LR_12 Then
            a = atenuacion_low_cut_linkwitzr(f, low_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_LR_24 Then
            a = atenuacion_low_cut_linkwitzr(f, low_cut_frecuencia_de_corte, 4)
        End If
        Return a
    End Function
    ''' <summary>
    ''' Uses the same type-to-order mapping as atenuacion_low_cut, but for phase.
    ''' </summary>
    Public Function corrimiento_fase_low_cut(ByVal frecuencia_ As Single)
        Dim f As Single = frecuencia_
        Dim a As Single
        If tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_6 Then
            a = corrimiento_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 1)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_12 Then
            a = corrimiento_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_18 Then
            a = corrimiento_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 3)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_BUTTERWORTH_24 Then
            a = corrimiento_low_cut_butterworth(f, low_cut_frecuencia_de_corte, 4)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_LR_12 Then
            a = corrimiento_low_cut_linkwitzr(f, low_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_low_cut = TIPO_DE_FILTRO_LR_24 Then
            a = corrimiento_low_cut_linkwitzr(f, low_cut_frecuencia_de_corte, 4)
        End If
        Return a
    End Function
    ''' <summary>
    ''' Maps each hi-cut type to an order from 1 to 4 passed to corrimiento_hi_cut_butterworth.
    ''' </summary>
    Public Function corrimiento_fase_hi_cut(ByVal frecuencia_ As Single)
        Dim f As Single = frecuencia_
        Dim a As Single
        If tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_6 Then
            a = corrimiento_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 1)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_12 Then
            a = corrimiento_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_18 Then
            a = corrimiento_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 3)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_24 Then
            a = corrimiento_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 4)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_LR_12 Then
            a = corrimiento_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_LR_24 Then
            a = corrimiento_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 4)
        End If
        Return a
    End Function
    ''' <summary>
    ''' Phase of a pure delay: -delay_seconds * 360 * f. Example: 1 ms at 250 Hz gives -90 degrees
    ''' and at 1000 Hz gives -360; the result is not wrapped into any range.
    ''' </summary>
    Public Function corrimiento_por_delay(ByVal frecuencia_ As Single)
        Dim a As Single
        Dim delay_ As Single
        Dim f As Single = frecuencia_
        delay_ = delay / 1000
        Dim periodo As Single = 1 / f
        a = -(delay_ * 360) / periodo
        Return a
    End Function
    ''' <summary>
    ''' Hi-cut counterpart of atenuacion_low_cut, sending the LR codes to
    ''' atenuacion_hi_cut_linkwitzr.
    ''' </summary>
    Public Function atenuacion_hi_cut(ByVal frecuencia_ As Single)
        Dim f As Single = frecuencia_
        Dim a As Single
        If tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_6 Then
            a = atenuacion_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 1)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_12 Then
            a = atenuacion_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_18 Then
            a = atenuacion_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 3)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_BUTTERWORTH_24 Then
            a = atenuacion_hi_cut_butterworth(f, hi_cut_frecuencia_de_corte, 4)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_LR_12 Then
            a = atenuacion_hi_cut_linkwitzr(f, hi_cut_frecuencia_de_corte, 2)
        ElseIf tipo_de_filtro_hi_cut = TIPO_DE_FILTRO_LR_24 Then
            a = atenuacion_hi_cut_linkwitzr(f, hi_cut_frecuencia_de_corte, 4)
        End If

        Return a
    End Function
    ''' <summary>
    ''' High-pass Butterworth magnitude w^n / sqrt(w^2n + wc^2n) in dB. At the cutoff the ratio is
    ''' 1/sqrt(2), about -3.01 dB for every order, and far below it the level drops about 6n dB per
    ''' octave. At f = 0 Math.Log10 receives 0 and gives negative infinity.
    ''' </summary>
    Public Function atenuacion_low_cut_butterworth(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI
        a = w ^ orden_de_filtro / Math.Sqrt(w ^ (2 * orden_de_filtro) + fc ^ (2 * (orden_de_filtro)))
        a = 20 * Math.Log10(a)
        Return a
    End Function
    ''' <summary>
    ''' Linkwitz-style magnitude w^n / (w^n + wc^n) in dB; at the cutoff the ratio is 1/2, about
    ''' -6.02 dB for either order.
    ''' </summary>
    Public Function atenuacion_low_cut_linkwitzr(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI
        a = w ^ orden_de_filtro / (w ^ orden_de_filtro + fc ^ orden_de_filtro)
        a = 20 * Math.Log10(a)
        Return a
    End Function
    ''' <summary>
    ''' Low-cut Butterworth phase in degrees for orders 1 to 4. For orders 2 to 4, N and M are the
    ''' real and imaginary parts of (wc + j w)^n. The If chain turns them into that number's angle
    ''' in 0 to 360 degrees, like a four-quadrant arctangent, and the result is 90n minus it. Any
    ''' other order returns 0.
    ''' </summary>
    Public Function corrimiento_low_cut_butterworth(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI

        If orden_de_filtro = 1 Then

            ' Example: at the cutoff atan(1) is 45 degrees, giving 90 - 45 = 45 degrees.
            a = Math.Atan(w / fc)
            a = 90 - sexagesimal(a)

        ElseIf orden_de_filtro = 2 Then

            Dim N As Single = fc ^ 2 - w ^ 2
            Dim M As Single = 2 * w * fc
            Dim angulo_de_fase_A As Single
            ' Example at the cutoff: N = 0 and M > 0 select 90, so the shift is 180 - 90 = 90
            ' degrees; at w = 0, M is 0 and N positive, giving 0 and a full 180.
            If N > 0 And M = 0 Then
                angulo_de_fase_A = 0
            ElseIf N > 0 And M > 0 Then
                angulo_de_fase_A = sexagesimal(Math.Atan(M / N))
            ElseIf N = 0 And M > 0 Then
                angulo_de_fase_A = 90
            ElseIf N < 0 And M > 0 Then
                angulo_de_fase_A = 180 - sexagesimal(Math.Atan(Math.Abs(M / N)))
            ElseIf N < 0 And M = 0 Then
                angulo_de_fase_A = 180
            ElseIf N < 0 And M < 0 Then
                angulo_de_fase_A = 180 + sexagesimal(Math.Atan(Math.Abs(M / N)))
            ElseIf N = 0 And M < 0 Then
                angulo_de_fase_A = 270
            ElseIf N > 0 And M < 0 Then
                angulo_de_fase_A = 360 - sexagesimal(Math.Atan(Math.Abs(M / N)))
            End If
            a = 180 - angulo_de_fase_A
        ElseIf orden_de_filtro = 3 Then
            ' Real and imaginary parts of (wc + j w)^3; at the cutoff they are about -2 wc^3 and 2
            ' wc^3, so the angle is 135 and the shift 270 - 135 = 135 degrees.
            Dim N As Single = fc ^ 3 - 3 * fc * w ^ 2
            Dim M As Single = 3 * w * fc ^ 2 - w ^ 3
            Dim angulo_de_fase_B As Single
            If N > 0 And M = 0 Then
                angulo_de_fase_B = 0
            ElseIf N > 0 And M > 0 Then
                angulo_de_fase_B = sexagesimal(Math.Atan(M / N))
            ElseIf N = 0 And M > 0 Then
                angulo_de_fase_B = 90
            ElseIf N < 0 And M > 0 Then
                angulo_de_fase_B = 180 - sexagesimal(Math.Atan(Math.Abs(M / N)))
            ElseIf N < 0 And M = 0 Then
                angulo_de_fase_B = 180
            ElseIf N < 0 And M < 0 Then
                angulo_de_fase_B = 180 + sexagesimal(Math.Atan(Math.Abs(M / N)))
            ElseIf N = 0 And M < 0 Then
                angulo_de_fase_B = 270
            ElseIf N > 0 And M < 0 Then
                angulo_de_fase_B = 360 - sexagesimal(Math.Atan(Math.Abs(M / N)))
            End If
            a = 270 - angulo_de_fase_B
        ElseIf orden_de_filtro = 4 Then

            ' Real and imaginary parts of (wc + j w)^4, whose angle from the chain below is
            ' subtracted from 360.
            Dim N As Single = fc ^ 4 - 6 * w ^ 2 * fc ^ 2 + w ^ 4
            Dim M As Single = 4 * fc ^ 3 * w - 4 * fc * w ^ 3
            Dim angulo_de_fase_C As Single
            If N > 0 And M = 0 Then
                angulo_de_fase_C = 0
            ElseIf N > 0 And M > 0 Then
                angulo_de_fase_C = sexagesimal(Math.Atan(M / N))
            ElseIf N = 0 And M > 0 Then
                angulo_de_fase_C = 90
            ElseIf N < 0 And M > 0 Then
                angulo_de_fase_C = 180 - sexagesimal(Math.Atan(Math.Abs(M / N)))
            ElseIf N < 0 And M = 0 Then
                angulo_de_fase_C = 180
            ElseIf N < 0 And M < 0 Then
                angulo_de_fase_C = 180 + sexagesimal(Math.Atan(Math.Abs(M / N)))
            ElseIf N = 0 And M < 0 Then
                angulo_de_fase_C = 270
            ElseIf N > 0 And M < 0 Then
                angulo_de_fase_C = 360 - sexagesimal(Math.Atan(Math.Abs(M / N)))
            End If
            a = 360 - angulo_de_fase_C
        End If

        Return a
    End Function
    ''' <summary>
    ''' Linkwitz-style phase 90n - n * atan(w / wc) in degrees. Example: order 4 at the cutoff gives
    ''' 360 - 4 * 45 = 180 and order 2 gives 90; corrimiento_fase_low_cut passes only orders 2 and
    ''' 4.
    ''' </summary>
    Public Function corrimiento_low_cut_linkwitzr(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI

        If orden_de_filtro = 1 Then

            a = Math.Atan(w / fc)
            a = 90 - sexagesimal(a)

        ElseIf orden_de_filtro = 2 Then

            Dim angulo_de_fase As Single = Math.Atan(w / fc)

            a = 180 - orden_de_filtro * sexagesimal(angulo_de_fase)

        ElseIf orden_de_filtro = 3 Then

            Dim angulo_de_fase As Single = Math.Atan(w / fc)

            a = 270 - orden_de_filtro * sexagesimal(angulo_de_fase)

        ElseIf orden_de_filtro = 4 Then

            Dim angulo_de_fase As Single = Math.Atan(w / fc)

            a = 360 - orden_de_filtro * sexagesimal(angulo_de_fase)

        End If

        Return a
    End Function
    ''' <summary>
    ''' Hi-cut phase n * atan(wc / w) - 90n in degrees, near 0 far below the cutoff and near -90n
    ''' far above it. Example: order 2 at the cutoff gives 2 * 45 - 180 = -90 degrees.
    ''' </summary>
    Public Function corrimiento_hi_cut_butterworth(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI

        If orden_de_filtro = 1 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 90

        ElseIf orden_de_filtro = 2 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 180

        ElseIf orden_de_filtro = 3 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 270

        ElseIf orden_de_filtro = 4 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 360

        End If

        Return a
    End Function
    ''' <summary>
    ''' Same expression as corrimiento_hi_cut_butterworth, n * atan(wc / w) - 90n, for orders 1 to
    ''' 4; other orders return 0.
    ''' </summary>
    Public Function corrimiento_hi_cut_linkwitzr(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI

        If orden_de_filtro = 1 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 90

        ElseIf orden_de_filtro = 2 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 180

        ElseIf orden_de_filtro = 3 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 270

        ElseIf orden_de_filtro = 4 Then

            a = Math.Atan(fc / w)
            a = orden_de_filtro * sexagesimal(a) - 360

        End If

        Return a
    End Function

    ''' <summary>
    ''' Converts degrees to radians, the inverse of sexagesimal.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)
        Return angulo * Math.PI / 180
    End Function
    ''' <summary>
    ''' Converts radians to degrees; each phase routine passes its Math.Atan results through it.
    ''' </summary>
    Public Function sexagesimal(ByVal angulo As Double)
        Return angulo * 180 / Math.PI
    End Function

    ''' <summary>
    ''' Low-pass counterpart of atenuacion_low_cut_butterworth: wc^n / sqrt(w^2n + wc^2n) in dB,
    ''' -3.01 dB at the cutoff for any order and near 0 dB far below it.
    ''' </summary>
    Public Function atenuacion_hi_cut_butterworth(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI
        a = fc ^ orden_de_filtro / Math.Sqrt(w ^ (2 * orden_de_filtro) + fc ^ (2 * (orden_de_filtro)))
        a = 20 * Math.Log10(a)
        Return a
    End Function
    ''' <summary>
    ''' Low-pass Linkwitz-style magnitude wc^n / (w^n + wc^n) in dB, about -6.02 dB at the cutoff.
    ''' </summary>
    Public Function atenuacion_hi_cut_linkwitzr(ByVal frecuencia_ As Single, ByVal frecuencia_de_corte As Single, ByVal orden_de_filtro As Single)
        Dim a As Single
        Dim f As Single = frecuencia_
        Dim fc As Single = frecuencia_de_corte * 2 * Math.PI
        Dim w As Single = f * 2 * Math.PI
        a = fc ^ orden_de_filtro / (w ^ orden_de_filtro + fc ^ orden_de_filtro)
        a = 20 * Math.Log10(a)
        Return a
    End Function


End Class
