' Lets the user link one institutional policy to a project. The constructor fills the function
' combo with names and their ids, added in the same order. _Configurar stores the project and
' function ids, then selects that function's name in the combo. The combo's selection handler
' loads the function's policies into the grid and records the function id. After that, _Configurar
' formats the grid columns. cmdAgregar saves the current grid row against the project, sets _Ok
' and closes the form, so _Configurar must be called before the user can save.
Imports NorveLor
Public Class frmProyectos_PDI_2018_Politicas
    ''' <summary>
    ''' Becomes True only after a successful save, so the caller can tell a save from a plain close.
    ''' </summary>
    Public _Ok As Boolean = False
    Dim vId_Proyecto As Integer
    ''' <summary>
    ''' Zero means no function has been chosen yet, and it is set to -1 when the combo selection is
    ''' cleared.
    ''' </summary>
    Dim vId_Funcion As Integer

    Public Sub New()

        InitializeComponent()

        '-- AGREGA LAS FUNCIONES
        Dim _Tabla As New DataTable
        Dim _Consulta As New Procedimientos
        _Consulta._Obtener_Datos(_Tabla, _Conexion, "_Cat_Funciones")

        If _Consulta._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Consulta._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else

            ' Names go into Items and ids into _Valores in the same loop, so position i in one
            ' list matches position i in the other.
            For i As Integer = 0 To _Tabla.Rows.Count - 1
                'Agrega las funciones
                cboFunciones.Items.Add(_Tabla.Rows(i)("Funcion"))
                cboFunciones._Valores.Add(_Tabla.Rows(i)("Id_Funcion"))
            Next
        End If
        _Tabla.Dispose()
        _Tabla = Nothing
        _Consulta = Nothing

        ' The title includes the current PDI period taken from a shared value.
        Text = "Alineación con el Proyecto de Desarrollo Institucional " & _POA_VisionEstrategica_PDI & " (Objetivos)"
    End Sub

    Public Sub _Configurar(_Id_Proyecto As Integer, _Id_Funcion As Integer)
        vId_Proyecto = _Id_Proyecto
        vId_Funcion = _Id_Funcion

        '-- Agrega las Políticas
        Dim _Tabla As New DataTable
        Dim _Consulta As New Procedimientos
        ' Looks up the function by id only to get its name, which is used for the group caption
        ' and the combo selection.
        _Consulta._Obtener_Datos(_Tabla, _Conexion, "_Cat_Funciones_Buscar", "@Id_Funcion", _Id_Funcion)

        If _Consulta._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Consulta._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            'Si hay datos, carga el REGISTRO  -----------------------------------------
            If _Tabla.Rows.Count > 0 Then
                'Especifica la función que será ALINEADA al Proyecto
                gbPoliticas.Text = "POLÍTICA ASOCIADA A LA FUNCIÓN: " & _Tabla.Rows(0)("Funcion")

                ' Selecting by name changes the combo selection, which runs the handler that binds
                ' the grid to that function's policies.
                cboFunciones.SelectedItem = _Tabla.Rows(0)("Funcion")

                'Configura el GRID
                If Grid_Politicas.Columns.Count > 0 Then
                Grid_Politicas.Columns("Id_Funcion").Visible = False
                Grid_Politicas.Columns("Id_Politica").Visible = False

                Grid_Politicas.Columns("Num_Politica").HeaderText = "ID"
                Grid_Politicas.Columns("Num_Politica").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Grid_Politicas.Columns("Num_Politica").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                Grid_Politicas.Columns("Politica").HeaderText = "Política"
                Grid_Politicas.Columns("Politica").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Grid_Politicas.Columns("Politica").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                Grid_Politicas.Columns("Modifico").Visible = False
                End If

            End If
        End If
        _Tabla.Dispose()
        _Tabla = Nothing
        _Consulta = Nothing


    End Sub


    Private Sub cmdAgregar_Click(sender As Object, e As EventArgs) Handles cmdAgregar.Click
        If vId_Proyecto = 0 Then
            MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Text)
            Exit Sub
        End If

        If vId_Funcion = 0 Then
            MsgBox("Falta especificar la Función", MsgBoxStyle.Information, Text)
            Exit Sub
        End If

        ' CurrentRow is Nothing when the grid has no rows, so this check also catches a function
        ' with no policies.
        If IsNothing(Grid_Politicas.CurrentRow) Then
            MsgBox("Falta especificar la Política", MsgBoxStyle.Information, Text)
            Exit Sub
        End If

        Dim _Consulta As New Procedimientos
        ' Declaring (2) gives three slots, indexes 0 to 2, one for each stored procedure
        ' parameter.
        Dim _Parametros(2) As Procedimientos.strucParametros

        _Parametros(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
        ' The Id_Politica column is hidden but can still be read from the cell.
        _Parametros(1).Agregar_Parametros("@Id_Politica", Grid_Politicas.CurrentRow.Cells("Id_Politica").Value)
        _Parametros(2).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
        _Consulta._Actualizar_Datos(_Conexion, "_Proyectos_PDI_2018_Politicas_Guardar", _Parametros)

        If _Consulta._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Consulta._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            _Ok = True
        End If

        _Consulta = Nothing

        ' After a successful save the form is closed (not disposed), and _Ok stays True for
        ' the caller to read.
        If _Ok = True Then Me.Close()
    End Sub


    Private Sub cboFunciones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFunciones.SelectedIndexChanged
        If cboFunciones.SelectedIndex = -1 Then
            If Grid_Politicas.Rows.Count > 0 Then Grid_Politicas.Rows.Clear()
            vId_Funcion = -1
        Else

            Dim _Consulta As New Procedimientos
            Dim _Tabla As New DataTable
            ' Uses the id that lines up with the selected name rather than the name text.
            _Consulta._Obtener_Datos(_Tabla, _Conexion, "_Cat_Politicas_Institucionales_Buscar_xIdFuncion", "@Id_Funcion", cboFunciones._Valor)

            If _Consulta._Exito = Procedimientos.enumExito._Error Then
                MsgBox(_Consulta._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
            Else
                Grid_Politicas.DataSource = _Tabla

                ' Updated only when the load succeeds, so a failed query keeps the previous
                ' function id.
                vId_Funcion = cboFunciones._Valor
            End If
            _Tabla.Dispose()
            _Tabla = Nothing
            _Consulta = Nothing
        End If
    End Sub

End Class
