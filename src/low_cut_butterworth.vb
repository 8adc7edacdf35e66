''' <summary>
''' Declares an empty class with no fields, methods or constructor.
''' </summary>
Public Class low_cut_butterworth
End Class
