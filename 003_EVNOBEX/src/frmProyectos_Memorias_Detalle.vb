' Provides a dialog for viewing, adding, editing or deleting one detail line of a project's
' calculation memo, identified by project, budget line and consecutive number. The caller must run
' _Configurar first; it stores the keys and the action, fills the unit autocomplete list, sets the
' controls for that action, loads the IVA options and binds the grid. The three change handlers
' keep subtotal, IVA and total in step as quantity, unit cost or rate change. cmdAccion_Click
' validates, calls the stored procedure for the chosen action and sets _Ok, which the caller reads
' after the form closes.
Imports NorveLor
Public Class frmProyectos_Memorias_Detalle
    ''' <summary>
    ''' Keys of the detail line, kept from _Configurar and sent as parameters on save, delete and
    ''' grid load; a value of 0 is rejected as missing by cmdAccion_Click.
    ''' </summary>
    Private vId_Proyecto As Integer = 0
    Private vId_Partida As Integer = 0
    Private vConsecutivo As Integer = 0
    ''' <summary>
    ''' Nothing on an enum gives its zero value, so before _Configurar runs the action is Consultar.
    ''' </summary>
    Private vAccion As enumAccion = Nothing
    ''' <summary>
    ''' Set to True after a successful save or delete; the caller reads it to know whether anything
    ''' changed.
    ''' </summary>
    Public _Ok As Boolean = False
    Enum enumAccion As Integer
        Consultar = 0
        Nuevo = 1
        Modificar = 2
        Eliminar = 3
    End Enum
    ''' <summary>
    ''' Can run more than once on the same instance: cmdAccion_Click calls it again after a save
    ''' with the checkbox ticked, so every step here must leave the form ready for a fresh entry.
    ''' </summary>
    Public Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Id_Partida As Integer, ByVal _Consecutivo As Integer, ByVal _Accion As enumAccion)
        'DEFINIR VALORES...
        vId_Proyecto = _Id_Proyecto
        vId_Partida = _Id_Partida
        vConsecutivo = _Consecutivo
        vAccion = _Accion

        Dim OBJ_DATOS_DES As Procedimientos
        Dim _Tabla As New DataTable
        OBJ_DATOS_DES = New Procedimientos
        Dim _Contador As Integer

        'CARGAR RECUPERAR LAS MEMORIAS...
        Call OBJ_DATOS_DES._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Memorias_Detalle_Unidades", Nothing, True, Nothing)

        If OBJ_DATOS_DES._Exito = True Then
            MsgBox(OBJ_DATOS_DES._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Cleared first so a repeat call does not add the same units twice.
            txtMedida.AutoCompleteCustomSource.Clear()
            For _Contador = 0 To _Tabla.Rows.Count - 1
                txtMedida.AutoCompleteCustomSource.Add(_Tabla.Rows(_Contador)("Unidad"))
            Next
        End If
        _Tabla.Dispose()
        _Tabla = Nothing
        OBJ_DATOS_DES = Nothing

        'DEFINIR PERMISO...
        Select Case vAccion
            Case Is = enumAccion.Consultar
                cmdAccion.Visible = False
                txtDescripcion._Solo_Lectura = True
                txtMedida._Solo_Lectura = True
                txtCantidad._Solo_Lectura = True
                txtCosto_Unitario._Solo_Lectura = True
                cboIVA._Solo_Lectura = True
                txtObservaciones._Solo_Lectura = True
            Case Is = enumAccion.Nuevo
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"
                'LIMPIAR CAJAS DE TEXTO...
                txtDescripcion.Text = ""
                txtMedida.Text = ""
                txtCantidad.Text = ""
                txtCosto_Unitario.Text = ""
                cboIVA.SelectedIndex = -1
                txtObservaciones.Text = ""

            Case Is = enumAccion.Modificar
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"
            Case Is = enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_16
                cmdAccion.Text = "Eliminar"
                txtDescripcion._Solo_Lectura = True
                txtMedida._Solo_Lectura = True
                txtCantidad._Solo_Lectura = True
                txtCosto_Unitario._Solo_Lectura = True
                cboIVA._Solo_Lectura = True
                txtObservaciones._Solo_Lectura = True
        End Select

        'ASIGNAR OPCIONES AL COMBO IVA...
        cboIVA.Items.Clear()
        cboIVA._Valores.Clear()
        cboIVA.Items.Add("16%")
        cboIVA._Valores.Add(0.16)
        cboIVA.Items.Add("11%")
        cboIVA._Valores.Add(0.11)
        cboIVA.Items.Add("0%")
        cboIVA._Valores.Add(0)


        'SELECCIONAR EL IVA DE LA MEMORIA DE CALCULO...
        Select Case Math.Round(txtCosto_Total._Valor / txtSubtotal._Valor - 1, 2)
            Case Is = 0.16
                cboIVA.SelectedIndex = 0
            Case Is = 0.11
                cboIVA.SelectedIndex = 1
            Case Is = 0
                cboIVA.SelectedIndex = 2
        End Select

        'CARGAR LOS COSTOS...
        Call _Cargar_Memoria_Detalle()
    End Sub
    Private Sub cmdCancelar_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancelar.Click
        ' Closing a dialog keeps the instance, so the caller can still read _Ok afterwards.
        Me.Close()
    End Sub
    Private Sub cmdAccion_Click(sender As System.Object, e As System.EventArgs) Handles cmdAccion.Click
        Dim OBJ_DATOS_DES As Procedimientos
        Dim _Parametros() As Procedimientos.strucParametros

        Select Case vAccion

            ' Checks run in order and only the first missing item is reported; where the field is
            ' on screen it also gets the focus. Quantity, unit cost, subtotal and total count as
            ' missing when they equal 0.
            Case Is = enumAccion.Nuevo, enumAccion.Modificar
                If vId_Proyecto = 0 Then
                    MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)
                ElseIf vId_Partida = 0 Then
                    MsgBox("Falta especificar el Id. de la Partida", MsgBoxStyle.Information, Me.Text)
                ElseIf txtDescripcion.Text.Trim = "" Then
                    MsgBox("Falta especificar la descripción", MsgBoxStyle.Information, Me.Text)
                    txtDescripcion.Focus()
                ElseIf txtMedida.Text.Trim = "" Then
                    MsgBox("Falta especificar la unidad de medida", MsgBoxStyle.Information, Me.Text)
                    txtMedida.Focus()
                ElseIf cboIVA.SelectedIndex = -1 Then
                    MsgBox("Falta especificar el IVA", MsgBoxStyle.Information, Me.Text)
                    cboIVA.Focus()
                ElseIf txtCantidad._Valor = 0 Then
                    MsgBox("Falta especificar la cantidad", MsgBoxStyle.Information, Me.Text)
                    txtCantidad.Focus()
                ElseIf txtCosto_Unitario._Valor = 0 Then
                    MsgBox("Falta especificar el costo unitario", MsgBoxStyle.Information, Me.Text)
                    txtCosto_Unitario.Focus()
                ElseIf txtSubtotal._Valor = 0 Then
                    MsgBox("Falta especificar el subtotal", MsgBoxStyle.Information, Me.Text)
                    txtSubtotal.Focus()
                ElseIf txtCosto_Total._Valor = 0 Then
                    MsgBox("Falta especificar el costo total", MsgBoxStyle.Information, Me.Text)
                    txtCosto_Total.Focus()
                Else
                    OBJ_DATOS_DES = New Procedimientos
                    ' ReDim(11) gives twelve slots, indices 0 to 11, one for each parameter added
                    ' below.
                    ReDim _Parametros(11)
                    _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                    _Parametros(1).Agregar_Parametros("@Id_Partida", vId_Partida)
                    ' In Nuevo mode the consecutive number is 0, whether it came from the caller
                    ' or from the repeat call after a save.
                    _Parametros(2).Agregar_Parametros("@Consecutivo", vConsecutivo)
                    _Parametros(3).Agregar_Parametros("@Descripcion", txtDescripcion.Text.Trim)
                    _Parametros(4).Agregar_Parametros("@Unidad", txtMedida.Text.Trim)
                    _Parametros(5).Agregar_Parametros("@Cantidad", txtCantidad._Valor)
                    _Parametros(6).Agregar_Parametros("@Costo_Unitario", txtCosto_Unitario._Valor)
                    _Parametros(7).Agregar_Parametros("@Subtotal", txtSubtotal._Valor)
                    _Parametros(8).Agregar_Parametros("@IVA", txtIVA._Valor)
                    _Parametros(9).Agregar_Parametros("@Costo_Total", txtCosto_Total._Valor)
                    _Parametros(10).Agregar_Parametros("@Observaciones", txtObservaciones.Text.Trim)
                    _Parametros(11).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                    ' Both actions send the same twelve parameters; only the stored procedure name
                    ' differs.
                    If vAccion = enumAccion.Nuevo Then
                        Call OBJ_DATOS_DES._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Detalle_Guardar", _Parametros, True, Nothing)
                    Else
                        Call OBJ_DATOS_DES._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Detalle_Modificar", _Parametros, True, Nothing)
                    End If

                    If OBJ_DATOS_DES._Exito = True Then
                        MsgBox(OBJ_DATOS_DES._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    Else
                        ' With the checkbox ticked, the grid is refreshed and the form resets to
                        ' Nuevo with consecutive 0, so the user can enter the next line without
                        ' closing. _Configurar also reloads the grid at its end.
                        If chkGuardar_y_Agregar.Checked = True Then
                            'CARGAR DATOS...
                            Call _Cargar_Memoria_Detalle()

                            'DEJAR SOLO AGREGAR EN LA VENTANA...
                            Call _Configurar(vId_Proyecto, vId_Partida, 0, enumAccion.Nuevo)
                            _Ok = True
                        Else
                            _Ok = True
                        End If
                    End If
                    OBJ_DATOS_DES = Nothing
                    _Parametros = Nothing
                End If
            Case Is = enumAccion.Eliminar
                ' Asks for confirmation, showing the description, before any key check. Answering
                ' No does nothing and leaves _Ok unchanged.
                If MsgBox("¿Eliminar detalle de la Memoria de calculo?" & vbNewLine & vbNewLine & txtDescripcion.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    If vId_Proyecto = 0 Then
                        MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)
                    ElseIf vId_Partida = 0 Then
                        MsgBox("Falta especificar el Id. de la Partida", MsgBoxStyle.Information, Me.Text)
                    ElseIf vConsecutivo = 0 Then
                        MsgBox("Falta especificar el Consecutivo del detalle de la Memoria de cálculo", MsgBoxStyle.Information, Me.Text)
                    Else
                        OBJ_DATOS_DES = New Procedimientos
                        ' Only the three key parameters are needed to delete.
                        ReDim _Parametros(2)
                        _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                        _Parametros(1).Agregar_Parametros("@Id_Partida", vId_Partida)
                        _Parametros(2).Agregar_Parametros("@Consecutivo", vConsecutivo)

                        Call OBJ_DATOS_DES._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Detalle_Eliminar", _Parametros, True, Nothing)
                        If OBJ_DATOS_DES._Exito = True Then
                            MsgBox(OBJ_DATOS_DES._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            Call MsgBox("Detalle de la Memoria de cálculo eliminada", MsgBoxStyle.Information, Me.Text)
                            _Ok = True
                        End If
                        OBJ_DATOS_DES = Nothing
                        _Parametros = Nothing
                    End If
                End If
        End Select

        ' The form closes only after a success with the checkbox unchecked. _Ok is not set back to
        ' False within this form.
        If _Ok = True And chkGuardar_y_Agregar.Checked = False Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Subtotal is written first, because the IVA line reads txtSubtotal._Valor, and the total
    ''' reads both. For example, 3 units at 50 give a subtotal of 150; at 0.16 the IVA is 24 and the
    ''' total is 174. Nothing is computed while no rate is selected.
    ''' </summary>
    Private Sub txtCantidad_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCantidad.TextChanged
        If cboIVA.SelectedIndex > -1 Then
            txtSubtotal.Text = txtCantidad._Valor * txtCosto_Unitario._Valor
            txtIVA.Text = txtSubtotal._Valor * cboIVA._Valor
            txtCosto_Total.Text = txtSubtotal._Valor + txtIVA._Valor
        End If
    End Sub
    ''' <summary>
    ''' Same computation as for quantity, so editing either factor updates the three amounts.
    ''' </summary>
    Private Sub txtCosto_Unitario_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtCosto_Unitario.TextChanged
        If cboIVA.SelectedIndex > -1 Then
            txtSubtotal.Text = txtCantidad._Valor * txtCosto_Unitario._Valor
            txtIVA.Text = txtSubtotal._Valor * cboIVA._Valor
            txtCosto_Total.Text = txtSubtotal._Valor + txtIVA._Valor
        End If
    End Sub
    ''' <summary>
    ''' Recomputes when the rate changes, including the selection made at the end of _Configurar.
    ''' </summary>
    Private Sub cboIVA_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboIVA.SelectedIndexChanged
        If cboIVA.SelectedIndex > -1 Then
            txtSubtotal.Text = txtCantidad._Valor * txtCosto_Unitario._Valor
            txtIVA.Text = txtSubtotal._Valor * cboIVA._Valor
            txtCosto_Total.Text = txtSubtotal._Valor + txtIVA._Valor
        End If
    End Sub
    Private Sub txtMedida_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtMedida.GotFocus
        ' Shown each time the field gets the focus, not just the first time.
        ToolTip1.Show("Para seguir avanzando, es necesario hacer la programación por mes de la unidad de medida", Me)
    End Sub
    ''' <summary>
    ''' Loads every detail line of the current project and budget line into the grid, which is
    ''' read-only and serves only as a reference list.
    ''' </summary>
    Private Sub _Cargar_Memoria_Detalle()
        Dim _Tabla As New DataTable
        Dim OBJ_DATOS_DES As New Procedimientos
        Dim _Parametros(1) As Procedimientos.strucParametros

        'CARGAR DETALLE...
        _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
        _Parametros(1).Agregar_Parametros("@Id_Partida", vId_Partida)
        Call OBJ_DATOS_DES._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Memorias_Detalle_Buscar", _Parametros, True, Nothing)

        If OBJ_DATOS_DES._Exito = True Then
            MsgBox(OBJ_DATOS_DES._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Detalle.DataSource = _Tabla
            Grid_Detalle.ReadOnly = True
            ' Columns are addressed by position, so the code depends on the column order returned
            ' by the search procedure. Only columns 3, 4 and 9 stay visible; column 3 fills the
            ' remaining width.
            Grid_Detalle.Columns(0).Visible = False
            Grid_Detalle.Columns(1).Visible = False
            Grid_Detalle.Columns(2).Visible = False
            Grid_Detalle.Columns(5).Visible = False
            Grid_Detalle.Columns(6).Visible = False
            Grid_Detalle.Columns(7).Visible = False
            Grid_Detalle.Columns(8).Visible = False
            Grid_Detalle.Columns(10).Visible = False
            Grid_Detalle.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Grid_Detalle.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            Grid_Detalle.Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Format "c" shows column 9 as currency in the current culture's format.
            Grid_Detalle.Columns(9).DefaultCellStyle.Format = "c"
            Grid_Detalle.Columns(9).HeaderText = "Costo Total"
        End If

        _Tabla.Dispose()
        _Tabla = Nothing
        _Parametros = Nothing
        OBJ_DATOS_DES = Nothing
    End Sub
End Class
