Public Class parametros_de_visualizacion_de_rf

    Public ancho_de_canvas As Int32
    Public alto_de_canvas As Int32

    Public frecuencia_izquierda As Single
    Public frecuencia_derecha As Single
    Public nivel_de_abajo As Single
    Public rango_dinamico As Single

    Public boolean_dibujar_rejillas As Boolean = True

    Public Sub New(ByVal ancho_de_canvas_ As Int32, _
                   ByVal alto_de_canvas_ As Int32, _
                   ByVal frecuencia_izquierda_ As Single, _
                   ByVal frecuencia_derecha_ As Single, _
                   ByVal nivel_de_abajo_ As Single, _
                   ByVal rango_dinamico_ As Single)

        ancho_de_canvas = ancho_de_canvas_
        alto_de_canvas = alto_de_canvas_
        frecuencia_izquierda = frecuencia_izquierda_
        frecuencia_derecha = frecuencia_derecha_
        nivel_de_abajo = nivel_de_abajo_
        rango_dinamico = rango_dinamico_
    End Sub

    Function centro_en_db_actual()
        ' ordenada_invertida(0) is the top level, nivel_de_abajo + rango_dinamico, so this is the
        ' midpoint. For example, a bottom of -60 dB with an 80 dB range gives -20 dB.
        centro_en_db_actual = (ordenada_invertida(0) + nivel_de_abajo) / 2

    End Function

    Function absisa_invertida(ByVal x As Single)
        Dim frecuencia As Single
        Dim numero_de_octavas As Single

        ' x = 0 gives frecuencia_izquierda and x = ancho_de_canvas gives frecuencia_derecha, on a
        ' log2 scale.
        numero_de_octavas = Math.Log10(frecuencia_derecha / frecuencia_izquierda) / Math.Log10(2)

        numero_de_octavas = numero_de_octavas / (ancho_de_canvas)

        frecuencia = frecuencia_izquierda * (2 ^ (x * numero_de_octavas))

        Return frecuencia
    End Function

    Function ordenada_invertida(ByVal yy As Single)
        Dim nivelcito_ As Single
        nivelcito_ = nivel_de_abajo + ((alto_de_canvas - (yy))) * (rango_dinamico / (alto_de_canvas))
        Return nivelcito_
    End Function

    Function ordenada(ByVal nivelcito_ As Single)
        '-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
        'Convierte el nivel en dB a una coordenada vertical en pixels
        '-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-=-
        'Incoming level in dB to convert into vertical pixel coodinate.
        Dim yy As Single
        ' Levels are not clamped, so values outside the range give y below 0 or above
        ' alto_de_canvas. rango_dinamico must not be zero.
        yy = alto_de_canvas - (nivelcito_ - nivel_de_abajo) / (rango_dinamico / (alto_de_canvas))

        'Round the coordinate to the nearest integer:
        yy = Math.Round(yy)

        Return yy

    End Function


End Class
