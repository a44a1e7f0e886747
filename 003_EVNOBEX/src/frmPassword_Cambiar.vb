' Lets the signed-in user change their password. The accept click first asks for the new password
' again in a masked input dialog. It then reads the user's row by nick and checks that the account
' is enabled and that the old password, run through _Encriptar_Texto with the nick, equals the
' stored value. On success the new password's encrypted form is written into txtPass_Nuevo, from
' which _Cambiar_Password sends it with the user id and nick. The plain text waits in _Pass_Nuevo
' for restoring the box or for updating _Usuario.
Imports NorveLor
Public Class frmPassword_Cambiar

    ''' <summary>
    ''' Plain-text copy of the new password while txtPass_Nuevo holds its encrypted form; it is set
    ''' just before _Cambiar_Password runs.
    ''' </summary>
    Private _Pass_Nuevo As String = ""

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        Dim Proced As New Procedimientos
        Dim Parametros(0) As Procedimientos.strucParametros
        Dim _DT As New DataTable

        Dim _Evento As Boolean = False

        Dim frmNuevo As frmInput_TextBox

        frmNuevo = New frmInput_TextBox
        frmNuevo.Text = "Cambio de Contraseña"
        frmNuevo.lblMensaje.Text = "Ingresa nuevamente la Contraseña"
        frmNuevo.txtValor.MaxLength = 50
        frmNuevo.txtValor.PasswordChar = "*"
        frmNuevo.ShowDialog()

        ' A cancelled dialog, an empty new password or a mismatched confirmation leaves _Evento
        ' False, so nothing is queried or saved.
        If frmNuevo._Ok Then
            If txtPass_Nuevo.Text <> "" And txtPass_Nuevo.Text = frmNuevo.txtValor.Text Then
                _Evento = True
            Else
                MsgBox("Las Contraseña Actual es incorrecta", MsgBoxStyle.Information, Text)
            End If
        Else
            _Evento = False
        End If

        frmNuevo.Close()
        frmNuevo.Dispose()
        frmNuevo = Nothing

        If _Evento Then
            Parametros(0).Agregar_Parametros("@Nick", _Usuario.Nick)
            Proced._Obtener_Datos(_DT, _Conexion, "_Cat_Usuarios_Acceso_xNick", Parametros, True, Nothing)

            If Proced._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Proced._Mensaje_Error, MsgBoxStyle.Critical, Text)
            Else
                If _DT.Rows.Count > 0 Then
                    ' A null stored password and an INACTIVO status each block the change with
                    ' their own message.
                    If IsDBNull(_DT.Rows(0).Item("Pass")) Then
                        MsgBox("Contraseña Desactivada" & vbCrLf & "Consulte al Administrador", MsgBoxStyle.Critical, Text)
                    Else
                        If _DT.Rows(0).Item("Estatus") = "INACTIVO" Then
                            MsgBox("Cuenta Desactivada" & vbCrLf & "Consulte al Administrador", MsgBoxStyle.Critical, Text)
                        Else
                            With New Utilerias
                                ' A stored value of exactly one space skips the old-password
                                ' check, so whatever is typed in txtPass_Anterior is ignored.
                                If _DT.Rows(0).Item("Pass") = " " Then
                                    ' The plain text must be saved before the box is overwritten,
                                    ' since a failed update restores it from _Pass_Nuevo.
                                    _Pass_Nuevo = txtPass_Nuevo.Text
                                    txtPass_Nuevo.Text = ._Encriptar_Texto(txtPass_Nuevo.Text, _Usuario.Nick)
                                    _Cambiar_Password()
                                Else
                                    ' Encrypting the typed old password with the same nick gives a
                                    ' string that must equal the stored one exactly.
                                    If ._Encriptar_Texto(txtPass_Anterior.Text, _Usuario.Nick) = _DT.Rows(0).Item("Pass") Then
                                        _Pass_Nuevo = txtPass_Nuevo.Text
                                        txtPass_Nuevo.Text = ._Encriptar_Texto(txtPass_Nuevo.Text, _Usuario.Nick)
                                        _Cambiar_Password()
                                    Else
                                        MsgBox("La contraseña Anterior no es valida; vuelva a intentarlo", MsgBoxStyle.Exclamation, Text)
                                        txtPass_Anterior.SelectAll()
                                    End If
                                End If
                            End With
                        End If
                    End If
                Else
                    MsgBox("Cuenta de Usuario no válida", MsgBoxStyle.Exclamation, Text)
                End If
            End If
        End If
    End Sub

    Private Sub frmCambiar_Password_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Enter moves focus to the next control, like Tab.
            SendKeys.SendWait("{TAB}")
        End If
    End Sub

    Private Sub frmCambiar_Password_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the dialog (hiding it instead leaves the other windows disabled under Mono).
        If e.KeyData = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmCambiar_Password_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtNick.Text = _Usuario.Nick
        txtPass_Anterior.Focus()
    End Sub

    Private Sub _Cambiar_Password()
        Dim Proced As New Procedimientos
        Dim Parametros(2) As Procedimientos.strucParametros
        Parametros(0).Agregar_Parametros("@Id_Usuario", _Usuario.Id_Usuario)
        ' txtNick was filled from _Usuario.Nick on load, so this normally sends the current nick.
        Parametros(1).Agregar_Parametros("@Nick", txtNick.Text)
        Parametros(2).Agregar_Parametros("@Pass", txtPass_Nuevo.Text)
        Proced._Actualizar_Datos(_Conexion, "_Cat_Usuarios_Cambiar_Password", Parametros, True, Nothing)

        ' On failure the box gets its plain text back so the user can retry; on success the
        ' session user takes the plain password and the form closes.
        If Proced._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Proced._Mensaje_Error, MsgBoxStyle.Information, Text)
            txtPass_Nuevo.Text = _Pass_Nuevo
        Else
            _Usuario.Password = _Pass_Nuevo
            _Usuario.Nick = txtNick.Text
            MsgBox("La Contraseña se cambio con exito", MsgBoxStyle.Information, Text)
            Me.Close()
        End If
    End Sub

End Class
