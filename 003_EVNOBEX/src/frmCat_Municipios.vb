''' <summary>
''' Edits one municipality record of a region. The caller sets _Id_Region, _Id_Municipio and _Accion
''' before showing the form, and reads _Ok afterwards. Load uses _Accion to pick the action button's
''' image and whether the two text boxes are read-only. cmdAccion_Click then either switches a view
''' into edit mode, or validates and runs a save, modify or delete stored procedure on _Conexion.
''' Only a successful database call sets _Ok and closes the form, so after an error the user can
''' correct the input and try again.
''' </summary>
Public Class frmCat_Municipios
    ''' <summary>
    ''' Zero means no region was given, and both the save and delete paths refuse to continue with
    ''' it.
    ''' </summary>
    Public _Id_Region As Integer = 0
    Public _Id_Municipio As Integer = 0
    ''' <summary>
    ''' Starts as False and is set to True only after a stored procedure call that did not report an
    ''' error.
    ''' </summary>
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Must be set before the form loads, because Load reads it. Left unset, it is 0, which is
    ''' Consultar.
    ''' </summary>
    Public _Accion As enumAccion
    Public Enum enumAccion
        Consultar = 0
        Guardar = 1
        Modificar = 2
        Actualizar = 3
        Eliminar = 4
    End Enum

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdAccion_Click(sender As Object, e As EventArgs) Handles cmdAccion.Click
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Guardar_32
                ' From now on the form is in update mode, so the next click saves through
                ' _Cat_Municipios_Modificar. _Ok stays False here, so the form stays open.
                _Accion = enumAccion.Actualizar
                txtNum_Municipio._Solo_Lectura = False
                txtMunicipio._Solo_Lectura = False
            Case enumAccion.Guardar, enumAccion.Actualizar
                If _Id_Region = 0 Then
                    MsgBox("Falta especificar la región", vbInformation + vbOKOnly, Me.Text)
                Else
                    ' For a new record, Load has already set this to -1, so this check only stops
                    ' a consult or update that was opened without an id.
                    If _Id_Municipio = 0 Then
                        MsgBox("Falta especificar el Id. municipio", vbInformation + vbOKOnly, Me.Text)
                    Else
                        If txtNum_Municipio.Text.Trim = "" Then
                            MsgBox("Falta especificar el Num. municipio", vbInformation + vbOKOnly, Me.Text)
                            txtNum_Municipio.Focus()
                        Else
                            If txtMunicipio.Text.Trim = "" Then
                                MsgBox("Falta especificar el municipio", vbInformation + vbOKOnly, Me.Text)
                                txtMunicipio.Focus()
                            Else
                                Dim _SQL As New NorveLor.Procedimientos
                                Dim _Parametros() As NorveLor.Procedimientos.strucParametros
                                ' The array has upper bound 4, which gives five slots for indices
                                ' 0 to 4, one for each parameter below.
                                ReDim _Parametros(4)
                                _Parametros(0).Agregar_Parametros("@Id_Region", _Id_Region)
                                _Parametros(1).Agregar_Parametros("@Id_Municipio", _Id_Municipio)
                                _Parametros(2).Agregar_Parametros("@Num_Municipio", txtNum_Municipio.Text)
                                _Parametros(3).Agregar_Parametros("@Municipio", txtMunicipio.Text)
                                ' The current user's Id_Usuario is recorded as the modifier on
                                ' both insert and update.
                                _Parametros(4).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                                ' Guardar inserts. Actualizar, which is reached only after a
                                ' Consultar click, modifies.
                                If _Accion = enumAccion.Guardar Then
                                    _SQL._Actualizar_Datos(_Conexion, "_Cat_Municipios_Guardar", _Parametros, True, Nothing)
                                Else
                                    _SQL._Actualizar_Datos(_Conexion, "_Cat_Municipios_Modificar", _Parametros, True, Nothing)
                                End If

                                ' On error the message from the call is shown and _Ok stays False,
                                ' so the form does not close.
                                If _SQL._Exito = Procedimientos.enumExito._Error Then
                                    MsgBox(_SQL._Mensaje_Error, vbOKOnly + vbExclamation, Me.Text)
                                Else
                                    _Ok = True
                                End If
                                _SQL = Nothing
                                _Parametros = Nothing
                            End If
                        End If
                    End If
                End If
            Case enumAccion.Eliminar
                ' The user confirms first, with the municipality name shown, before the ids are
                ' checked.
                If MsgBox("¿Eliminar este Municipio?" & vbNewLine & vbNewLine & txtMunicipio.Text, vbQuestion + vbYesNo, Me.Text) = MsgBoxResult.Yes Then
                    If _Id_Region = 0 Then
                        MsgBox("Falta especificar la región", vbInformation + vbOKOnly, Me.Text)
                    Else
                        If _Id_Municipio = 0 Then
                            MsgBox("Falta especificar el id. Municipio", vbInformation + vbOKOnly, Me.Text)
                        Else
                            Dim _SQL As New NorveLor.Procedimientos
                            Dim _Parametros() As NorveLor.Procedimientos.strucParametros
                            ' Upper bound 1 gives two slots, because deleting needs only the
                            ' region and municipality ids.
                            ReDim _Parametros(1)
                            _Parametros(0).Agregar_Parametros("@Id_Region", _Id_Region)
                            _Parametros(1).Agregar_Parametros("@Id_Municipio", _Id_Municipio)
                            _SQL._Actualizar_Datos(_Conexion, "_Cat_Municipios_Eliminar", _Parametros, True, Nothing)
                            If _SQL._Exito = Procedimientos.enumExito._Error Then
                                MsgBox(_SQL._Mensaje_Error, vbOKOnly + vbExclamation, Me.Text)
                            Else
                                MsgBox("Municipio eliminado", vbInformation + vbOKOnly, Me.Text)
                                _Ok = True
                            End If
                            _SQL = Nothing
                            _Parametros = Nothing
                        End If
                    End If
                End If
        End Select

        ' Closing a dialog keeps the instance, so the caller can still read _Ok after the dialog
        ' returns (hiding it instead leaves the other windows disabled under Mono).
        If _Ok Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Only Consultar, Guardar and Eliminar are set up here. Any other action keeps the designer's
    ''' button image and editable text boxes.
    ''' </summary>
    Private Sub frmCat_Municipios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Modificar1_32
                txtNum_Municipio._Solo_Lectura = True
                txtMunicipio._Solo_Lectura = True
            Case enumAccion.Guardar
                cmdAccion.Image = My.Resources.Guardar_32
                ' Gives a new record a non-zero id so it passes the id check on save. The value -1
                ' is sent as @Id_Municipio.
                _Id_Municipio = -1
            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_32
                txtNum_Municipio._Solo_Lectura = True
                txtMunicipio._Solo_Lectura = True
        End Select
    End Sub
End Class
