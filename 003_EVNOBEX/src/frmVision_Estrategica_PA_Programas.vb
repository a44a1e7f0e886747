' Maintains one subprogram record, identified by a management id, a program key and a subprogram
' key, along with its two child lists: lines of action and challenges. Before showing the form,
' the caller sets _Accion and fills the key and text boxes. The Load handler then sets the
' buttons, the read-only state and the grids to match _Accion. cmdAccion performs the step for the
' subprogram, and the caller reads _Ok once the form closes. Every database call works the same
' way: it fills a strucParametros array, runs a named procedure through NorveLor.Procedimientos on
' the shared _Conexion, and checks _Exito before reloading a grid or reporting the error.
Imports System.Data
Imports System.Data.SqlClient
Public Class frmVision_Estrategica_PA_Programas

    ''' <summary>
    ''' Becomes True only when the subprogram itself is saved, modified or deleted. Adding, editing
    ''' or removing lines and challenges never sets it, so the caller sees False if only child rows
    ''' changed.
    ''' </summary>
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Load reads this to choose the layout, so it has to be set before the form is first shown.
    ''' cmdAccion changes it from Consultar to Actualizar on the first click.
    ''' </summary>
    Public _Accion As enumAccion

    ''' <summary>
    ''' Load handles only Consultar, Guardar and Eliminar. cmdAccion handles Consultar, Guardar,
    ''' Actualizar and Eliminar. With Modificar, neither handler matches a case, so the button does
    ''' nothing and the form stays open.
    ''' </summary>
    Public Enum enumAccion As Integer
        Consultar = 0
        Guardar = 1
        Modificar = 2
        Actualizar = 3
        Eliminar = 4
    End Enum

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Closing a dialog keeps the instance, so the caller can still read _Ok and the fields.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works as a two-step button in consult mode: the first click unlocks the fields and switches
    ''' to Actualizar, and the second click validates and sends the modify procedure. In Guardar
    ''' mode, one click validates and inserts. In Eliminar mode, one click asks for confirmation and
    ''' then deletes.
    ''' </summary>
    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        Select Case _Accion
            Case enumAccion.Consultar
                Me.cmdAccion.Image = My.Resources.Guardar_32
                _Accion = enumAccion.Actualizar

                ' The key box stays locked, because the key is what the Modificar procedure
                ' uses to find the subprogram.
                Me.txtId_Subprograma._Solo_Lectura = True
                Me.txtSubprograma._Solo_Lectura = False
                Me.txtObjetivo_Especifico._Solo_Lectura = False
            ' Checks the fields in order and reports only the first empty one. Because of Trim, a
            ' box holding only spaces counts as empty. For example, if both the program and the
            ' name are blank, only the program message appears.
            Case enumAccion.Actualizar, enumAccion.Guardar
                If txtId_Programa.Text.Trim() = "" Then
                    MsgBox("Falta especificar el Programa", MsgBoxStyle.Exclamation, Me.Text)
                ElseIf txtId_Subprograma.Text.Trim() = "" Then
                    MsgBox("Falta especificar la clave del Subprograma", MsgBoxStyle.Exclamation, Me.Text)
                ElseIf txtSubprograma.Text.Trim() = "" Then
                    MsgBox("Falta especificar el Subprograma", MsgBoxStyle.Exclamation, Me.Text)
                ElseIf txtObjetivo_Especifico.Text.Trim() = "" Then
                    MsgBox("Falta especificar el Objetivo Especifico", MsgBoxStyle.Exclamation, Me.Text)
                Else
                    Dim vProcedimientos As New NorveLor.Procedimientos
                    ' A VB array bound is the top index, so _Fila(6) holds seven parameters,
                    ' indexes 0 through 6, one per procedure argument.
                    Dim _Fila(6) As NorveLor.Procedimientos.strucParametros

                    _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                    _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
                    ' The key is sent exactly as typed, while the name and the objective are
                    ' trimmed first.
                    _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
                    _Fila(3).Agregar_Parametros("@Subprograma", Me.txtSubprograma.Text.Trim())
                    ' This always sends an empty string. Challenges are kept as separate rows
                    ' through the Reto procedures and shown in Grid_Retos.
                    _Fila(4).Agregar_Parametros("@Reto", "")
                    _Fila(5).Agregar_Parametros("@Objetivo_Especifico", Me.txtObjetivo_Especifico.Text.Trim())
                    _Fila(6).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)


                    ' Guardar inserts a new subprogram. Actualizar, which is reached from consult
                    ' mode, updates the existing one found by the same three keys.
                    If _Accion = enumAccion.Guardar Then
                        vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Subprograma_Guardar", _Fila)
                    Else
                        vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Subprograma_Modificar", _Fila)
                    End If
                    ' On an error the message is shown and _Ok stays False, so the form stays open
                    ' with the typed values and the user can correct them and click again.
                    If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
                    Else
                        _Ok = True
                    End If
                    _Fila = Nothing
                    vProcedimientos = Nothing
                End If
            Case enumAccion.Eliminar
                ' The confirmation appears before the keys are checked, so an empty key is
                ' reported only after the user has answered Yes.
                If MsgBox("¿Eliminar este Subprograma?" & vbNewLine & vbNewLine & Me.txtSubprograma.Text, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
                    If (txtId_Programa.Text = "") Then
                        MsgBox("Falta especificar el Programa", MsgBoxStyle.Information, Me.Text)
                    ElseIf Me.txtId_Subprograma.Text.Trim() = "" Then
                        MsgBox("Falta especificar el subsubprograma", MsgBoxStyle.Information, Me.Text)
                    Else
                        Dim vProcedimientos As New NorveLor.Procedimientos
                        ' Only the three keys are needed to identify the row to delete, so the
                        ' array has three elements (0 to 2).
                        Dim _Fila(2) As NorveLor.Procedimientos.strucParametros

                        _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                        _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
                        _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
                        vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Subprograma_Eliminar", _Fila)
                        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            MsgBox("Subprograma eliminado", MsgBoxStyle.Information, Me.Text)
                            _Ok = True
                        End If
                        vProcedimientos = Nothing
                        _Fila = Nothing
                    End If
                End If
        End Select

        ' The form closes only after a successful save or delete. After a validation message, a
        ' failed call, a "No" answer or the unlock click, it stays open.
        If _Ok Then Me.Close()


    End Sub

    ''' <summary>
    ''' Configures the form once, when it is first shown, according to _Accion. The caller's text
    ''' boxes are already filled at this point, which the grid loads rely on for their keys.
    ''' </summary>
    Private Sub frmVision_Estrategica_PA_Subprograma_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Select Case Me._Accion
            ' Consult mode starts fully read-only, and the button offers "Modificar". The child
            ' buttons stay visible, so lines and challenges can be edited straight away.
            Case enumAccion.Consultar
                Me.cmdAccion.Image = My.Resources.Modificar1_32
                cmdAccion.Text = "Modificar"
                Me.txtId_Subprograma._Solo_Lectura = True
                Me.txtSubprograma._Solo_Lectura = True
                Me.txtObjetivo_Especifico._Solo_Lectura = True

                ' Passing True hides the key columns and sets headers and widths. This happens on
                ' this first load only, because later reloads pass False.
                _Cargar_Lineas_Accion(True)
                _Cargar_Retos(True)
            ' A new subprogram has nothing stored under its keys yet, so the grids are not loaded
            ' and every child button is hidden. That stops lines or challenges from being added
            ' before the parent row exists.
            Case enumAccion.Guardar
                Me.cmdAccion.Image = My.Resources.Guardar_32
                cmdAccion.Text = "Guardar"

                Me.cmdLinea_Agregar.Visible = False
                Me.cmdLinea_Modificar.Visible = False
                Me.cmdLinea_Eliminar.Visible = False

                Me.cmdReto_Agregar.Visible = False
                Me.cmdReto_Modificar.Visible = False
                Me.cmdReto_Eliminar.Visible = False
            ' Delete mode locks every field and hides the child buttons, but it still loads both
            ' grids. This lets the user see the lines and challenges attached to the subprogram
            ' before confirming.
            Case enumAccion.Eliminar
                Me.cmdAccion.Image = My.Resources.Eliminar_32
                cmdAccion.Text = "Eliminar"
                Me.cmdLinea_Agregar.Visible = False
                Me.cmdLinea_Modificar.Visible = False
                Me.cmdLinea_Eliminar.Visible = False

                Me.cmdReto_Agregar.Visible = False
                Me.cmdReto_Modificar.Visible = False
                Me.cmdReto_Eliminar.Visible = False

                Me.txtId_Subprograma._Solo_Lectura = True
                Me.txtSubprograma._Solo_Lectura = True
                Me.txtObjetivo_Especifico._Solo_Lectura = True

                _Cargar_Lineas_Accion(True)
                _Cargar_Retos(True)
        End Select


    End Sub

    ''' <summary>
    ''' Asks for the text of a new line of action in a modal input dialog. If the dialog is
    ''' accepted, the line is stored under the computed key and the grid is reloaded.
    ''' </summary>
    Private Sub cmdLinea_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinea_Agregar.Click
        Dim vProcedimientos As NorveLor.Procedimientos
        Dim _Nuevo_Registro As frmInput_MultiTextbox
        Dim _Fila(5) As NorveLor.Procedimientos.strucParametros
        Dim _Id As String

        ' The new key is the program key plus one more than the highest number listed, and never
        ' less than the row count plus one: key "A1" with 3 lines listed gives "A1.4". It depends
        ' on the grid holding every line of this program.
        _Id = Me.txtId_Subprograma.Text & "." & CStr(_Siguiente_Numero(Me.Grid_Lineas, "Id_Linea_Estrategica"))

        ' ShowDialog blocks until the input form closes, and its _Ok then tells whether the user
        ' accepted. The instance stays usable until it is disposed below.
        _Nuevo_Registro = New frmInput_MultiTextbox()
        _Nuevo_Registro.Width = 400
        ' lblDimension.Text already carries the subprogram suffix when the second tab is selected,
        ' so the dialog title can include it twice.
        _Nuevo_Registro.Text = Me.txtId_Programa.Text & " - " & Me.lblDimension.Text
        _Nuevo_Registro.lblMensaje.Text = Me.txtId_Subprograma.Text & "-" & Me.txtSubprograma.Text & vbNewLine & "Linea de Acción:    " & _Id
        _Nuevo_Registro.txtValor.CharacterCasing = CharacterCasing.Normal
        ' This caps the text at 500 characters typed into the box.
        _Nuevo_Registro.txtValor.MaxLength = 500
        _Nuevo_Registro.ShowDialog()
        If _Nuevo_Registro._Ok Then

            vProcedimientos = New NorveLor.Procedimientos

            _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
            _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
            _Fila(3).Agregar_Parametros("@Id_Linea_Estrategica", _Id)
            _Fila(4).Agregar_Parametros("@Linea_Estrategica", _Nuevo_Registro.txtValor.Text.Trim())
            _Fila(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
            vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Linea_Guardar", _Fila)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' The reload passes False, so the column formatting set at Load is not applied
                ' again.
                _Cargar_Lineas_Accion(False)
            End If
            _Fila = Nothing
            vProcedimientos = Nothing
        End If
        ' The dialog is closed and disposed whether the user accepted or cancelled, and whether
        ' the save succeeded or failed.
        _Nuevo_Registro.Close()
        _Nuevo_Registro.Dispose()
        _Nuevo_Registro = Nothing
    End Sub

    ''' <summary>
    ''' Edits the text of the selected line of action. The key stays fixed and is shown only in the
    ''' dialog label.
    ''' </summary>
    Private Sub cmdLinea_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinea_Modificar.Click
        Dim vProcedimientos As NorveLor.Procedimientos
        Dim _Fila(5) As NorveLor.Procedimientos.strucParametros
        Dim _Modificado As frmInput_MultiTextbox

        ' With an empty grid, or no selection, there is no current row and the click does nothing.
        If IsNothing(Me.Grid_Lineas.CurrentRow) Then Exit Sub

        _Modificado = New frmInput_MultiTextbox()
        _Modificado.Width = 400
        _Modificado.Text = Me.txtId_Subprograma.Text & " - " & Me.txtSubprograma.Text
        _Modificado.lblMensaje.Text = Me.txtId_Subprograma.Text & "-" & Me.txtSubprograma.Text & vbNewLine & "Linea de Acción:    " & Me.Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value
        _Modificado.txtValor.CharacterCasing = CharacterCasing.Normal
        _Modificado.txtValor.MaxLength = 500
        ' The dialog opens with the current text so the user edits it rather than retyping it.
        _Modificado.txtValor.Text = Me.Grid_Lineas.CurrentRow.Cells("Linea_Estrategica").Value
        _Modificado.ShowDialog()
        If _Modificado._Ok Then
            vProcedimientos = New NorveLor.Procedimientos
            _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
            _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
            ' The key is read from the grid after the modal dialog has closed. Nothing can change
            ' the selection while the dialog is open, so this is still the row that was shown.
            _Fila(3).Agregar_Parametros("@Id_Linea_Estrategica", Me.Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value)
            _Fila(4).Agregar_Parametros("@Linea_Estrategica", _Modificado.txtValor.Text.Trim())
            _Fila(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
            vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Linea_Modificar", _Fila)

            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                _Cargar_Lineas_Accion(False)
            End If
            _Fila = Nothing
            vProcedimientos = Nothing

        End If
        _Modificado.Close()
        _Modificado.Dispose()
        _Modificado = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the selected line of action after a Yes answer, then reloads the grid. A No answer
    ''' or an empty selection leaves everything unchanged.
    ''' </summary>
    Private Sub cmdLinea_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinea_Eliminar.Click
        Dim vProcedimientos As NorveLor.Procedimientos
        ' Holds four parameters, indexes 0 to 3: the three parent keys plus the line key.
        Dim _Fila(3) As NorveLor.Procedimientos.strucParametros

        If IsNothing(Me.Grid_Lineas.CurrentRow) Then Exit Sub
        If MsgBox("¿Eliminar esta Línea de Acción?" & vbNewLine & vbNewLine & Me.Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value & " - " & Me.Grid_Lineas.CurrentRow.Cells("Linea_Estrategica").Value, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) <> MsgBoxResult.Yes Then Exit Sub

        vProcedimientos = New NorveLor.Procedimientos
        _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
        _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
        _Fila(3).Agregar_Parametros("@Id_Linea_Estrategica", Me.Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value)

        vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Linea_Eliminar", _Fila)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            _Cargar_Lineas_Accion(False)
        End If
        _Fila = Nothing
        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Fills Grid_Lineas with the lines stored for the current management id, program key and
    ''' subprogram key. When _Dar_Formato is True, it also hides the key columns and sets the
    ''' headers and sizing.
    ''' </summary>
    Private Sub _Cargar_Lineas_Accion(ByVal _Dar_Formato As Boolean)
        Dim _Fila(2) As NorveLor.Procedimientos.strucParametros
        Dim _Tabla As Data.DataTable

        _Tabla = New Data.DataTable()
        Dim vProcedimientos As New NorveLor.Procedimientos

        _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
        _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
        ' The keys are read from the text boxes at call time, so they must already hold the
        ' parent's keys. Blank keys just match whatever rows the procedure finds for them.
        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Vision_Estrategica_PA_Linea_Buscar_xIdPrograma_xIdSubprograma", _Fila)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' The grid is replaced only on success. When the procedure reports an error, the grid
            ' keeps whatever rows it showed before.
            Me.Grid_Lineas.DataSource = _Tabla

            If _Dar_Formato Then
                ' These column names must match the procedure's result columns. Looking up a name
                ' the result does not contain would throw here.
                Me.Grid_Lineas.Columns("Id_Gestion").Visible = False
                Me.Grid_Lineas.Columns("Id_Programa").Visible = False
                Me.Grid_Lineas.Columns("Id_Subprograma").Visible = False

                Me.Grid_Lineas.Columns("Modifico").Visible = False

                Me.Grid_Lineas.Columns("Id_Linea_Estrategica").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Me.Grid_Lineas.Columns("Id_Linea_Estrategica").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.Grid_Lineas.Columns("Id_Linea_Estrategica").HeaderText = "Clave"

                ' Fill gives the text column the remaining width, and WrapMode True lets long
                ' lines of up to 500 characters wrap onto several lines within a cell.
                Me.Grid_Lineas.Columns("Linea_Estrategica").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Me.Grid_Lineas.Columns("Linea_Estrategica").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Me.Grid_Lineas.Columns("Linea_Estrategica").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.Grid_Lineas.Columns("Linea_Estrategica").HeaderText = "Linea Estrategica"
            End If
        End If
        _Fila = Nothing
        _Tabla.Dispose()
        _Tabla = Nothing
        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the line loader, but reads the challenges procedure into
    ''' Grid_Retos, with Id_Reto and Reto as the visible columns.
    ''' </summary>
    Private Sub _Cargar_Retos(ByVal _Dar_Formato As Boolean)
        Dim _Fila(2) As NorveLor.Procedimientos.strucParametros
        Dim _Tabla As Data.DataTable

        _Tabla = New Data.DataTable()
        Dim vProcedimientos As New NorveLor.Procedimientos

        _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
        _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, "_Vision_Estrategica_PA_Reto_Buscar_xIdPrograma_xIdSubprograma", _Fila)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' As with the lines, a failed read leaves the previous rows in place.
            Me.Grid_Retos.DataSource = _Tabla

            If _Dar_Formato Then
                Me.Grid_Retos.Columns("Id_Gestion").Visible = False
                Me.Grid_Retos.Columns("Id_Programa").Visible = False
                Me.Grid_Retos.Columns("Id_Subprograma").Visible = False
                Me.Grid_Retos.Columns("Modifico").Visible = False

                Me.Grid_Retos.Columns("Id_Reto").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Me.Grid_Retos.Columns("Id_Reto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.Grid_Retos.Columns("Id_Reto").HeaderText = "Clave"

                Me.Grid_Retos.Columns("Reto").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Me.Grid_Retos.Columns("Reto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Me.Grid_Retos.Columns("Reto").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Me.Grid_Retos.Columns("Reto").HeaderText = "RETO"
            End If
        End If
        _Fila = Nothing
        _Tabla.Dispose()
        _Tabla = Nothing
        vProcedimientos = Nothing
    End Sub

    ''' <summary>
    ''' Keeps the heading label in step with the selected tab. The Tag holds the base text set
    ''' elsewhere, and tab index 1 appends the subprogram key and name. For example, Tag "Plan", key
    ''' "A1" and name "Norte" give "Plan (A1 Norte)", and any other tab goes back to "Plan".
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 1 Then
            Me.lblDimension.Text = lblDimension.Tag & " (" & Me.txtId_Subprograma.Text & " " & Me.txtSubprograma.Text & ")"
        Else
            Me.lblDimension.Text = lblDimension.Tag
        End If
    End Sub

    ''' <summary>
    ''' Asks for the text of a new challenge in a modal dialog and, if it is accepted, stores it and
    ''' reloads Grid_Retos.
    ''' </summary>
    Private Sub cmdReto_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReto_Agregar.Click
        Dim vProcedimientos As NorveLor.Procedimientos
        Dim _Nuevo_Registro As frmInput_MultiTextbox
        Dim _Fila(5) As NorveLor.Procedimientos.strucParametros
        Dim _Id As String

        ' This key is only shown in the dialog; the table numbers Id_Reto itself. Key "A1" with
        ' no challenges listed shows "A1.1".
        _Id = Me.txtId_Subprograma.Text & "." & CStr(Me.Grid_Retos.Rows.Count + 1)

        _Nuevo_Registro = New frmInput_MultiTextbox()
        _Nuevo_Registro.Width = 400
        _Nuevo_Registro.Text = Me.txtId_Programa.Text & " - " & Me.lblDimension.Text
        _Nuevo_Registro.lblMensaje.Text = Me.txtId_Subprograma.Text & "-" & Me.txtSubprograma.Text & vbNewLine & "RETO:    " & _Id
        _Nuevo_Registro.txtValor.CharacterCasing = CharacterCasing.Normal
        _Nuevo_Registro.txtValor.MaxLength = 500
        _Nuevo_Registro.ShowDialog()
        ' If the dialog is cancelled, nothing is sent and the grid stays as it was.
        If _Nuevo_Registro._Ok Then
            vProcedimientos = New NorveLor.Procedimientos

            _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
            _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
            _Fila(3).Agregar_Parametros("@Id_Reto", _Id)
            _Fila(4).Agregar_Parametros("@Reto", _Nuevo_Registro.txtValor.Text.Trim())
            _Fila(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
            vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Reto_Guardar", _Fila)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' The reload passes False, so the formatting set at Load is kept and not applied
                ' again.
                _Cargar_Retos(False)
            End If
            _Fila = Nothing
            vProcedimientos = Nothing
        End If
        _Nuevo_Registro.Close()
        _Nuevo_Registro.Dispose()
        _Nuevo_Registro = Nothing
    End Sub

    ''' <summary>
    ''' Edits the text of the selected challenge, passing the same key back so the procedure can
    ''' find the row.
    ''' </summary>
    Private Sub cmdReto_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReto_Modificar.Click
        Dim vProcedimientos As NorveLor.Procedimientos
        Dim _Fila(5) As NorveLor.Procedimientos.strucParametros
        Dim _Modificado As frmInput_MultiTextbox

        ' Without a selected row there is nothing to edit, so the handler returns before building
        ' the dialog.
        If IsNothing(Me.Grid_Retos.CurrentRow) Then Exit Sub

        _Modificado = New frmInput_MultiTextbox()
        _Modificado.Width = 400
        _Modificado.Text = Me.txtId_Subprograma.Text & " - " & Me.txtSubprograma.Text
        _Modificado.lblMensaje.Text = Me.txtId_Subprograma.Text & "-" & Me.txtSubprograma.Text & vbNewLine & "RETO:    " & Me.Grid_Retos.CurrentRow.Cells("Id_Reto").Value
        _Modificado.txtValor.CharacterCasing = CharacterCasing.Normal
        _Modificado.txtValor.MaxLength = 500
        _Modificado.txtValor.Text = Me.Grid_Retos.CurrentRow.Cells("Reto").Value
        _Modificado.ShowDialog()
        If _Modificado._Ok Then
            vProcedimientos = New NorveLor.Procedimientos()
            _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
            _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
            ' The key comes from the grid cell, not from the dialog, so this edit can change only
            ' the text.
            _Fila(3).Agregar_Parametros("@Id_Reto", Me.Grid_Retos.CurrentRow.Cells("Id_Reto").Value)
            _Fila(4).Agregar_Parametros("@Reto", _Modificado.txtValor.Text.Trim())
            _Fila(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
            vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Reto_Modificar", _Fila)

            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                _Cargar_Retos(False)
            End If
            _Fila = Nothing
            vProcedimientos = Nothing

        End If
        _Modificado.Close()
        _Modificado.Dispose()
        _Modificado = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the selected challenge after a Yes answer and reloads Grid_Retos. On failure, the
    ''' error is shown and the grid keeps its rows.
    ''' </summary>
    Private Sub cmdReto_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReto_Eliminar.Click
        Dim vProcedimientos As NorveLor.Procedimientos
        Dim _Fila(3) As NorveLor.Procedimientos.strucParametros


        If IsNothing(Me.Grid_Retos.CurrentRow) Then Exit Sub
        ' The prompt shows the key and the text so the user can confirm the right row. Any answer
        ' other than Yes leaves the handler before a procedure object is created.
        If MsgBox("¿Eliminar este Reto?" & vbNewLine & vbNewLine & Me.Grid_Retos.CurrentRow.Cells("Id_Reto").Value & " - " & Me.Grid_Retos.CurrentRow.Cells("Reto").Value, MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) <> MsgBoxResult.Yes Then Exit Sub
        vProcedimientos = New NorveLor.Procedimientos()

        _Fila(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        _Fila(1).Agregar_Parametros("@Id_Programa", Me.txtId_Programa.Text)
        _Fila(2).Agregar_Parametros("@Id_Subprograma", Me.txtId_Subprograma.Text)
        ' Sends the key of the selected row, together with the three parent keys, to identify
        ' exactly one challenge.
        _Fila(3).Agregar_Parametros("@Id_Reto", Me.Grid_Retos.CurrentRow.Cells("Id_Reto").Value)
        vProcedimientos._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Reto_Eliminar", _Fila)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            _Cargar_Retos(False)
        End If
        _Fila = Nothing
        vProcedimientos = Nothing
    End Sub
End Class
