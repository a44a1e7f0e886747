''' <summary>
''' NorveLor's version, which the program checks at start against its own record of it, and the
''' text encryption of JaltaRix.Funciones that the program calls through this class.
''' </summary>
Public Class Utilerias
    Inherits JaltaRix.Funciones

    Public Shadows _Version As String = "12.04.13"
End Class
