' Shows, edits, saves or deletes one "Reto" that belongs to an attribute. The caller sets
' _Id_Atributo, _Id_Reto and _Accion before showing the form. Load uses _Accion to set the action
' button's picture and caption and to lock or unlock the two text boxes. Each cmdAccion click then
' either unlocks the fields or runs a stored procedure through NorveLor.Procedimientos. The caller
' reads _Ok afterwards to learn whether anything was stored or deleted.
Imports NorveLor.Procedimientos
Imports System.Data.SqlClient

Public Class frmVision_Estrategica_PDI_Retos
    Enum enumAccion
        Consultar
        Guardar
        Modificar
        Actualizar
        Eliminar
    End Enum

    ''' <summary>
    ''' Both keys are compared with "", and in VB Nothing equals "", so a key the caller never set
    ''' also blocks saving and deleting with a message.
    ''' </summary>
    Public _Id_Atributo As String
    Public _Id_Reto As String

    ''' <summary>
    ''' Set to True only after a stored procedure reports no error, and it is never reset, so it
    ''' stays True once something has been written.
    ''' </summary>
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Read by Load and by every cmdAccion click; a click while it is Consultar changes it to
    ''' Actualizar, so each later click saves through the Modificar procedure.
    ''' </summary>
    Public _Accion As enumAccion

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub
    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        ' With Consultar this click writes nothing: it only unlocks the fields and moves the form
        ' into Actualizar for the next click.
        Select Case _Accion
            Case enumAccion.Consultar
                With Me
                    cmdAccion.Image = My.Resources.Guardar_32
                    ._Accion = enumAccion.Actualizar


                    txtNum_Reto._Solo_Lectura = False
                    txtReto._Solo_Lectura = False
                End With

            Case enumAccion.Guardar, enumAccion.Actualizar
                With Me
                    ' The first missing value in this order stops the save; for the text boxes,
                    ' focus moves to the empty one.
                    If _Id_Atributo = "" Then
                        MsgBox("Falta especificar el Atributo", MsgBoxStyle.Information, Me.Text)
                    ElseIf _Id_Reto = "" Then
                        MsgBox("Falta especificar el Id. Reto", MsgBoxStyle.Information, Me.Text)
                    ElseIf txtNum_Reto.Text.Trim = "" Then
                        MsgBox("Falta especificar el Num. Reto", MsgBoxStyle.Information, Me.Text)
                        Me.txtNum_Reto.Focus()
                    ElseIf txtReto.Text.Trim = "" Then
                        MsgBox("Falta especificar el Reto", MsgBoxStyle.Information, Me.Text)
                        Me.txtReto.Focus()
                    Else
                        '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                        Dim _SQL As New NorveLor.Procedimientos
                        ' Five entries, indices 0 to 4. The checks above use trimmed text, but the
                        ' raw text is sent, so surrounding spaces are stored.
                        Dim _Parametros(4) As strucParametros
                        _Parametros(0).Agregar_Parametros("@Id_Atributo", _Id_Atributo)
                        _Parametros(1).Agregar_Parametros("@Id_Reto", _Id_Reto)
                        _Parametros(2).Agregar_Parametros("@Num_Reto", Me.txtNum_Reto.Text)
                        _Parametros(3).Agregar_Parametros("@Reto", Me.txtReto.Text)
                        _Parametros(4).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                        ' Guardar and Actualizar send the same five parameters; only the procedure
                        ' name differs.
                        If _Accion = enumAccion.Guardar Then
                            _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PDI_Retos_Guardar", _Parametros, True, Nothing)
                        Else
                            _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PDI_Retos_Modificar", _Parametros, True, Nothing)
                        End If
                        ' On error _Ok stays False, so the form stays open below and the user can
                        ' correct and retry.
                        If _SQL._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            _Ok = True
                        End If

                        _SQL = Nothing
                        _Parametros = Nothing
                    End If
                End With

            Case enumAccion.Eliminar
                With Me
                    ' The confirmation comes before the key checks; answering No does nothing and
                    ' leaves the form open.
                    If MsgBox("¿Eliminar este Reto?" & vbCrLf & vbCrLf & txtReto.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                        If _Id_Atributo = "" Then
                            MsgBox("Falta especificar el Atributo", MsgBoxStyle.Information, Me.Text)
                        ElseIf _Id_Reto = "" Then
                            MsgBox("Falta especificar el Reto", MsgBoxStyle.Information, Me.Text)
                        Else
                            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                            Dim _SQL As New NorveLor.Procedimientos
                            ' Deleting needs only the two keys.
                            Dim _Parametros(1) As strucParametros
                            _Parametros(0).Agregar_Parametros("@Id_Atributo", _Id_Atributo)
                            _Parametros(1).Agregar_Parametros("@Id_Reto", _Id_Reto)

                            _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PDI_Retos_Eliminar", _Parametros, True, Nothing)

                            If _SQL._Exito = Procedimientos.enumExito._Error Then
                                MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                            Else
                                MsgBox("Reto eliminado", MsgBoxStyle.Information, Me.Text)
                                _Ok = True
                            End If

                            _SQL = Nothing
                            _Parametros = Nothing
                        End If
                    End If
                End With
        End Select

        ' Closing a dialog keeps the instance alive, so _Ok can still be read after the
        ' form disappears.
        If _Ok = True Then
            Me.Close()
        End If
    End Sub
    Private Sub frmVision_Estrategica_PDI_Retos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            ' Consultar and Eliminar lock both text boxes, while Guardar leaves them editable;
            ' Actualizar has no case here because it is reached only by a click.
            Select Case ._Accion
                Case enumAccion.Consultar
                    cmdAccion.Image = My.Resources.Modificar1_32
                    cmdAccion.Text = "Modificar"

                    txtNum_Reto._Solo_Lectura = True
                    txtReto._Solo_Lectura = True

                Case enumAccion.Guardar
                    cmdAccion.Image = My.Resources.Guardar_32
                    cmdAccion.Text = "Guardar"
                    ' Assigning 0 to a String field stores "0", so a new objective passes the
                    ' empty Id check below and is sent to the save procedure with Id_Reto "0".
                    ._Id_Reto = 0

                Case enumAccion.Eliminar
                    cmdAccion.Image = My.Resources.Eliminar_32
                    cmdAccion.Text = "Eliminar"

                    txtNum_Reto._Solo_Lectura = True
                    txtReto._Solo_Lectura = True

            End Select
        End With
    End Sub
    
End Class
