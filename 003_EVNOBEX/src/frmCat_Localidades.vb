''' <summary>
''' Edits one locality record, keyed by region, municipality and locality ids, in a dialog whose
''' mode the caller sets in _Accion before showing it. The Load handler sets the action button image
''' and whether the two text boxes are locked for that mode. The action button then either unlocks
''' view mode for editing, or validates and runs one stored procedure through
''' NorveLor.Procedimientos to save, modify or delete the record. When the procedure reports no
''' error, _Ok becomes True and the form closes, so the caller reads the outcome from _Ok.
''' </summary>
Public Class frmCat_Localidades
    ''' <summary>
    ''' Consultar opens read-only and becomes Actualizar on the first button press; Load and the
    ''' button handler act only on Consultar, Guardar, Actualizar and Eliminar.
    ''' </summary>
    Public Enum enumAccion
        Consultar = 0
        Guardar = 1
        Modificar = 2
        Actualizar = 3
        Eliminar = 4
    End Enum
    ''' <summary>
    ''' The caller fills these ids before showing the form; zero counts as missing and blocks both
    ''' saving and deleting.
    ''' </summary>
    Public _Id_Region As Integer = 0
    Public _Id_Municipio As Integer = 0
    ''' <summary>
    ''' Has no initializer, so it starts at 0; in Guardar mode Load replaces it with -1.
    ''' </summary>
    Public _Id_Localidad As Integer
    ''' <summary>
    ''' Set True only after the stored procedure reports no error; Cancel closes the form without
    ''' changing it.
    ''' </summary>
    Public _Ok As Boolean = False
    Public _Accion As enumAccion

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        Dim _Parametros() As NorveLor.Procedimientos.strucParametros
        Dim _Sql As NorveLor.Procedimientos
        Dim _Parametros_Eliminar() As NorveLor.Procedimientos.strucParametros
        Dim _Sql_Eliminar As NorveLor.Procedimientos

        Select Case _Accion
            ' The first press in view mode only unlocks the fields and switches to Actualizar, so
            ' a second press saves through the modify procedure; _Ok stays False, so the form
            ' stays open.
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Resources.Guardar_32
                _Accion = enumAccion.Actualizar
                txtNum_Localidad._Solo_Lectura = False
                txtLocalidad._Solo_Lectura = False

            Case enumAccion.Guardar, enumAccion.Actualizar
                ' Checks run in order and only the first missing value is reported. Text that is
                ' only whitespace counts as empty, but the untrimmed text is what gets sent.
                If _Id_Region = 0 Then
                    MsgBox("Falta especificar la región", MsgBoxStyle.Information, Me.Text)
                ElseIf _Id_Municipio = 0 Then
                    MsgBox("Falta especificar el Id. municipio", MsgBoxStyle.Information, Me.Text)
                ElseIf _Id_Localidad = 0 Then
                    MsgBox("Falta especificar el Id. localidad", MsgBoxStyle.Information, Me.Text)
                ElseIf txtNum_Localidad.Text.Trim = "" Then
                    MsgBox("Falta especificar el Num. localidad", MsgBoxStyle.Information, Me.Text)
                    txtNum_Localidad.Focus()
                ElseIf txtLocalidad.Text.Trim = "" Then
                    MsgBox("Falta especificar el localidad", MsgBoxStyle.Information, Me.Text)
                    txtLocalidad.Focus()
                Else
                    _Sql = New NorveLor.Procedimientos

                    With _Sql
                        ' ReDim with 5 gives six slots, indices 0 to 5, one for each procedure
                        ' parameter.
                        ReDim _Parametros(5)
                        _Parametros(0).Agregar_Parametros("@Id_Region", _Id_Region)
                        _Parametros(1).Agregar_Parametros("@Id_Municipio", _Id_Municipio)
                        _Parametros(2).Agregar_Parametros("@Id_Localidad", _Id_Localidad)
                        _Parametros(3).Agregar_Parametros("@Num_Localidad", txtNum_Localidad.Text)
                        _Parametros(4).Agregar_Parametros("@Localidad", txtLocalidad.Text)
                        _Parametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                        ' Both paths send the same six parameters; Guardar calls the save
                        ' procedure, while Actualizar, reached from view mode, calls the modify
                        ' procedure.
                        If _Accion = enumAccion.Guardar Then
                            ._Actualizar_Datos(_Conexion, "_Cat_Localidades_Guardar", _Parametros, True, Nothing)
                        Else
                            ._Actualizar_Datos(_Conexion, "_Cat_Localidades_Modificar", _Parametros, True, Nothing)
                        End If

                        ' On error the message is shown and _Ok stays False, so the form stays
                        ' open and the user can retry.
                        If ._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            _Ok = True
                        End If
                    End With
                    _Sql = Nothing
                    _Parametros = Nothing
                End If

            Case enumAccion.Eliminar
                ' Confirmation comes before the id checks; answering No does nothing and leaves
                ' the form open.
                If MsgBox("¿Eliminar esta Localidad?" + vbCrLf + vbCrLf + txtLocalidad.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    If _Id_Region = 0 Then
                        MsgBox("Falta especificar la región", MsgBoxStyle.Information, Me.Text)
                    ElseIf _Id_Municipio = 0 Then
                        MsgBox("Falta especificar el id. municipio", MsgBoxStyle.Information, Me.Text)
                    ElseIf _Id_Localidad = 0 Then
                        MsgBox("Falta especificar el id. Localidad", MsgBoxStyle.Information, Me.Text)
                    Else
                        _Sql_Eliminar = New NorveLor.Procedimientos

                        With _Sql_Eliminar
                            ' Deletion needs only the three key ids, so there are three slots,
                            ' indices 0 to 2.
                            ReDim _Parametros_Eliminar(2)
                            _Parametros_Eliminar(0).Agregar_Parametros("@Id_Region", _Id_Region)
                            _Parametros_Eliminar(1).Agregar_Parametros("@Id_Municipio", _Id_Municipio)
                            _Parametros_Eliminar(2).Agregar_Parametros("@Id_Localidad", _Id_Localidad)
                            ._Actualizar_Datos(_Conexion, "_Cat_Localidades_Eliminar", _Parametros_Eliminar, True, Nothing)
                            If ._Exito = Procedimientos.enumExito._Error Then
                                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                            Else
                                MsgBox("Localidad eliminado", MsgBoxStyle.Information, Me.Text)
                                _Ok = True
                            End If
                        End With
                        _Sql_Eliminar = Nothing
                        _Parametros_Eliminar = Nothing
                    End If
                End If
        End Select

        ' Closing a dialog keeps the instance, so the caller can still read _Ok and the ids
        ' (hiding it leaves the other windows disabled under Mono). In view mode _Ok is not set
        ' here, so the form stays open for editing.
        If _Ok Then Me.Close()
    End Sub

    ''' <summary>
    ''' Guardar leaves the text boxes editable, while Consultar and Eliminar lock them.
    ''' </summary>
    Private Sub frmCat_Localidades_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Resources.Modificar1_32
                txtNum_Localidad._Solo_Lectura = True
                txtLocalidad._Solo_Lectura = True

            Case enumAccion.Guardar
                cmdAccion.Image = My.Resources.Resources.Guardar_32
                ' With -1 a new record passes the zero check in cmdAccion_Click, and that value is
                ' sent as @Id_Localidad to the save procedure.
                _Id_Localidad = -1

            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Resources.Eliminar_32
                txtNum_Localidad._Solo_Lectura = True
                txtLocalidad._Solo_Lectura = True
        End Select
    End Sub
End Class
