' Lets the user pick a chain of parent budget items (partidas), one level at a time, and then
' create, modify or delete a single item under that chain. The constructor loads the level-1 items
' into cboPartidas. Each Agregar click moves the selected item into lstPadres, raises txtNivel by
' one and reloads the combo with that item's children. Eliminar undoes only the last step.
' cmdAcciones validates and saves or deletes according to _Accion, and sets _Ok only when the
' database call succeeds, so the caller can read it after the form closes.
Option Explicit On

Imports NorveLor
Public Class frmCat_Cuentas_Ind
    Public Enum enumAccion
        Consultar
        Nuevo
        Modificar
        Eliminar
    End Enum
    ''' <summary>
    ''' Chooses the branch taken by cmdAcciones_Click: Eliminar runs the delete path, and every
    ''' other value runs validate-and-save, where only Nuevo calls the Guardar procedure and the
    ''' rest call Modificar.
    ''' </summary>
    Public _Accion As enumAccion
    ''' <summary>
    ''' Stays False unless a save or delete succeeded.
    ''' </summary>
    Public _Ok As Boolean = False
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim _Tabla As New DataTable
        Dim _Leer As New Procedimientos

        ' On an error the combo stays empty and txtNivel is not set to 1.
        _Leer._Obtener_Datos(_Tabla, _Conexion, "_Cat_Partidas_xNivel", "@Nivel", 1, True, Nothing)
        If _Leer._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Leer._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For _Cont As Integer = 0 To _Tabla.Rows.Count - 1
                ' Each row fills three parallel lists at the same index: the shown text "number,
                ' five spaces, name", the number in _Valores and the level in _Extras. Later code
                ' reads them by that shared index, so they must be added and removed together.
                cboPartidas.Items.Add(_Tabla.Rows(_Cont).Item("Num_Partida") & "     " & _Tabla.Rows(_Cont).Item("Partida"))
                cboPartidas._Valores.Add(_Tabla.Rows(_Cont).Item("Num_Partida"))
                cboPartidas._Extras.Add(_Tabla.Rows(_Cont).Item("Nivel"))
            Next
            txtNivel.Text = 1
        End If

        _Leer = Nothing
        _Tabla.Dispose()
        _Tabla = Nothing
    End Sub
    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Enter acts as Tab, moving focus to the next control instead of triggering a default
            ' button.
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub cmdPartida_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Agregar.Click
        If cboPartidas.SelectedIndex > -1 Then
            lstPadres.Items.Add(cboPartidas.SelectedItem)
            lstPadres._Valores.Add(cboPartidas._Valor)
            lstPadres._Extras.Add(cboPartidas._Extra)

            ' The level is one more than the number of chosen parents. For example, two parents
            ' put the form at level 3.
            txtNivel.Text = CStr(txtNivel._Valor + 1)
            cmdPartida_Eliminar.Visible = True
            ' At level 5, Crear is hidden, so items can be created only at levels 1 to 4, the
            ' cases handled by the number check in cmdAcciones_Click.
            If txtNivel._Valor = 5 Then
                cmdPartida_Crear.Visible = False
            End If
            Dim _Tabla As New DataTable
            Dim _Leer As New Procedimientos
            Dim _Parametros(1) As Procedimientos.strucParametros
            ' The parameters are read before the combo is cleared, because cboPartidas._Valor
            ' reflects the current selection.
            _Parametros(0).Agregar_Parametros("@Nivel", txtNivel._Valor)
            _Parametros(1).Agregar_Parametros("@Num_Partida", cboPartidas._Valor)
            cboPartidas.Items.Clear()
            cboPartidas._Valores.Clear()
            cboPartidas._Extras.Clear()
            _Leer._Obtener_Datos(_Tabla, _Conexion, "_Cat_Partidas_xNivel_xNumPartida", _Parametros, True, Nothing)
            If _Leer._Exito = Procedimientos.enumExito._Error Then
                MsgBox(_Leer._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For _Cont As Integer = 0 To _Tabla.Rows.Count - 1
                    cboPartidas.Items.Add(_Tabla.Rows(_Cont).Item("Num_Partida") & "     " & _Tabla.Rows(_Cont).Item("Partida"))
                    cboPartidas._Valores.Add(_Tabla.Rows(_Cont).Item("Num_Partida"))
                    cboPartidas._Extras.Add(_Tabla.Rows(_Cont).Item("Nivel"))
                Next
            End If
            _Leer = Nothing
            _Tabla.Dispose()
            _Tabla = Nothing
            ' Clearing the selection keeps the next Agregar click from adding anything until the
            ' user picks a child.
            cboPartidas.SelectedIndex = -1
        End If
    End Sub
    Private Sub cmdPartida_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Eliminar.Click
        If lstPadres.SelectedIndex = -1 Then
            ' With nothing selected, the level is set again from the parent count, which puts
            ' txtNivel back in step with lstPadres.
            txtNivel.Text = CStr(lstPadres.Items.Count + 1)
            MsgBox("No existen Partidas por eliminar", MsgBoxStyle.Information, Me.Text)
        ElseIf lstPadres.SelectedIndex <> lstPadres.Items.Count - 1 Then
            MsgBox("Elimine la Partida de nivel mas alto antes de elimnar esta partida seleccionada", MsgBoxStyle.Exclamation, Me.Text)
        Else
            Dim _Num As Integer = lstPadres.Items.Count - 1
            lstPadres.Items.RemoveAt(_Num)
            lstPadres._Valores.RemoveAt(_Num)
            lstPadres._Extras.RemoveAt(_Num)

            txtNivel.Text = CStr(txtNivel._Valor - 1)
            Dim _Tabla As New DataTable
            Dim _Leer As New Procedimientos
            Dim _Parametros(1) As Procedimientos.strucParametros
            cboPartidas.Items.Clear()
            cboPartidas._Valores.Clear()
            cboPartidas._Extras.Clear()
            ' Back at level 1 there is no parent left, so the top-level query is used. Otherwise
            ' the children of the new last parent are reloaded.
            If CDbl(txtNivel.Text) = 1 Then
                _Leer._Obtener_Datos(_Tabla, _Conexion, "_Cat_Partidas_xNivel", "@Nivel", 1, True, Nothing)
            Else
                _Parametros(0).Agregar_Parametros("@Nivel", txtNivel._Valor)
                _Parametros(1).Agregar_Parametros("@Num_Partida", lstPadres._Valores(lstPadres.Items.Count - 1))
                _Leer._Obtener_Datos(_Tabla, _Conexion, "_Cat_Partidas_xNivel_xNumPartida", _Parametros, True, Nothing)
            End If
            If _Leer._Exito = Procedimientos.enumExito._Error Then
                MsgBox(_Leer._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For _Cont As Integer = 0 To _Tabla.Rows.Count - 1
                    cboPartidas.Items.Add(_Tabla.Rows(_Cont).Item("Num_Partida") & "     " & _Tabla.Rows(_Cont).Item("Partida"))
                    cboPartidas._Valores.Add(_Tabla.Rows(_Cont).Item("Num_Partida"))
                    cboPartidas._Extras.Add(_Tabla.Rows(_Cont).Item("Nivel"))
                Next
                ' Crear is shown again only when the reload succeeds, since it may have been
                ' hidden at level 5.
                cmdPartida_Crear.Visible = True
            End If
            _Leer = Nothing
            _Tabla.Dispose()
            _Tabla = Nothing
            cboPartidas.SelectedIndex = -1
        End If
    End Sub
    Private Sub cmdPartida_Crear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Crear.Click
        gbSeleccion.Enabled = False
        gbCreacion.Enabled = True
        cmdAcciones.Visible = True
        cmdAcciones.Text = "Guardar"
        txtNum_Partida.Focus()
    End Sub
    Private Sub cmdAcciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAcciones.Click
        Select Case _Accion
            Case enumAccion.Eliminar
                Dim _Tabla As New DataTable
                Dim _Leer As New Procedimientos
                ' Before deleting, the code checks whether any project uses this item. The delete
                ' runs only when that search returns no rows.
                _Leer._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Partidas_Buscar_xIdPartida", "@Id_Partida", txtId_Partida.Text, True, Nothing)
                If _Leer._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_Leer._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    If _Tabla.Rows.Count > 0 Then
                        Dim _Cadena As String = ""
                        For _Cont As Integer = 0 To _Tabla.Rows.Count - 1
                            ' Builds one "number-name" line per linked project for the message
                            ' that blocks the delete.
                            _Cadena &= _Tabla.Rows(_Cont).Item("Num_Proyecto") & "-" & _Tabla.Rows(_Cont).Item("Proyecto") & vbNewLine
                        Next
                        MsgBox("No se puede eliminar esta Partida." & vbNewLine & "Proyectos:" & vbNewLine & _Cadena, MsgBoxStyle.Information, Me.Text)
                    Else
                        _Leer._Actualizar_Datos(_Conexion, "_Cat_Partidas_Eliminar", "@Id_Partida", txtId_Partida.Text, True, Nothing)
                        If _Leer._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(_Leer._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            _Ok = True
                            MsgBox("Partida Eliminada", MsgBoxStyle.Information, Me.Text)
                            ' Closing a dialog does not dispose it, so _Ok can still be read
                            ' (hiding it leaves the other windows disabled under Mono).
                            Me.Close()
                        End If
                    End If
                End If
                _Leer = Nothing
                _Tabla.Dispose()
                _Tabla = Nothing
            Case Else
                ' Checks run in this order: description present, then exactly five characters in
                ' the trimmed number, then the number must match its level.
                If txtDescripcion.Text.Trim = "" Then
                    MsgBox("Falta especificar la descripción de la Partida", MsgBoxStyle.Information, Me.Text)
                    txtDescripcion.Focus()
                ElseIf txtNum_Partida.Text.Trim.Length <> 5 Then
                    MsgBox("El número de partida debe de contener 5 caracteres", MsgBoxStyle.Information, Me.Text)
                    txtNum_Partida.Focus()
                Else
                    Dim _Correcto As Boolean = False
                    ' Each level fixes some leading digits and requires the rest to be zero. The
                    ' shared digits are compared with the start of the last lstPadres entry, which
                    ' begins with the parent's number. For example, at level 2 with parent "31000
                    ' …", "32000" passes: Val("000") is 0 and the first character "3" matches.
                    ' "41000" fails the prefix check.
                    Select Case txtNivel._Valor
                        Case 1
                            ' At level 1 only the first digit may be non-zero. "30000" gives
                            ' Val("0000") = 0 and passes, while "30100" gives 100 and fails.
                            If Val(Mid(txtNum_Partida.Text, 2)) = 0 Then
                                _Correcto = True
                            End If
                        Case 2
                            If Val(Mid(txtNum_Partida.Text, 3)) = 0 Then
                                If Mid(txtNum_Partida.Text, 1, 1) = Mid(lstPadres.Items(lstPadres.Items.Count - 1), 1, 1) Then
                                    _Correcto = True
                                End If
                            End If
                        Case 3
                            If Val(Mid(txtNum_Partida.Text, 4)) = 0 Then
                                If Mid(txtNum_Partida.Text, 1, 2) = Mid(lstPadres.Items(lstPadres.Items.Count - 1), 1, 2) Then
                                    _Correcto = True
                                End If
                            End If
                        Case 4
                            ' Level 4 is the reverse case: the fifth digit must be non-zero. With
                            ' parent "32100 …", "32101" passes, and "32100" fails because Val("0")
                            ' is 0.
                            If Val(Mid(txtNum_Partida.Text, 5)) > 0 Then
                                If Mid(txtNum_Partida.Text, 1, 3) = Mid(lstPadres.Items(lstPadres.Items.Count - 1), 1, 3) Then
                                    _Correcto = True
                                End If
                            End If
                    End Select
                    ' Any level outside 1 to 4 leaves _Correcto False, so the save is refused.
                    If _Correcto = False Then
                        MsgBox("El Num. Partida esta mal escrito", MsgBoxStyle.Information, Me.Text)
                    Else
                        Dim _Actualizar As New Procedimientos
                        ' Both stored procedures get the same six parameters. Id_Partida is sent
                        ' even for a new item.
                        Dim _Parametros(5) As Procedimientos.strucParametros
                        _Parametros(0).Agregar_Parametros("@Id_Partida", txtId_Partida.Text)
                        _Parametros(1).Agregar_Parametros("@Num_Partida", txtNum_Partida.Text)
                        _Parametros(2).Agregar_Parametros("@Partida", txtDescripcion.Text)
                        ' The level is sent as the text of txtNivel, which matches the count-based
                        ' level kept by the Agregar and Eliminar handlers.
                        _Parametros(3).Agregar_Parametros("@Nivel", txtNivel.Text)
                        _Parametros(4).Agregar_Parametros("@Activo", chkActivo.Checked)
                        _Parametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                        If _Accion = enumAccion.Nuevo Then
                            _Actualizar._Actualizar_Datos(_Conexion, "_Cat_Partidas_Guardar", _Parametros, True, Nothing)
                        Else
                            _Actualizar._Actualizar_Datos(_Conexion, "_Cat_Partidas_Modificar", _Parametros, True, Nothing)
                        End If
                        If _Actualizar._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(_Actualizar._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            _Ok = True
                            MsgBox("Partida actualizada correctamente", MsgBoxStyle.Information, Me.Text)
                            ' The form closes only on success. After a failed save it stays open
                            ' with the user's input kept, so they can correct it.
                            Me.Close()
                        End If
                    End If
                End If
        End Select
    End Sub
End Class
