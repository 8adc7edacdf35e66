''' <summary>
''' One curve point holding a frequency, its level and its phase angle.
''' </summary>
Public Class frecuencia_gain_angulo
    Public frecuencia As Single
    Public nivel As Single
    Public angulo_de_fase As Single
End Class
