' Edits one sub-source record under a source through a dialog whose mode is chosen by the caller.
' The caller sets _Accion and the two ids before showing the form. The load handler then sets the
' action button's image and read-only state. Each click of that button either switches a read-only
' view into editing or runs one stored procedure on mdl._Conexion. Success sets _Ok and closes the
' form, so the caller reads _Ok afterwards to learn whether the data changed.
Imports System.Data.SqlClient
Imports NorveLor.Procedimientos

Public Class frmCat_Subfuentes
    Public Enum enumAccion
        Consultar
        Guardar
        Modificar
        Actualizar
        Eliminar
    End Enum
    ''' <summary>
    ''' Both ids must be nonzero before saving or deleting, because zero is treated as not
    ''' specified.
    ''' </summary>
    Public _Id_Fuente As Integer = 0
    Public _Id_Subfuente As Integer = 0
    ''' <summary>
    ''' This is set True only after a stored procedure reports no error, and the action handler
    ''' closes the form whenever it is True.
    ''' </summary>
    Public _Ok As Boolean = False
    Public _Accion As enumAccion

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Closing a dialog keeps the instance, so the caller can still read _Ok and the ids from
        ' it (hiding it leaves the other windows disabled under Mono).
        Me.Close()
    End Sub

    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        ' Consultar takes two clicks: the first makes the fields editable and turns the mode into
        ' Actualizar, so the second click saves through the Modificar procedure. The first click
        ' does not set _Ok, so the form stays open.
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Guardar_32
                _Accion = enumAccion.Actualizar
                txtNum_Subfuente._Solo_Lectura = False
                txtSubfuente._Solo_Lectura = False

            Case enumAccion.Guardar, enumAccion.Actualizar
                ' Exit Select jumps past the rest of this case to the _Ok check, which is still
                ' False, so the dialog stays open for correction.
                If _Id_Fuente = 0 Then
                    MsgBox("Falta especificar la Fuente", MsgBoxStyle.Information, Me.Text)
                    Exit Select
                End If
                If _Id_Subfuente = 0 Then
                    MsgBox("Falta especificar la Subfependencia", MsgBoxStyle.Information, Me.Text)
                    Exit Select
                End If
                If txtNum_Subfuente.Text.Trim = "" Then
                    MsgBox("Falta especificar la Subfuente", MsgBoxStyle.Information, Me.Text)
                    txtNum_Subfuente.Focus()
                    Exit Select
                End If
                If txtSubfuente.Text.Trim = "" Then
                    MsgBox("Falta especificar la Fuente", MsgBoxStyle.Information, Me.Text)
                    txtSubfuente.Focus()
                    Exit Select
                End If

                Dim _Cmd As New NorveLor.Procedimientos
                ' A VB upper bound of 4 gives five slots, one for each parameter filled below.
                Dim _Dt(4) As NorveLor.Procedimientos.strucParametros
                _Dt(0).Agregar_Parametros("@Id_Fuente", _Id_Fuente)
                _Dt(1).Agregar_Parametros("@Id_Subfuente", _Id_Subfuente)
                _Dt(2).Agregar_Parametros("@Num_Subfuente", txtNum_Subfuente.Text)
                _Dt(3).Agregar_Parametros("@Subfuente", txtSubfuente.Text)
                _Dt(4).Agregar_Parametros("@Modifico", mdl._Usuario.Id_Usuario)
                ' Only Guardar calls the insert procedure; Actualizar, reached from Consultar,
                ' calls the modify procedure with the same five parameters.
                If _Accion = enumAccion.Guardar Then
                    _Cmd._Actualizar_Datos(mdl._Conexion, "_Cat_Subfuentes_Guardar", _Dt, True, Nothing)
                Else
                    _Cmd._Actualizar_Datos(mdl._Conexion, "_Cat_Subfuentes_Modificar", _Dt, True, Nothing)
                End If
                ' Any result other than _Error counts as success.
                If _Cmd._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_Cmd._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    _Ok = True
                End If
                _Cmd = Nothing
                _Dt = Nothing

            Case enumAccion.Eliminar
                ' The confirmation comes before the id checks, so answering No skips everything
                ' and leaves _Ok False.
                If MsgBox("¿Eliminar esta Subfuente de Financiamiento?" & vbNewLine &
                          vbNewLine &
                          txtSubfuente.Text,
                          MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    If _Id_Fuente = 0 Then
                        MsgBox("Falta especificar la Fuente de Financiamiento", MsgBoxStyle.Information, Me.Text)
                        Exit Select
                    End If
                    If _Id_Subfuente = 0 Then
                        MsgBox("Falta especificar la Subfuente de Financiamiento", MsgBoxStyle.Information, Me.Text)
                        Exit Select
                    End If
                    Dim _Cmd As New NorveLor.Procedimientos
                    Dim _Dt(1) As NorveLor.Procedimientos.strucParametros
                    _Dt(0).Agregar_Parametros("@Id_Fuente", _Id_Fuente)
                    _Dt(1).Agregar_Parametros("@Id_Subfuente", _Id_Subfuente)
                    _Cmd._Actualizar_Datos(mdl._Conexion, "_Cat_Subfuentes_Eliminar", _Dt, True, Nothing)
                    If _Cmd._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Cmd._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    Else
                        MsgBox("Subfuente de Financiamiento eliminada", MsgBoxStyle.Information, Me.Text)
                        _Ok = True
                    End If
                    _Cmd = Nothing
                    _Dt = Nothing
                End If
        End Select
        If _Ok Then
            Me.Close()
        End If
    End Sub

    Private Sub frmCat_SubSubSubfuentes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Modes without a case here, such as Actualizar or Modificar, keep the designer's default
        ' image and editable fields.
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Modificar1_32
                txtNum_Subfuente._Solo_Lectura = True
                txtSubfuente._Solo_Lectura = True
            Case enumAccion.Guardar
                cmdAccion.Image = My.Resources.Guardar_32
                ' This marks a new record with -1 so that the nonzero id check in the save path
                ' passes, and that -1 is what gets sent as @Id_Subfuente to the Guardar procedure.
                _Id_Subfuente = -1
            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_32
                txtNum_Subfuente._Solo_Lectura = True
                txtSubfuente._Solo_Lectura = True
        End Select
    End Sub

End Class
