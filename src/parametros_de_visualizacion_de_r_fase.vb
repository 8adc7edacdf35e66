''' <summary>
''' Converts between canvas pixels and a phase plot. x maps to frequency on an octave scale from
''' frecuencia_izquierda to frecuencia_derecha. y maps to degrees, from grados_abajo at the bottom
''' to grados_arriba at the top. ordenada and ordenada_invertida undo each other, except that
''' ordenada first wraps phase into -180..180 and rounds the result.
''' </summary>
Public Class parametros_de_visualizacion_de_r_fase

    Public ancho_de_canvas As Int32
    Public alto_de_canvas As Int32

    Public frecuencia_izquierda As Single
    Public frecuencia_derecha As Single
    Public grados_abajo As Single
    Public grados_arriba As Single

    Public boolean_dibujar_rejillas As Boolean = True

    Public Sub New(ByVal ancho_de_canvas_ As Int32, _
                   ByVal alto_de_canvas_ As Int32, _
                   ByVal frecuencia_izquierda_ As Single, _
                   ByVal frecuencia_derecha_ As Single, _
                   ByVal grados_abajo_ As Single, _
                   ByVal grados_arriba_ As Single)

        ancho_de_canvas = ancho_de_canvas_
        alto_de_canvas = alto_de_canvas_
        frecuencia_izquierda = frecuencia_izquierda_
        frecuencia_derecha = frecuencia_derecha_
        grados_abajo = grados_abajo_
        grados_arriba = grados_arriba_
    End Sub

    Function absisa_invertida(ByVal x As Single)
        Dim frecuencia As Single
        Dim numero_de_octavas As Single

        ' Counts the octaves across the plot, so 20 to 20000 Hz gives about 9.97.
        numero_de_octavas = Math.Log10(frecuencia_derecha / frecuencia_izquierda) / Math.Log10(2)

        numero_de_octavas = numero_de_octavas / (ancho_de_canvas)

        ' x = 0 yields frecuencia_izquierda, and x = ancho_de_canvas yields frecuencia_derecha.
        frecuencia = frecuencia_izquierda * (2 ^ (x * numero_de_octavas))

        Return frecuencia
    End Function

    Function ordenada_invertida(ByVal yy As Single)
        Dim graditos_ As Single

        ' Pixel y grows downward, so yy = alto_de_canvas gives grados_abajo and yy = 0 gives
        ' grados_arriba.
        graditos_ = grados_abajo + ((alto_de_canvas - (yy))) * ((grados_arriba - grados_abajo) / (alto_de_canvas))

        Return graditos_
    End Function

    Function ordenada(ByVal graditos_ As Single)
        'Convierte los grados de fase a una coordenada vertical en pixels

        'Incoming phase in degrees to convert into vertical pixel coodinate. 
        Dim yy As Single

        'Wrap the degrees into the range -180 to 180:
        If graditos_ < -180 Then
            ' For -400, Truncate(-0.61) is 0, so one turn is added, giving -40.
            graditos_ = graditos_ + ((Math.Abs(Math.Truncate((graditos_ + 180) / 360)) + 1) * 360)
        End If

        If graditos_ > 180 Then
            ' For 550, Truncate(1.03) is 1, so two turns are removed, giving -170.
            graditos_ = graditos_ - ((Math.Abs(Math.Truncate((graditos_ - 180) / 360)) + 1) * 360)
        End If

        yy = alto_de_canvas - ((graditos_) - grados_abajo) / ((grados_arriba - grados_abajo) / (alto_de_canvas))

        'Round the coordinate to the nearest integer:
        yy = Math.Round(yy)

        Return yy

    End Function

End Class
