''' <summary>
''' Exercises the curve and chart-scale types directly, without a form. curva_de_respuesta is
''' checked for interpolation between its points and for its answers outside them. The two view
''' types are checked for mapping values to pixels and back, and the phase view also wraps degrees
''' into -180 to 180.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub Curve_interpolates_between_points_and_answers_outside_them()
        Dim curve As New curva_de_respuesta()
        curve.frecuencia(0).frecuencia = 100 : curve.frecuencia(0).nivel = 0
        curve.frecuencia(1).frecuencia = 100 : curve.frecuencia(1).nivel = -2 : curve.frecuencia(1).angulo_de_fase = 10
        curve.frecuencia(2).frecuencia = 110 : curve.frecuencia(2).nivel = 0 : curve.frecuencia(2).angulo_de_fase = 30
        curve.numero_de_frecuencias = 2
        curve.gain = 1

        Assert.Equal(0.0, CDbl(curve.nivel_en(105)), 4)  ' -1 dB halfway, plus the gain
        ' Phase is interpolated the same way: halfway from 10 to 30 gives 20.
        Assert.Equal(20.0, CDbl(curve.grados_en(105)), 4)
        Assert.Equal(-100.0, CDbl(curve.nivel_en(50)))   ' below the first point: no gain added
        Assert.Equal(-100.0, CDbl(curve.nivel_en(20)))
        Assert.Equal(-100.0, CDbl(curve.nivel_en(200)))
        Assert.Equal(0.0, CDbl(curve.grados_en(200)))
    End Sub

    <Fact>
    Public Sub Level_view_maps_levels_and_frequencies_to_pixels_and_back()
        Dim view As New parametros_de_visualizacion_de_rf(1000, 240, 20, 20480, -12, 24)

        ' A 24 dB span centred on 0 over 240 pixels gives 10 pixels per dB, so -12 maps to the
        ' bottom (240) and 12 to the top (0).
        Assert.Equal(240.0, CDbl(view.ordenada(-12)))
        Assert.Equal(0.0, CDbl(view.ordenada(12)))
        Assert.Equal(120.0, CDbl(view.ordenada(0)))
        Assert.Equal(0.0, CDbl(view.ordenada_invertida(120)), 4)
        Assert.Equal(0.0, CDbl(view.centro_en_db_actual()), 4)
        ' Frequency is logarithmic across 1000 pixels. From 20 to 20480 is ten octaves, so pixel
        ' 500 lies five octaves up: 20 × 32 = 640.
        Assert.Equal(20.0, CDbl(view.absisa_invertida(0)), 3)
        Assert.Equal(640.0, CDbl(view.absisa_invertida(500)), 2)
        Assert.Equal(20480.0, CDbl(view.absisa_invertida(1000)), 1)
    End Sub

    <Fact>
    Public Sub Phase_view_wraps_degrees_into_minus_180_to_180()
        Dim view As New parametros_de_visualizacion_de_r_fase(1000, 360, 20, 20480, -180, 180)

        Assert.Equal(180.0, CDbl(view.ordenada(0)))
        ' Angles 360 apart share a pixel: -200 lands with 160, and -540 wraps to 180.
        Assert.Equal(view.ordenada(160), view.ordenada(-200))
        Assert.Equal(view.ordenada(-160), view.ordenada(200))
        Assert.Equal(view.ordenada(180), view.ordenada(-540))
        Assert.Equal(90.0, CDbl(view.ordenada_invertida(90)), 4)
        Assert.Equal(640.0, CDbl(view.absisa_invertida(500)), 2)
    End Sub

End Class
