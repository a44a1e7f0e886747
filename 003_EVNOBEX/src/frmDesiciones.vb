''' <summary>
''' Each of the two buttons stores its number, 1 or 2, in _Boton, sets _Ok to True and closes the
''' form. If the form closes any other way, _Boton stays 0 and _Ok stays False.
''' </summary>
Public Class frmDesiciones

    Public _Ok As Boolean = False
    Public _Boton As Integer = 0

    Private Sub cmdBoton_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBoton_1.Click
        _Boton = 1
        _Ok = True
        Me.Close()
    End Sub

    Private Sub cmdBoton_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBoton_2.Click
        _Boton = 2
        _Ok = True
        Me.Close()
    End Sub
End Class
