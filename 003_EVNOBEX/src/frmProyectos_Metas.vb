' Shows one goal of a project's specific objective, with up to three indicators drawn from
' cat_indicadores, and lets the user view, add, edit or delete it. A caller must call _Configurar
' with the ids and the action before the form loads, because the Load handler reads vAccion to
' choose between blank indicator slots and the values in the current row of
' frmProyectos.Grid_Metas. The action button validates the input, runs a stored procedure through
' Procedimientos, sets _Ok and closes the form on success. The three indicator combos' change
' handlers set each other's SelectedIndex, so one change can set off the other handlers in a
' chain.
Imports System.Data.SqlClient
Imports NorveLor

Public Class frmProyectos_Metas
    ''' <summary>
    ''' Set to True only after the stored procedure succeeds. The form then closes itself, which
    ''' keeps the instance, so this value stays readable on it.
    ''' </summary>
    Public _Ok As Boolean = False

    ''' <summary>
    ''' These ids are copied in by _Configurar; a value of 0 means the id was not given and stops
    ''' both saving and deleting with a message.
    ''' </summary>
    Private vId_Proyecto As Integer = 0
    Private vId_Objetivo_Especifico As Integer = 0
    Private vId_Meta As Integer = 0
    ''' <summary>
    ''' Values 0 to 3 pick how _Configurar sets up the button and text boxes, and which branch
    ''' cmdAccion_Click takes.
    ''' </summary>
    Public Enum enumAccion
        Consultar = 0
        Nuevo = 1
        Modificar = 2
        Eliminar = 3
    End Enum

    ''' <summary>
    ''' If _Configurar is never called, this field keeps the default 0, which is Consultar.
    ''' </summary>
    Private vAccion As enumAccion

    ''' <summary>
    ''' Stores the context and sets up the controls for the chosen action; Consultar hides
    ''' cmdAccion, so cmdAccion_Click has no branch for it.
    ''' </summary>
    Public Sub _Configurar(ByVal _Id_Proyecto As Integer, _
                           ByVal _Id_Objetivo_Especifico As Integer, _
                           ByVal _Id_Meta As Integer, _
                           ByVal _Accion As frmProyectos_Metas.enumAccion)
        vId_Proyecto = _Id_Proyecto
        vId_Objetivo_Especifico = _Id_Objetivo_Especifico
        vId_Meta = _Id_Meta
        vAccion = _Accion
        Select Case vAccion
            Case enumAccion.Consultar
                cmdAccion.Visible = False
                txtNum_Meta._Solo_Lectura = True
                txtMeta._Solo_Lectura = True
            Case enumAccion.Nuevo
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"
                ' -1 stands for a goal that is not yet saved, and it passes the "vId_Meta = 0"
                ' check in cmdAccion_Click; the Nuevo stored procedure then receives -1 as
                ' @Id_Meta.
                vId_Meta = -1
                txtMeta.Focus()
            Case enumAccion.Modificar
                cmdAccion.Image = My.Resources.Modificar_16
                cmdAccion.Text = "Guardar"
                txtNum_Meta._Solo_Lectura = False
                txtMeta._Solo_Lectura = False
            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_32
                cmdAccion.Text = "Eliminar"
                txtNum_Meta._Solo_Lectura = True
                txtMeta._Solo_Lectura = True
        End Select
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' On success of any branch _Ok becomes True and the last line closes the form; on failure the
    ''' form stays open so the user can correct the data.
    ''' </summary>
    Private Sub cmdAccion_Click(sender As Object, e As EventArgs) Handles cmdAccion.Click
        Select Case vAccion
            Case enumAccion.Nuevo, enumAccion.Modificar
                ' Only the first failing check shows its message, and some of them move the focus
                ' to the field at fault.
                If vId_Proyecto = 0 Then
                    MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Text)
                ElseIf vId_Objetivo_Especifico = 0 Then
                    MsgBox("Falta especificar el Objetivo específico", MsgBoxStyle.Information, Text)
                ElseIf vId_Meta = 0 Then
                    MsgBox("Falta especificar el Id. Meta", MsgBoxStyle.Information, Text)
                ElseIf txtNum_Meta.Text.Trim = "" Then
                    MsgBox("Falta especificar el Num. Meta", MsgBoxStyle.Information, Text)
                    txtNum_Meta.Focus()
                ElseIf txtMeta.Text.Trim = "" Then
                    MsgBox("Falta especificar la Meta", MsgBoxStyle.Information, Text)
                    txtMeta.Focus()
                ElseIf Me._cmb_indicador1._Valor = 0 Then
                    MsgBox("Es requerido elegir al menos un indicador")
                    _cmb_indicador1.Focus()
                Else
                    With New Procedimientos
                        ' Declaring (8) gives nine elements, indexes 0 through 8, one for each
                        ' stored-procedure parameter.
                        Dim _Parametros(8) As Procedimientos.strucParametros
                        _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                        _Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", vId_Objetivo_Especifico)
                        _Parametros(2).Agregar_Parametros("@Id_Meta", vId_Meta)
                        _Parametros(3).Agregar_Parametros("@Num_Meta", txtNum_Meta.Text.Trim)
                        _Parametros(4).Agregar_Parametros("@Meta", txtMeta.Text.Trim)
                        _Parametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                        ' _Valores is filled in step with Items during Load, so the entry at
                        ' SelectedIndex is the Id_indicador behind the visible description.
                        _Parametros(6).Agregar_Parametros("@indicador1", _cmb_indicador1._Valores.Item(_cmb_indicador1.SelectedIndex))
                        _Parametros(7).Agregar_Parametros("@indicador2", cmb_indicador2._Valores.Item(cmb_indicador2.SelectedIndex))
                        _Parametros(8).Agregar_Parametros("@indicador3", cmb_indicador3._Valores.Item(cmb_indicador3.SelectedIndex))

                        ' Both actions send the same nine parameters; only the procedure name
                        ' differs.
                        If vAccion = enumAccion.Nuevo Then
                            ._Actualizar_Datos(_Conexion, "_Proyectos_Metas_Guardar_ind", _Parametros, True, Nothing)
                        Else
                            ._Actualizar_Datos(_Conexion, "_Proyectos_Metas_Modificar_ind", _Parametros, True, Nothing)
                        End If

                        If ._Exito = Procedimientos.enums_Errores.Hay_Errores Then
                            MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
                        Else
                            _Ok = True
                        End If
                        _Parametros = Nothing
                    End With
                End If
            Case enumAccion.Eliminar
                ' The user confirms first, and the dialog shows the goal text; the id checks run
                ' only after a Yes.
                If MsgBox("¿Eliminar esta Meta?" & vbNewLine & vbNewLine & Me.txtMeta.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    If vId_Proyecto = 0 Then
                        MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Text)
                    ElseIf vId_Objetivo_Especifico = 0 Then
                        MsgBox("Falta especificar el Objetivo específico", MsgBoxStyle.Information, Text)
                    ElseIf vId_Meta = 0 Then
                        MsgBox("Falta especificar la Meta", MsgBoxStyle.Information, Text)
                    Else
                        With New Procedimientos
                            Dim _Parametros(2) As Procedimientos.strucParametros
                            _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                            _Parametros(1).Agregar_Parametros("@Id_Objetivo_Especifico", vId_Objetivo_Especifico)
                            _Parametros(2).Agregar_Parametros("@Id_Meta", vId_Meta)

                            ._Actualizar_Datos(_Conexion, "_Proyectos_Metas_Eliminar", _Parametros, True, Nothing)

                            ' Any failure of the delete procedure is reported as the
                            ' related-activities message, not as ._Mensaje_Error.
                            If ._Exito = Procedimientos.enums_Errores.Hay_Errores Then
                                MsgBox("No es permitido eliminar una meta que contiene actividades relacionadas", MsgBoxStyle.Exclamation, Text)
                            Else
                                MsgBox("Meta eliminada", MsgBoxStyle.Information, Text)
                                _Ok = True
                            End If

                            _Parametros = Nothing
                        End With
                    End If
                End If
        End Select

        ' _Ok is never reset to False, but each success closes the form, so a second save from the
        ' same instance does not happen.
        If _Ok = True Then Me.Close()
    End Sub

    ''' <summary>
    ''' Expects vAccion to be set already; in any mode except Nuevo it reads the current row of the
    ''' default frmProyectos instance's Grid_Metas, so that grid must have a current row.
    ''' </summary>
    Private Sub frmProyectos_Metas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tabla As New DataTable
        Dim tabla2 As New DataTable
        Dim tabla3 As New DataTable
        With New Procedimientos
            ' The same catalog is queried three times, once for each combo, and each combo gets
            ' its own table.
            ._Obtener_Datos(tabla, _Conexion, "SELECT * FROM cat_indicadores", Nothing, False, Nothing)
            ._Obtener_Datos(tabla2, _Conexion, "SELECT * FROM cat_indicadores", Nothing, False, Nothing)
            ._Obtener_Datos(tabla3, _Conexion, "SELECT * FROM cat_indicadores", Nothing, False, Nothing)


            ' Only the state after the last query is checked before the combos are filled.
            If ._Exito = Procedimientos.enums_Errores.Hay_Errores Then
                MsgBox(._Mensaje_Error, MsgBoxStyle.Critical, Text)
            Else
                ' Each row adds its description to Items and its Id_indicador to _Valores at the
                ' same index, which is what later lookups by SelectedIndex rely on.
                For i As Integer = 0 To tabla.Rows.Count - 1
                    _cmb_indicador1.Items.Add(tabla.Rows(i).Item("Descripcion"))
                    _cmb_indicador1._Valores.Add(tabla.Rows(i).Item("Id_indicador"))
                Next
                For i As Integer = 0 To tabla2.Rows.Count - 1
                    cmb_indicador2.Items.Add(tabla2.Rows(i).Item("Descripcion"))

                    cmb_indicador2._Valores.Add(tabla2.Rows(i).Item("Id_indicador"))

                Next
                For i As Integer = 0 To tabla3.Rows.Count - 1

                    cmb_indicador3.Items.Add(tabla3.Rows(i).Item("Descripcion"))
                    cmb_indicador3._Valores.Add(tabla3.Rows(i).Item("Id_indicador"))
                Next
            End If

            ' Setting SelectedIndex here raises the SelectedIndexChanged handlers below, so they
            ' run during Load as well.
            If vAccion = enumAccion.Nuevo Then
                _cmb_indicador1.SelectedIndex = 0
                cmb_indicador2.SelectedIndex = 0
                cmb_indicador3.SelectedIndex = 0
                ' Slots 2 and 3 start disabled for a new goal; the handlers enable slot 2 after
                ' slot 1 gets a choice, and slot 3 after a distinct choice in slot 2.
                cmb_indicador2.Enabled = False
                cmb_indicador3.Enabled = False

            Else
                ' A DBNull cell maps to index 0, which the handlers treat as no indicator.
                Dim varIndicador As Object = frmProyectos.Grid_Metas.CurrentRow.Cells("id_indicador1").Value

                If IsDBNull(varIndicador) Then

                    _cmb_indicador1.SelectedIndex = 0
                Else
                    ' The loop does not stop at the first match, so the last matching index wins;
                    ' if nothing matches, the selection is left as it was.
                    For I As Integer = 0 To _cmb_indicador1.Items.Count - 1
                        If _cmb_indicador1._Valores.Item(I) = frmProyectos.Grid_Metas.CurrentRow.Cells("id_indicador1").Value Then
                            _cmb_indicador1.SelectedIndex = I
                        End If
                    Next
                End If

                varIndicador = frmProyectos.Grid_Metas.CurrentRow.Cells("id_indicador2").Value
                If IsDBNull(varIndicador) Then
                    cmb_indicador2.SelectedIndex = 0
                Else
                    For I As Integer = 0 To cmb_indicador2.Items.Count - 1
                        If cmb_indicador2._Valores.Item(I) = frmProyectos.Grid_Metas.CurrentRow.Cells("id_indicador2").Value Then
                            cmb_indicador2.SelectedIndex = I
                        End If
                    Next
                End If

                varIndicador = frmProyectos.Grid_Metas.CurrentRow.Cells("id_indicador3").Value

                If IsDBNull(varIndicador) Then
                    cmb_indicador3.SelectedIndex = 0
                Else
                    For I As Integer = 0 To cmb_indicador3.Items.Count - 1
                        If cmb_indicador3._Valores.Item(I) = frmProyectos.Grid_Metas.CurrentRow.Cells("id_indicador3").Value Then
                            cmb_indicador3.SelectedIndex = I
                        End If
                    Next
                End If

            End If

            tabla = Nothing
            tabla2 = Nothing
            tabla3 = Nothing
        End With


    End Sub

    ''' <summary>
    ''' Keeps the three slots filled from the top: choosing in slot 1 enables slot 2, and clearing
    ''' slot 1 pulls slot 2 up (and slot 3 into slot 2).
    ''' </summary>
    Private Sub _cmb_indicador1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _cmb_indicador1.SelectedIndexChanged
        If _cmb_indicador1.SelectedIndex > 0 Then

            ' If slot 2 already holds the index just chosen in slot 1, slot 2 is cleared so the
            ' two slots never share an entry.
            If cmb_indicador2.SelectedIndex = sender.selectedindex Then
                sender.selectedindex = cmb_indicador2.SelectedIndex
                cmb_indicador2.SelectedIndex = 0
                cmb_indicador2.Focus()
            End If

            cmb_indicador2.Enabled = True
        ElseIf cmb_indicador2._Valor > 0 Then
            ' Assigning slot 1 here raises this same handler again with an index above 0, which
            ' then runs the duplicate check against slot 2 before this branch goes on.
            _cmb_indicador1.SelectedIndex = cmb_indicador2.SelectedIndex
            If cmb_indicador3._Valor > 0 Then
                cmb_indicador2.SelectedIndex = cmb_indicador3.SelectedIndex
                cmb_indicador3.SelectedIndex = 0
            Else
                cmb_indicador2.SelectedIndex = 0

            End If
        End If
    End Sub

    ''' <summary>
    ''' Rejects a choice equal to slot 1, enables slot 3 after a distinct choice, and moves the
    ''' choice into slot 1 if slot 1 is empty.
    ''' </summary>
    Private Sub cmb_indicador2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_indicador2.SelectedIndexChanged
        If cmb_indicador2.SelectedIndex > 0 Then
            ' The duplicate test compares _Valor, not the index, and resetting to 0 clears slot 2
            ' without enabling slot 3.
            If cmb_indicador2._Valor = _cmb_indicador1._Valor Then
                MsgBox("Indicador elegido anteriormente")
                sender.SelectedIndex = 0
                sender.Focus()
            Else
                cmb_indicador3.Enabled = True
            End If
            ' This runs even after the duplicate reset above; by then slot 2 is back at 0, so the
            ' move just copies 0 into slot 1.
            If _cmb_indicador1.SelectedIndex = 0 Then
                _cmb_indicador1.SelectedIndex = cmb_indicador2.SelectedIndex
                cmb_indicador2.SelectedIndex = 0
            End If
        ElseIf cmb_indicador3._Valor > 0 Then
            ' When slot 2 is cleared while slot 3 holds a value, slot 3 moves up into slot 2 and
            ' slot 3 becomes empty.
            cmb_indicador2.SelectedIndex = cmb_indicador3.SelectedIndex
            cmb_indicador3.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Rejects a value already used in slot 2 or slot 1, then moves the choice into the highest
    ''' empty slot.
    ''' </summary>
    Private Sub cmb_indicador3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_indicador3.SelectedIndexChanged
        If sender.SelectedIndex > 0 Then
            ' Both duplicate branches do the same thing; a value is compared against slot 2 first,
            ' then slot 1.
            If sender._Valor = cmb_indicador2._Valor Then
                MsgBox("Indicador elegido anteriormente")
                sender.SelectedIndex = 0
                sender.Focus()
            ElseIf sender._valor = _cmb_indicador1._Valor Then
                MsgBox("Indicador elegido anteriormente")
                sender.SelectedIndex = 0
                sender.Focus()
            End If

            ' Example: slot 1 at index 4 and slot 2 at 0, then picking index 6 in slot 3 skips
            ' this branch; the next branch sets slot 2 to 6 and resets slot 3 to 0.
            If _cmb_indicador1.SelectedIndex = 0 Then
                _cmb_indicador1.SelectedIndex = cmb_indicador3.SelectedIndex
                sender.selectedindex = 0
            ElseIf cmb_indicador2.SelectedIndex = 0 Then

                ' Setting slot 2 raises its handler, which checks it against slot 1 and enables
                ' slot 3 again when the value is distinct.
                cmb_indicador2.SelectedIndex = sender.selectedindex
                sender.selectedindex = 0
            End If

        End If
    End Sub
End Class
