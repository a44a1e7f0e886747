''' <summary>
''' The comparison operators of the search screen, in the order it lists them.
''' </summary>
Public Class Consultas
    Public Enum enumOperadores_Comparacion
        [Like] = 0
    End Enum
End Class
