''' <summary>
''' An Enter key on the form sends a Tab keystroke, which moves focus to the next control. Accept
''' sets the public _Ok flag to True and hides the form instead of closing it.
''' </summary>
Public Class frmCalendario_Doble
    Public _Ok As Boolean = False

    Private Sub frmCalendario_Doble_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.SendWait("{Tab}")
        End If
    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click

        _Ok = True
        Me.Visible = False

    End Sub
End Class
