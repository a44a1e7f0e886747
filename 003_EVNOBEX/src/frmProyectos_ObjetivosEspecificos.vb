' A dialog shows, creates, edits or deletes one specific objective of a project. The caller runs
' _Configurar with the project id, objective id and action. It stores them and sets the action
' button, the read-only state of both text boxes and the programme picker. cmdAccion_Click then
' branches on the stored action, checks the ids and inputs, and calls a stored procedure through
' NorveLor.Procedimientos with the shared _Conexion and _Usuario. On success it sets _Ok and
' closes, so the caller can read _Ok afterwards.
Imports NorveLor.Procedimientos

Public Class frmProyectos_ObjetivosEspecificos
    ''' <summary>
    ''' Both Select Case blocks test only these named members; any other value leaves the controls
    ''' untouched and makes cmdAccion_Click do nothing.
    ''' </summary>
    Public Enum enumAccion
        Consultar = 0
        Nuevo = 1
        Modificar = 3
        Eliminar = 4
    End Enum

    ''' <summary>
    ''' Becomes True only after a save, modify or delete whose result is not Exito.Err; the caller
    ''' can still read it once the form has closed.
    ''' </summary>
    Public _Ok As Boolean = False

    ''' <summary>
    ''' Zero means not set; cmdAccion_Click refuses to save or delete while either id is 0.
    ''' </summary>
    Private vId_Proyecto As Integer = 0
    Private vId_Objetivo_Especifico As Integer = 0

    Private vAccion As enumAccion
    ''' <summary>
    ''' Must run before the user can press cmdAccion, because the click handler relies on the stored
    ''' action and ids. Consultar hides the action button, so no write path is reachable in that
    ''' mode.
    ''' </summary>
    Public Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Id_Objetivo_Especifico As Integer, ByVal _Accion As enumAccion)

        Me.vId_Proyecto = _Id_Proyecto
        Me.vId_Objetivo_Especifico = _Id_Objetivo_Especifico
        Me.vAccion = _Accion

        Select Case _Accion
            Case enumAccion.Consultar
                Me.cmdAccion.Visible = False
                Me.txtNum_Objetivo._Solo_Lectura = True
                Me.txtObjetivo._Solo_Lectura = True
                Me.cmdProgramas.Visible = False

            Case enumAccion.Nuevo
                Me.cmdAccion.Image = My.Resources.Guardar_16
                Me.cmdAccion.Text = "Guardar"

                ' The value -1 passes the non-zero check in cmdAccion_Click and is sent as
                ' @Id_Objetivo_Especifico to the Guardar procedure.
                Me.vId_Objetivo_Especifico = -1

                Me.cmdProgramas.Visible = True
                Me.txtObjetivo.Focus()

            Case enumAccion.Modificar
                Me.cmdAccion.Image = My.Resources.Modificar_16
                Me.cmdAccion.Text = "Guadar"

                Me.txtNum_Objetivo._Solo_Lectura = False
                Me.txtObjetivo._Solo_Lectura = False

                Me.cmdProgramas.Visible = True

            Case enumAccion.Eliminar
                Me.cmdAccion.Image = My.Resources.Eliminar_16
                Me.cmdAccion.Text = "Eliminar"

                Me.txtNum_Objetivo._Solo_Lectura = True
                Me.txtObjetivo._Solo_Lectura = True

                Me.cmdProgramas.Visible = False
        End Select

    End Sub
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Closing a dialog keeps the instance, so the caller can still read _Ok; _Ok stays False here.
        Me.Close()
    End Sub
    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click

        ' Consultar has no case here, so a click in that mode does nothing.
        Select Case Me.vAccion
            Case enumAccion.Nuevo, enumAccion.Modificar
                ' Each failed check shows a message, and Exit Select skips the save, leaving _Ok
                ' False so the form stays open for correction.
                If Me.vId_Proyecto = 0 Then
                    MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)
                    Exit Select
                End If

                If Me.vId_Objetivo_Especifico = 0 Then
                    MsgBox("Falta especificar el Objetivo específico", MsgBoxStyle.Information, Me.Text)
                    Exit Select
                End If

                If Me.txtNum_Objetivo.Text.Trim = "" Then
                    MsgBox("Falta especificar el Num. Objetivo especifico", MsgBoxStyle.Information, Me.Text)
                    Me.txtNum_Objetivo.Focus()
                    Exit Select
                End If

                If Me.txtObjetivo.Text.Trim = "" Then
                    MsgBox("Falta especificar el Objetivo especifico", MsgBoxStyle.Information, Me.Text)
                    Me.txtObjetivo.Focus()
                    Exit Select
                End If

                Dim _Tabla As New NorveLor.Procedimientos
                ' Seven slots, indices 0 to 6, one per procedure parameter; Guardar and Modificar
                ' receive the same set.
                Dim _Parametros(6) As strucParametros

                _Parametros(0).Agregar_Parametros("@Id_Proyecto", Me.vId_Proyecto)
                _Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", Me.vId_Objetivo_Especifico)

                _Parametros(2).Agregar_Parametros("@Num_Objetivo_Especifico", Me.txtNum_Objetivo.Text.Trim)
                _Parametros(3).Agregar_Parametros("@Objetivo_Especifico", Me.txtObjetivo.Text.Trim)

                ' Val turns the id that cmdProgramas_Click stored in the Tag back into a number,
                ' so the displayed names are never sent.
                _Parametros(4).Agregar_Parametros("@Id_Programa", Val(Me.txtPrograma.Tag))
                _Parametros(5).Agregar_Parametros("@Id_Subprograma", Val(Me.txtSubprograma.Tag))


                _Parametros(6).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                If Me.vAccion = enumAccion.Nuevo Then
                    _Tabla._Actualizar_Datos(_Conexion, "_Proyectos_ObjetivosEspecificos_Guardar", _Parametros, True, Nothing)
                Else
                    _Tabla._Actualizar_Datos(_Conexion, "_Proyectos_ObjetivosEspecificos_Modificar", _Parametros, True, Nothing)
                End If

                ' Any result other than Exito.Err counts as success.
                If _Tabla._Exito = Exito.Err Then
                    MsgBox(_Tabla._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    Me._Ok = True
                End If

                _Tabla = Nothing
                _Parametros = Nothing

            Case enumAccion.Eliminar
                Dim rptdlg As MsgBoxResult
                ' Answering No skips the whole delete and leaves _Ok False, so the form stays
                ' open.
                rptdlg = MsgBox("¿Eliminar esta Objetivo Especifico?" + vbNewLine + vbNewLine + Me.txtObjetivo.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text)

                If rptdlg = MsgBoxResult.Yes Then
                    If Me.vId_Proyecto = 0 Then
                        MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)
                        Exit Select
                    End If

                    If Me.vId_Objetivo_Especifico = 0 Then
                        MsgBox("Falta especificar el Objetivo específico", MsgBoxStyle.Information, Me.Text)
                        Exit Select
                    End If
                    Dim Tabla As New NorveLor.Procedimientos
                    Dim Parametros(1) As strucParametros

                    Parametros(0).Agregar_Parametros("@Id_Proyecto", Me.vId_Proyecto)
                    Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", Me.vId_Objetivo_Especifico)

                    Tabla._Actualizar_Datos(_Conexion, "_Proyectos_ObjetivosEspecificos_Eliminar", Parametros, True, Nothing)

                    If Tabla._Exito = Exito.Err Then
                        ' Every Exito.Err gets this fixed text about dependent goals; unlike the
                        ' save path, _Mensaje_Error is not shown.
                        MsgBox("No es posible eliminar este objetivo porque contiene metas dependientes", MsgBoxStyle.Exclamation, Me.Text)

                    Else
                        MsgBox("Objetivo Especifico eliminado", MsgBoxStyle.Information, Me.Text)
                        Me._Ok = True
                    End If
                    Tabla = Nothing
                    Parametros = Nothing
                End If
        End Select

        ' Only success closes the form; after a message the user can correct the input and press
        ' again.
        If Me._Ok = True Then
            Me.Close()
        End If

    End Sub

    Private Sub cmdProgramas_Click(sender As System.Object, e As System.EventArgs) Handles cmdProgramas.Click
        ' The modal selection dialog's _Ok tells whether a programme and subprogramme were chosen;
        ' if not, the previous text and tags stay.
        Dim Dlg As New frmSel_FuncionesProgramasSub
        Dlg.ShowDialog()

        If Dlg._Ok Then
            Me.txtPrograma.Text = ""
            Me.txtSubprograma.Text = ""
            Me.txtPrograma.Text = Dlg._Programa
            ' Each Text and Tag pair keeps the display name and its id together; cmdAccion_Click
            ' sends the Tag.
            Me.txtPrograma.Tag = Dlg._Id_Programa
            Me.txtSubprograma.Text = Dlg._Subprograma
            Me.txtSubprograma.Tag = Dlg._Id_Subprograma
        End If

        ' The dialog's properties are copied before it is closed and disposed here.
        Dlg.Close()
        Dlg.Dispose()
        Dlg = Nothing
    End Sub
End Class
