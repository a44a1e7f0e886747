Public Class frmImagenes

    Private Sub frmImagenes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            ' KeyPreview lets Escape end the viewer from any focused control. Closing a dialog keeps
            ' the instance (hiding it instead leaves the other windows disabled under Mono).
            Me.Close()
        End If
    End Sub

    Private Sub cmdGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGuardar.Click
        Dim _Libreria_DLL_Archivos As New NorveLor.Archivos
        Call _Libreria_DLL_Archivos._Imagenes_Guardar(PictureBox1.Image, lblImagen.Text)
        _Libreria_DLL_Archivos = Nothing
    End Sub
End Class
