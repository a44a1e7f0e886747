''' <summary>
''' Accept sets the public _Ok flag to True and hides the form instead of closing it.
''' </summary>
Public Class frmCalendario
    Public _Ok As Boolean = False

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        _Ok = True
        Me.Visible = False
    End Sub
End Class
