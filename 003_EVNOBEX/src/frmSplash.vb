''' <summary>
''' Shows itself and lets pending painting run, then opens the database connection and loads initial
''' settings only if it opened; it always closes.
''' </summary>
Public Class frmSplash

    Private Sub frmLogo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = True

        Application.DoEvents()

        If _Conexion_Obtener_Servidor() Then
            _Conexion = _Conexion_Abrir(_Servidor, _Base_Datos)
            If Not IsNothing(_Conexion) AndAlso _Conexion.State = ConnectionState.Open Then _Configuraciones__Iniciales(lblConfiguraciones)
        End If

        Me.Close()
    End Sub

End Class
