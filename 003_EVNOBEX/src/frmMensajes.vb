''' <summary>
''' Shows a message window whose behaviour the caller sets through the public flags before showing
''' it. It can disable the main window until this form closes, and the Cancel button raises a flag
''' for the running process to check.
''' </summary>
Public Class frmMensajes
    ''' <summary>
    ''' Set to True only after the user confirms with Yes, and never reset here.
    ''' </summary>
    Public _Cancelar As Boolean = False
    Public _Deshabilitar As Boolean = False
    Public _Barra_Progreso As Boolean = False

    Private Sub frmFormulario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Barra_Progreso1.Visible = _Barra_Progreso
        If _Deshabilitar Then
            mdiPrincipal.Enabled = False
        End If

    End Sub

    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Re-enables the main window that Load disabled, under the same flag.
        If _Deshabilitar Then
            mdiPrincipal.Enabled = True
        End If
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        If MsgBox("¿Desear Cancelar este proceso?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Me.Text) = vbYes Then
            _Cancelar = True
        End If


    End Sub
End Class
