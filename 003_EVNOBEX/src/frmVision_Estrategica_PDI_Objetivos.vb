' Dialog that views, creates, edits or deletes one objective tied to an attribute, with the mode
' set by the caller in _Accion before the form is shown. The Load handler sets the action button
' and the read-only state for that mode. The action button handler validates the input and calls
' one of three stored procedures through NorveLor.Procedimientos, using the shared _Conexion and
' _Usuario. Consultar works in two steps: the first click unlocks the fields and switches to
' Actualizar, and the second click saves. On success _Ok becomes True and the form closes, so the
' caller reads _Ok to learn whether data changed.
Imports NorveLor.Procedimientos
Imports System.Data.SqlClient

Public Class frmVision_Estrategica_PDI_Objetivos
    Enum enumAccion
        Consultar
        Guardar
        Modificar
        Actualizar
        Eliminar
    End Enum

    ''' <summary>
    ''' Filled by the caller before showing the form; an empty string stops both saving and
    ''' deleting.
    ''' </summary>
    Public _Id_Atributo As String
    Public _Id_Objetivo As String

    ''' <summary>
    ''' Stays False until a stored procedure call succeeds, so closing through cmdCancelar leaves it
    ''' False.
    ''' </summary>
    Public _Ok As Boolean = False
    Public _Accion As enumAccion

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub
    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        Select Case _Accion
            Case enumAccion.Consultar
                With Me
                    cmdAccion.Image = My.Resources.Guardar_32
                    ' From here on the next click takes the save branch and calls the Modificar
                    ' procedure, not the Guardar one.
                    ._Accion = enumAccion.Actualizar


                    txtNum_Objetivo._Solo_Lectura = False
                    txtObjetivo._Solo_Lectura = False
                End With

            Case enumAccion.Guardar, enumAccion.Actualizar
                With Me
                    ' Checks run in order and stop at the first missing value; only the two text
                    ' box cases move focus back to the field.
                    If _Id_Atributo = "" Then
                        MsgBox("Falta especificar el Atributo", MsgBoxStyle.Information, Me.Text)
                    ElseIf _Id_Objetivo = "" Then
                        MsgBox("Falta especificar el Id. Objetivo", MsgBoxStyle.Information, Me.Text)
                    ElseIf txtNum_Objetivo.Text.Trim = "" Then
                        MsgBox("Falta especificar el Num. Objetivo", MsgBoxStyle.Information, Me.Text)
                        Me.txtNum_Objetivo.Focus()
                    ElseIf txtObjetivo.Text.Trim = "" Then
                        MsgBox("Falta especificar el Objetivo", MsgBoxStyle.Information, Me.Text)
                        Me.txtObjetivo.Focus()
                    Else
                        '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                        Dim _SQL As New NorveLor.Procedimientos
                        ' Bound 4 gives five elements, indexes 0 to 4, one per procedure
                        ' parameter.
                        Dim _Parametros(4) As strucParametros
                        _Parametros(0).Agregar_Parametros("@Id_Atributo", _Id_Atributo)
                        _Parametros(1).Agregar_Parametros("@Id_Objetivo", _Id_Objetivo)
                        _Parametros(2).Agregar_Parametros("@Num_Objetivo", Me.txtNum_Objetivo.Text)
                        _Parametros(3).Agregar_Parametros("@Objetivo", Me.txtObjetivo.Text)
                        ' Records the logged-in user from the global _Usuario as the author of the
                        ' change.
                        _Parametros(4).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                        If _Accion = enumAccion.Guardar Then
                            _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PDI_Objetivos_Guardar", _Parametros, True, Nothing)
                        Else
                            _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PDI_Objetivos_Modificar", _Parametros, True, Nothing)
                        End If
                        ' On error _Ok stays False, so the form stays open with the user's input
                        ' for another try.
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
                    ' Confirmation is asked before the id checks, so a missing id is reported only
                    ' after the user answers Yes.
                    If MsgBox("¿Eliminar este Objetivo?" & vbCrLf & vbCrLf & txtObjetivo.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                        If _Id_Atributo = "" Then
                            MsgBox("Falta especificar el Atributo", MsgBoxStyle.Information, Me.Text)
                        ElseIf _Id_Objetivo = "" Then
                            MsgBox("Falta especificar el Objetivo", MsgBoxStyle.Information, Me.Text)
                        Else
                            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                            Dim _SQL As New NorveLor.Procedimientos
                            ' Bound 1 gives the two key parameters, which is all the delete
                            ' procedure receives.
                            Dim _Parametros(1) As strucParametros
                            _Parametros(0).Agregar_Parametros("@Id_Atributo", _Id_Atributo)
                            _Parametros(1).Agregar_Parametros("@Id_Objetivo", _Id_Objetivo)

                            _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PDI_Objetivos_Eliminar", _Parametros, True, Nothing)

                            If _SQL._Exito = Procedimientos.enumExito._Error Then
                                MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                            Else
                                MsgBox("Objetivo eliminado", MsgBoxStyle.Information, Me.Text)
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
    ''' <summary>
    ''' Runs once before first display, so _Accion must already be set; only Consultar, Guardar and
    ''' Eliminar get a setup here.
    ''' </summary>
    Private Sub frmCat_SubSubObjetivos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            Select Case ._Accion
                Case enumAccion.Consultar
                    cmdAccion.Image = My.Resources.Modificar1_32
                    cmdAccion.Text = "Modificar"

                    ' Both text boxes are locked until the Consultar click unlocks them.
                    txtNum_Objetivo._Solo_Lectura = True
                    txtObjetivo._Solo_Lectura = True

                Case enumAccion.Guardar
                    cmdAccion.Image = My.Resources.Guardar_32
                    cmdAccion.Text = "Guardar"
                    ' Assigning 0 to a String field stores "0", so a new record passes the empty
                    ' _Id_Objetivo check and the Guardar procedure receives "0".
                    ._Id_Objetivo = 0

                Case enumAccion.Eliminar
                    cmdAccion.Image = My.Resources.Eliminar_32
                    cmdAccion.Text = "Eliminar"

                    ' In Eliminar mode the text is shown only so the user can check it in the
                    ' confirmation message.
                    txtNum_Objetivo._Solo_Lectura = True
                    txtObjetivo._Solo_Lectura = True

            End Select
        End With
    End Sub
    
End Class
