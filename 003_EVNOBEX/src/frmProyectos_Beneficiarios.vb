' Provides a dialog that adds, modifies or deletes one beneficiary of a project through stored
' procedures. The constructor fills the beneficiary combo from the "_Cat_Beneficiarios" catalog
' and appends an "ESPECIFIQUE" entry, which lets the user type a new name. Before the form is
' shown, the caller must call _Configurar with the project id and action. Those values are stored
' in vId_Proyecto and vAccion, which the action button reads. On success the button handler sets
' _Ok and closes the form.
Imports System.Data.SqlClient
Imports NorveLor

Public Class frmProyectos_Beneficiarios
    ''' <summary>
    ''' Zero means no project was given, and both save and delete refuse to run while it stays zero.
    ''' </summary>
    Private vId_Proyecto As Integer = 0
    ''' <summary>
    ''' Nothing converts to 0, which is Consultar. If _Configurar is never called, cmdAccion_Click
    ''' matches no case and does nothing.
    ''' </summary>
    Private vAccion As enumAccion = Nothing
    ''' <summary>
    ''' The caller reads this after the form closes to know whether the database changed.
    ''' </summary>
    Public _Ok As Boolean = False


    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()


        '-- Obtener los beneficiarios
        Dim Dt_Datos As New DataTable
        With New Procedimientos
            ._Obtener_Datos(Dt_Datos, _Conexion, "_Cat_Beneficiarios", Nothing, True, Nothing)

            ' On error the combo stays completely empty, without even the "ESPECIFIQUE" entry.
            If ._Exito = Procedimientos.enumExito._Error Then
                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                With Me.cboBeneficiarios
                    For i As Integer = 0 To Dt_Datos.Rows.Count - 1
                        .Items.Add(Dt_Datos.Rows(i)("Beneficiario"))
                    Next
                    ' Added after the catalog names so it is always the last item. Selecting it
                    ' triggers cboBeneficiarios_SelectedIndexChanged.
                    .Items.Add("ESPECIFIQUE")
                End With
            End If
            ' Only the names are copied into the combo, so the table is no longer needed.
            Dt_Datos.Dispose()
            Dt_Datos = Nothing
        End With

    End Sub

    ''' <summary>
    ''' Nuevo changes only the button. Field read-only states stay as the designer set them.
    ''' </summary>
    Public Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Accion As enumAccion)
        Me.vId_Proyecto = _Id_Proyecto
        Me.vAccion = _Accion

        Select Case Me.vAccion
            Case enumAccion.Nuevo
                With Me.cmdAccion
                    .Image = My.Resources.Guardar_16
                    .Text = "Guardar"
                End With


            Case enumAccion.Modificar
                With Me.cmdAccion
                    .Image = My.Resources.Guardar_16
                    .Text = "Modificar"
                End With

                ' The beneficiary name is sent with the project id to the modify procedure. It is
                ' locked so that only the four counts can change.
                Me.cboBeneficiarios._Solo_Lectura = True
                Me.txtDirectos_Hombre._Solo_Lectura = False
                Me.txtDirectos_Mujer._Solo_Lectura = False
                Me.txtIndirectos_Hombre._Solo_Lectura = False
                Me.txtIndirectos_Mujer._Solo_Lectura = False


            Case enumAccion.Eliminar
                With Me.cmdAccion
                    .Image = My.Resources.Eliminar_16
                    .Text = "Eliminar"
                End With

                Me.cboBeneficiarios._Solo_Lectura = True
                Me.txtDirectos_Hombre._Solo_Lectura = True
                Me.txtDirectos_Mujer._Solo_Lectura = True
                Me.txtIndirectos_Hombre._Solo_Lectura = True
                Me.txtIndirectos_Mujer._Solo_Lectura = True

        End Select

    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Closing a dialog keeps the instance, so the caller can still read _Ok.
        Me.Close()

    End Sub

    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        Select Case vAccion
            Case enumAccion.Nuevo, enumAccion.Modificar

                '-- Validar
                If vId_Proyecto = 0 Then
                    ' Checks run in order and stop at the first failure, so at most one message is
                    ' shown per click.
                    MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)

                ElseIf Me.cboBeneficiarios.SelectedIndex = -1 OrElse _
                        Me.cboBeneficiarios.SelectedItem = "ESPECIFIQUE" Then
                    ' The placeholder itself is rejected, so the literal word "ESPECIFIQUE" is
                    ' never saved.
                    MsgBox("Falta especificar el beneficiario", MsgBoxStyle.Information, Me.Text)
                    Me.cboBeneficiarios.Focus()

                Else
                    With New Archivos
                        With New Procedimientos
                            ' VB array bounds are inclusive, so this declares seven slots, indexes
                            ' 0 to 6.
                            Dim _Parametros(6) As Procedimientos.strucParametros

                            '-- Proyecto--
                            _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                            _Parametros(1).Agregar_Parametros("@Beneficiario", Me.cboBeneficiarios.SelectedItem)
                            _Parametros(2).Agregar_Parametros("@Directos_Hombre", Me.txtDirectos_Hombre._Valor)
                            _Parametros(3).Agregar_Parametros("@Directos_Mujer", Me.txtDirectos_Mujer._Valor)
                            _Parametros(4).Agregar_Parametros("@Indirectos_Hombre", Me.txtIndirectos_Hombre._Valor)
                            _Parametros(5).Agregar_Parametros("@Indirectos_Mujer", Me.txtIndirectos_Mujer._Valor)
                            ' @Modifico records the current user id with the row.
                            _Parametros(6).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                            If vAccion = enumAccion.Nuevo Then
                                ._Actualizar_Datos(_Conexion, "_Proyectos_Beneficiarios_Guardar", _Parametros, True, Nothing)
                            Else
                                ._Actualizar_Datos(_Conexion, "_Proyectos_Beneficiarios_Modificar", _Parametros, True, Nothing)
                            End If

                            If ._Exito = Procedimientos.enumExito._Error Then
                                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)

                            Else
                                ' ReDim without Preserve discards the seven project parameters and
                                ' creates three new slots.
                                ReDim _Parametros(2)

                                ' After the project row is saved, the name is also sent to the
                                ' catalog procedure with id 0. This lets a name typed through
                                ' "ESPECIFIQUE" appear in the combo on later loads. _Ok is set
                                ' after this call and depends only on the project save result.
                                _Parametros(0).Agregar_Parametros("@Id_Beneficiario", 0)
                                _Parametros(1).Agregar_Parametros("@Beneficiario", Me.cboBeneficiarios.SelectedItem)
                                _Parametros(2).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                                ._Actualizar_Datos(_Conexion, "_Cat_Beneficiarios_Guardar", _Parametros, True, Nothing)

                                _Ok = True

                            End If

                        End With
                    End With
                End If


            ' Confirmation is asked before validation, so the missing-data messages appear only
            ' after the user answers Yes.
            Case enumAccion.Eliminar
                '-- Eliminar
                If MsgBox("¿Eliminar este beneficiario?" + vbNewLine + vbNewLine + Me.cboBeneficiarios.Text _
                          , MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

                    If vId_Proyecto = 0 Then
                        MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)

                    ElseIf Me.cboBeneficiarios.SelectedIndex = -1 Then
                        ' Unlike save, this check accepts "ESPECIFIQUE"; the combo is read-only in
                        ' this mode.
                        MsgBox("Falta especificar el beneficiario", MsgBoxStyle.Information, Me.Text)

                    Else
                        With New Procedimientos
                            Dim _Parametros(1) As Procedimientos.strucParametros

                            _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                            _Parametros(1).Agregar_Parametros("@Beneficiario", Me.cboBeneficiarios.SelectedItem)

                            ._Actualizar_Datos(_Conexion, "_Proyectos_Beneficiarios_Eliminar", _Parametros, True, Nothing)

                            If ._Exito = Procedimientos.enumExito._Error Then
                                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                            Else
                                MsgBox("Beneficiario eliminado", MsgBoxStyle.Information, Me.Text)
                                _Ok = True

                            End If
                        End With
                    End If
                End If

        End Select

        ' On error or failed validation, the form stays open so the user can correct the input and
        ' retry.
        If _Ok Then
            Me.Close()
        End If

    End Sub

    Private Sub cboBeneficiarios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBeneficiarios.SelectedIndexChanged
        If Me.cboBeneficiarios.SelectedIndex > -1 AndAlso _
                Me.cboBeneficiarios.SelectedItem = "ESPECIFIQUE" Then
            ' InputBox returns an empty string on Cancel. The input is trimmed and uppercased, so
            ' "  mujeres rurales " becomes "MUJERES RURALES".
            Dim _Beneficiario As String = Trim(InputBox("Especifique al beneficiario", "Beneficiarios")).ToUpper
            If _Beneficiario <> "" Then
                Me.cboBeneficiarios.Items.Add(_Beneficiario)
                ' Selecting the new item raises this event again, but it is not "ESPECIFIQUE", so
                ' no second prompt opens. If the input is empty, the selection stays on the
                ' placeholder, which saving rejects.
                Me.cboBeneficiarios.SelectedIndex = Me.cboBeneficiarios.Items.Count - 1
            End If
        End If
    End Sub


    ''' <summary>
    ''' Consultar = Nothing yields 0, the same value vAccion holds before _Configurar runs.
    ''' </summary>
    Public Enum enumAccion As Integer
        Consultar = Nothing
        Nuevo = 1
        Modificar = 2
        Eliminar = 3
    End Enum

End Class
