''' <summary>
''' Dialog form that shows, adds, edits or deletes one activity identified by a project, specific
''' objective, goal and activity id. The caller passes those ids and an action to _Configurar, which
''' adjusts the controls; cmdAccion_Click then reads the same fields, validates them and runs one
''' stored procedure through NorveLor.Procedimientos. When the procedure succeeds it sets _Ok and
''' closes the form. cmdMedidas opens a second modal list whose chosen item fills txtMedida.
''' _Configurar must run before the action button is used, or every id stays 0 and validation
''' rejects it.
''' </summary>
Public Class frmProyectos_Actividades
    Private vId_Proyecto As Integer = 0
    Private vId_Objetivo_Especifico As Integer = 0
    Private vId_Meta As Integer = 0
    ''' <summary>
    ''' A value of 0 in any of these four ids counts as missing in cmdAccion_Click.
    ''' </summary>
    Private vId_Actividad As Integer = 0
    ''' <summary>
    ''' Starts False and is set True only after the save or delete succeeds; the caller reads it
    ''' once the form is closed.
    ''' </summary>
    Public _Ok As Boolean = False

    ''' <summary>
    ''' Left unset, this is Consultar (0), and cmdAccion_Click matches none of its branches.
    ''' </summary>
    Dim vAccion As enumAccion

    Public Enum enumAccion
        Consultar = 0
        Nuevo = 1
        Modificar = 2
        Eliminar = 3
    End Enum

    ''' <summary>
    ''' Stores the keys and action for later use by cmdAccion_Click, then sets the button caption
    ''' and image and locks fields to match the action.
    ''' </summary>
    Public Sub _Configurar(ByVal _Id_Proyecto As Integer,
                           ByVal _Id_Objetivo_Especifico As Integer,
                           ByVal _Id_Meta As Integer,
                           ByVal _Id_Actividad As Integer,
                           ByVal _Accion As enumAccion)
        vId_Proyecto = _Id_Proyecto
        vId_Objetivo_Especifico = _Id_Objetivo_Especifico
        vId_Meta = _Id_Meta
        vId_Actividad = _Id_Actividad
        vAccion = _Accion

        Select Case vAccion
            ' Consultar and Eliminar both lock the text fields and hide the measure picker; only
            ' Consultar also hides the action button, so nothing can be sent.
            Case enumAccion.Consultar
                cmdAccion.Visible = False
                txtNum_Actividad._Solo_Lectura = True
                txtActividad._Solo_Lectura = True
                txtProgramada._Solo_Lectura = True
                cmdMedidas.Visible = False

            Case enumAccion.Nuevo
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"
                ' Replacing the id with -1 lets a new activity pass the vId_Actividad = 0 check,
                ' and -1 is what is sent as @Id_Actividad.
                vId_Actividad = -1
                txtActividad.Focus()

            Case enumAccion.Modificar
                cmdAccion.Image = My.Resources.Modificar_16
                cmdAccion.Text = "Guardar"
                txtActividad.Focus()

            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_16
                cmdAccion.Text = "Eliminar"
                txtNum_Actividad._Solo_Lectura = True
                txtActividad._Solo_Lectura = True
                txtProgramada._Solo_Lectura = True
                cmdMedidas.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' Closing a dialog keeps the instance, so the caller can still read _Ok and the fields.
    ''' </summary>
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmdCancelar.Click

        '-Salir.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles both saving and deleting, chosen by vAccion. For example, Nuevo with an empty
    ''' txtMedida shows a message, focuses txtMedida, leaves _Ok False and keeps the form open.
    ''' </summary>
    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmdAccion.Click

        '-Guardar los cambios (Nuevo/Modificar).
        If (vAccion = enumAccion.Nuevo) OrElse (vAccion = enumAccion.Modificar) Then
            ' Checks run in order, and only the first missing value is reported per click.
            If vId_Proyecto = 0 Then
                MsgBox("Falta especificar el Proyecto", vbOKOnly + MsgBoxStyle.Information, Me.Text)

            ElseIf vId_Objetivo_Especifico = 0 Then
                MsgBox("Falta especificar el Id.Objetivo Especifico", vbOKOnly + MsgBoxStyle.Information, Me.Text)

            ElseIf vId_Meta = 0 Then
                MsgBox("Falta especificar el Id. Meta", vbOKOnly + MsgBoxStyle.Information, Me.Text)

            ElseIf vId_Actividad = 0 Then
                MsgBox("Falta especificar el Id. Actividad", vbOKOnly + MsgBoxStyle.Information, Me.Text)

            ElseIf txtNum_Actividad.Text.Trim = "" Then
                MsgBox("Falta especificar el Num. Actividad", vbOKOnly + MsgBoxStyle.Information, Me.Text)
                txtNum_Actividad.Focus()

            ElseIf txtActividad.Text.Trim = "" Then
                MsgBox("Falta especificar la Actividad", vbOKOnly + MsgBoxStyle.Information, Me.Text)
                txtActividad.Focus()

            ElseIf txtMedida.Text.Trim = "" Then
                MsgBox("Falta especificar la Medida", vbOKOnly + MsgBoxStyle.Information, Me.Text)
                txtMedida.Focus()

            ElseIf txtProgramada._Valor = 0 Then
                MsgBox("Falta especificar el Num. de programaciones", vbOKOnly + MsgBoxStyle.Information, Me.Text)
                txtProgramada.Focus()

            Else
                Dim _SQL As New NorveLor.Procedimientos

                ' The array holds indices 0 to 8, so adding a parameter means raising this count
                ' as well.
                Const _NUM_PARAMETROS_ As Byte = 9
                Dim _listParam(_NUM_PARAMETROS_ - 1) As NorveLor.Procedimientos.strucParametros

                _listParam(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                _listParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", vId_Objetivo_Especifico)
                _listParam(2).Agregar_Parametros("@Id_Meta", vId_Meta)
                _listParam(3).Agregar_Parametros("@Id_Actividad", vId_Actividad)

                ' Number and activity text are trimmed, while the measure is sent exactly as it
                ' appears in the box.
                _listParam(4).Agregar_Parametros("@Num_Actividad", txtNum_Actividad.Text.Trim)
                _listParam(5).Agregar_Parametros("@Actividad", txtActividad.Text.Trim)
                _listParam(6).Agregar_Parametros("@Medida", txtMedida.Text)
                _listParam(7).Agregar_Parametros("@Programada", txtProgramada._Valor)

                _listParam(8).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                ' The parameter list is identical for both actions; only the procedure name
                ' differs.
                If vAccion = enumAccion.Nuevo Then
                    _SQL._Actualizar_Datos(_Conexion, "_Proyectos_Actividades_Guardar_Titulo", _listParam, True, Nothing)
                Else
                    _SQL._Actualizar_Datos(_Conexion, "_Proyectos_Actividades_Modificar_Titulo", _listParam, True, Nothing)
                End If

                ' On error the message is shown and _Ok stays False, so the form stays open for
                ' correction.
                If _SQL._Exito = Procedimientos.enumExito._Error Then 'error
                    MsgBox((_SQL._Mensaje_Error), vbOKOnly + vbExclamation, Me.Text)

                Else  'success
                    _Ok = True
                End If

                _SQL = Nothing
                _listParam = Nothing

            End If
        End If

        '-Eliminar.
        If vAccion = enumAccion.Eliminar Then
            ' Confirmation comes before the id checks; answering No does nothing and the form
            ' stays open.
            If MsgBox("¿Eliminar esta Actividad?" & vbCrLf & vbCrLf & txtActividad.Text, vbQuestion + vbYesNo _
                      + MsgBoxStyle.DefaultButton1, Me.Text) = MsgBoxResult.Yes Then
                If vId_Proyecto = 0 Then
                    MsgBox("Falta especificar el Proyecto", vbOKOnly + MsgBoxStyle.Information, Me.Text)

                ElseIf vId_Objetivo_Especifico = 0 Then
                    MsgBox("Falta especificar el Id.Objetivo Especifico", vbOKOnly + MsgBoxStyle.Information, Me.Text)

                ElseIf vId_Meta = 0 Then
                    MsgBox("Falta especificar el Id. Meta", vbOKOnly + MsgBoxStyle.Information, Me.Text)

                ElseIf vId_Actividad = 0 Then
                    MsgBox("Falta especificar el Id. Actividad", vbOKOnly + MsgBoxStyle.Information, Me.Text)

                Else
                    Dim _SQL As New NorveLor.Procedimientos

                    ' Deletion sends only the four key ids, with no text fields and no user id.
                    Const _NUM_PARAMETROS_ As Byte = 4
                    Dim _listParam(_NUM_PARAMETROS_ - 1) As NorveLor.Procedimientos.strucParametros

                    _listParam(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                    _listParam(1).Agregar_Parametros("@Id_Objetivo_Especifico", vId_Objetivo_Especifico)
                    _listParam(2).Agregar_Parametros("@Id_Meta", vId_Meta)
                    _listParam(3).Agregar_Parametros("@Id_Actividad", vId_Actividad)


                    _SQL._Actualizar_Datos(_Conexion, "_Proyectos_Actividades_Eliminar", _listParam, True, Nothing)

                    If _SQL._Exito = Procedimientos.enumExito._Error Then
                        MsgBox((_SQL._Mensaje_Error), vbOKOnly + vbExclamation, Me.Text)

                    Else
                        MsgBox("Actividad eliminada", vbOKOnly + vbInformation, Me.Text)
                        _Ok = True

                    End If

                    _SQL = Nothing
                    _listParam = Nothing

                End If
            End If
        End If

        '-Salir si se ejecuto la accion.
        If _Ok Then
            ' Closes only after a successful save or delete; failed validation, errors or a
            ' declined confirmation keep the dialog open.
            Me.Close()
        End If
    End Sub

    Private Sub cmdMedidas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        cmdMedidas.Click
        '-Lista de las medidas.
        Dim _Frm As New frmProyectos_Medidas
        ' The picker is modal, so the code below runs only after it closes.
        _Frm.ShowDialog()

        If _Frm._Ok Then
            ' The list's selected item text becomes the measure, replacing whatever was typed.
            txtMedida.Text = _Frm.lstMedidas.SelectedItem.ToString
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is released here after its
        ' selection has been read.
        _Frm.Dispose()
    End Sub
End Class
