Imports System.Data.SqlClient
Imports NorveLor.Procedimientos

Public Class frmCat_Subdependencias
    ''' <summary>
    ''' Consultar opens read-only with a Modificar button, and its first click turns the form into
    ''' Actualizar. Guardar and Actualizar share one set of checks and one set of parameters and
    ''' differ only in the procedure they call. Eliminar confirms first and then sends only the two
    ''' ids.
    ''' </summary>
    Public Enum enumAccion
        Consultar
        Guardar
        Modificar
        Actualizar
        Eliminar
    End Enum
    ''' <summary>
    ''' The caller fills both ids, and 0 means not specified: save and delete refuse to run while
    ''' either is 0. For Guardar, Load replaces the subdependencia id with -1.
    ''' </summary>
    Public _Id_Dependencia As Integer = 0
    Public _Id_Subdependencia As Integer = 0
    ''' <summary>
    ''' Becomes True only after a procedure call that reports no error. cmdAccion_Click closes the
    ''' dialog only then, so a caller reading it after ShowDialog learns whether anything was
    ''' written.
    ''' </summary>
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Must be set before the form is shown, because Load reads it to pick the button image and the
    ''' read-only state.
    ''' </summary>
    Public _Accion As enumAccion

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Closing a dialog keeps the instance, so frmCat_Dependencias can still read _Ok from it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The click works on _Accion. In Consultar it saves nothing: it only unlocks the boxes and
    ''' switches the mode. In the other modes a failed check or a declined confirmation leaves _Ok
    ''' False, so the closing step at the end is skipped.
    ''' </summary>
    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Guardar_32
                cmdAccion.Text = "Guardar"
                ' The next click saves through the modify procedure.
                _Accion = enumAccion.Actualizar
                _Solo_Lectura(False)

            Case enumAccion.Guardar, enumAccion.Actualizar
                ' The checks run in a fixed order: both ids first, then the boxes from number to
                ' account. The first empty one shows its message, focuses that box and leaves the
                ' Select. Cargo, correo and teléfonos are not required and are sent trimmed,
                ' possibly empty.
                If _Id_Dependencia = 0 Then
                    MsgBox("Falta especificar la Dependencia", MsgBoxStyle.Information, Me.Text)
                    Exit Select
                End If
                If _Id_Subdependencia = 0 Then
                    MsgBox("Falta especificar la Subdependencia", MsgBoxStyle.Information, Me.Text)
                    Exit Select
                End If
                If txtNum_Subdependencia.Text.Trim = "" Then
                    MsgBox("Falta especificar el Num. de Subdependencia", MsgBoxStyle.Information, Me.Text)
                    txtNum_Subdependencia.Focus()
                    Exit Select
                End If
                If txtSubdependencia.Text.Trim = "" Then
                    MsgBox("Falta especificar la Descripción", MsgBoxStyle.Information, Me.Text)
                    txtSubdependencia.Focus()
                    Exit Select
                End If
                If txtTitular.Text.Trim = "" Then
                    MsgBox("Falta especificar el Titular", MsgBoxStyle.Information, Me.Text)
                    txtTitular.Focus()
                    Exit Select
                End If
                If txtAdministrador.Text.Trim = "" Then
                    MsgBox("Falta especificar el Administrador", MsgBoxStyle.Information, Me.Text)
                    txtAdministrador.Focus()
                    Exit Select
                End If
                If txtCuenta.Text.Trim = "" Then
                    MsgBox("Falta especificar la Cuenta Contable", MsgBoxStyle.Information, Me.Text)
                    txtCuenta.Focus()
                    Exit Select
                End If

                Dim _Cmd As New NorveLor.Procedimientos
                ' A bound of 12 gives 13 slots, indices 0 to 12, one per parameter below. Adding a
                ' parameter means raising the bound, or the new index is out of range.
                Dim _Dt(12) As NorveLor.Procedimientos.strucParametros
                _Dt(0).Agregar_Parametros("@Id_Dependencia", _Id_Dependencia)
                _Dt(1).Agregar_Parametros("@Id_Subdependencia", _Id_Subdependencia)
                _Dt(2).Agregar_Parametros("@Num_Subdependencia", txtNum_Subdependencia.Text.Trim)
                _Dt(3).Agregar_Parametros("@Subdependencia", txtSubdependencia.Text.Trim)
                _Dt(4).Agregar_Parametros("@Titular", txtTitular.Text.Trim)
                _Dt(5).Agregar_Parametros("@Titular_Cargo", txtTitular_Cargo.Text.Trim)
                _Dt(6).Agregar_Parametros("@Titular_Correo", txtTitular_Correo.Text.Trim)
                _Dt(7).Agregar_Parametros("@Administrador", txtAdministrador.Text.Trim)
                _Dt(8).Agregar_Parametros("@Administrador_Cargo", txtAdministrador_Cargo.Text.Trim)
                _Dt(9).Agregar_Parametros("@Administrador_Correo", txtAdministrador_Correo.Text.Trim)
                _Dt(10).Agregar_Parametros("@Telefonos", txtTelefonos.Text.Trim)
                _Dt(11).Agregar_Parametros("@Num_Cuenta", txtCuenta.Text.Trim)
                ' @Modifico is the logged-in user kept in mdl, not a value from the form.
                _Dt(12).Agregar_Parametros("@Modifico", mdl._Usuario.Id_Usuario)
                If _Accion = enumAccion.Guardar Then
                    _Cmd._Actualizar_Datos(mdl._Conexion, "_Cat_Subdependencias_Guardar", _Dt, True, Nothing)
                Else
                    _Cmd._Actualizar_Datos(mdl._Conexion, "_Cat_Subdependencias_Modificar", _Dt, True, Nothing)
                End If
                ' Any result other than _Error counts as success. On an error the message is shown
                ' and the form stays in the same mode, so the next click retries the same
                ' procedure.
                If _Cmd._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_Cmd._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    _Ok = True
                End If
                _Cmd = Nothing
                _Dt = Nothing

            Case enumAccion.Eliminar
                ' The confirmation text shows the description box. Answering No changes nothing,
                ' and the id checks below run only after Yes.
                If MsgBox("¿Eliminar esta Subdependencia?" & vbNewLine &
                          vbNewLine &
                          txtSubdependencia.Text,
                          MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    If _Id_Dependencia = 0 Then
                        MsgBox("Falta especificar la Dependencia", MsgBoxStyle.Information, Me.Text)
                        Exit Select
                    End If
                    If _Id_Subdependencia = 0 Then
                        MsgBox("Falta especificar la Subdependencia", MsgBoxStyle.Information, Me.Text)
                        Exit Select
                    End If
                    Dim _Cmd As New NorveLor.Procedimientos
                    ' Two slots, indices 0 and 1, for the two ids that identify the row to delete.
                    Dim _Dt(1) As NorveLor.Procedimientos.strucParametros
                    _Dt(0).Agregar_Parametros("@Id_Dependencia", _Id_Dependencia)
                    _Dt(1).Agregar_Parametros("@Id_Subdependencia", _Id_Subdependencia)
                    _Cmd._Actualizar_Datos(mdl._Conexion, "_Cat_Subdependencias_Eliminar", _Dt, True, Nothing)
                    If _Cmd._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Cmd._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    Else
                        MsgBox("Subdependencia eliminada", MsgBoxStyle.Information, Me.Text)
                        _Ok = True
                    End If
                    _Cmd = Nothing
                    _Dt = Nothing
                End If
        End Select
        ' After a failed check or error the dialog stays open so the user can correct and retry.
        If _Ok Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sets the same read-only flag on all ten data boxes. Load calls it with True for Consultar
    ''' and Eliminar, and the first Consultar click calls it with False. Guardar does not call it,
    ''' so its boxes keep the state set in the designer.
    ''' </summary>
    Private Sub _Solo_Lectura(ByVal _Valor As Boolean)
        txtNum_Subdependencia._Solo_Lectura = _Valor
        txtSubdependencia._Solo_Lectura = _Valor
        txtTitular._Solo_Lectura = _Valor
        txtTitular_Cargo._Solo_Lectura = _Valor
        txtTitular_Correo._Solo_Lectura = _Valor
        txtAdministrador._Solo_Lectura = _Valor
        txtAdministrador_Cargo._Solo_Lectura = _Valor
        txtAdministrador_Correo._Solo_Lectura = _Valor
        txtTelefonos._Solo_Lectura = _Valor
        txtCuenta._Solo_Lectura = _Valor
    End Sub

    ''' <summary>
    ''' Only the three modes a caller can open the form with are handled here. Actualizar is reached
    ''' only from a Consultar click, so it needs no setup at load.
    ''' </summary>
    Private Sub frmCat_Subdependencias_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Modificar1_32
                cmdAccion.Text = "Modificar"
                _Solo_Lectura(True)
            Case enumAccion.Guardar
                cmdAccion.Image = My.Resources.Guardar_32
                cmdAccion.Text = "Guardar"
                ' A new entry has no id yet; -1 passes the zero check and the save procedure
                ' assigns the real one.
                _Id_Subdependencia = -1
            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_32
                cmdAccion.Text = "Eliminar"
                _Solo_Lectura(True)
        End Select
    End Sub

End Class
