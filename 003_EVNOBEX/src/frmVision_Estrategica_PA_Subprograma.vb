' Maintains one subprogram record and its list of action lines through stored procedures, each run
' by a new Procedimientos object against _Conexion. The opener sets _Accion and fills the program
' and subprogram boxes before showing the form. Load then sets the main button, read-only flags
' and line buttons for that mode, and loads the lines grid. cmdAccion_Click either turns a
' consultation into an edit, or validates and runs the save, update or delete procedure, setting
' _Ok and closing on success. The three line buttons each run one procedure and reload the grid
' through _Cargar_Lineas_Accion.
Imports NorveLor

Public Class frmVision_Estrategica_PA_Subprograma


    ''' <summary>
    ''' Cerrar closes the form without setting _Ok, so the opener sees no change.
    ''' </summary>
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The main button's behaviour depends on _Accion. The form closes only when a save, update or
    ''' delete succeeds and sets _Ok; every other outcome leaves it open.
    ''' </summary>
    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click
        Select Case _Accion

            ' The first press in consultation mode saves nothing. It switches _Accion to
            ' Actualizar so the next press runs the update procedure. The subprogram key stays
            ' read-only because it identifies the row being updated.
            Case frmVision_Estrategica_PA_Subprograma.enumAccion.Consultar

                cmdAccion.Image = My.Resources.Resources.Guardar_32
                _Accion = frmVision_Estrategica_PA_Subprograma.enumAccion.Actualizar

                txtId_Subprograma._Solo_Lectura = True
                txtSubprograma._Solo_Lectura = False
                txtObjetivo_Especifico._Solo_Lectura = False
                txtReto._Solo_Lectura = False


            ' New and edited records share the same checks and the same seven parameters. They
            ' differ only in the procedure name chosen below.
            Case frmVision_Estrategica_PA_Subprograma.enumAccion.Guardar, frmVision_Estrategica_PA_Subprograma.enumAccion.Actualizar

                ' Fields are checked in this order, and only the first empty one is reported. A
                ' box holding only spaces counts as empty, since each value is trimmed before the
                ' test.
                If txtId_Programa.Text.Trim = "" Then
                    MsgBox("Falta especificar el Programa", MsgBoxStyle.Exclamation, Me.Text)
                ElseIf txtId_Subprograma.Text.Trim = "" Then
                    MsgBox("Falta especificar la clave del Subprograma", MsgBoxStyle.Exclamation, Me.Text)
                ElseIf txtSubprograma.Text.Trim = "" Then
                    MsgBox("Falta especificar el Subprograma", MsgBoxStyle.Exclamation, Me.Text)
                ElseIf txtReto.Text.Trim = "" Then
                    MsgBox("Falta especificar el Reto", MsgBoxStyle.Exclamation, Me.Text)
                ElseIf txtObjetivo_Especifico.Text.Trim = "" Then
                    MsgBox("Falta especificar el Objetivo Especifico", MsgBoxStyle.Exclamation, Me.Text)
                Else

                    Dim _SQL As New Procedimientos

                    ' A Visual Basic array bound of 6 gives seven elements, indices 0 to 6, one
                    ' per parameter filled below.
                    Dim _Parametros(6) As Procedimientos.strucParametros

                    ' Every procedure in this form receives the same @Id_Gestion value, so all
                    ' reads and writes stay within one gestion.
                    _Parametros(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                    _Parametros(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
                    _Parametros(2).Agregar_Parametros("@Id_Subprograma", txtId_Subprograma.Text)
                    _Parametros(3).Agregar_Parametros("@Subprograma", txtSubprograma.Text.Trim)
                    _Parametros(4).Agregar_Parametros("@Reto", txtReto.Text.Trim)
                    _Parametros(5).Agregar_Parametros("@Objetivo_Especifico", txtObjetivo_Especifico.Text.Trim)
                    _Parametros(6).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)



                    ' Guardar inserts a new subprogram and Actualizar updates the existing one.
                    ' Both receive the same parameter set.
                    If _Accion = frmVision_Estrategica_PA_Subprograma.enumAccion.Guardar Then
                        _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Subprograma_Guardar", _Parametros, True, Nothing)
                    Else
                        _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Subprograma_Modificar", _Parametros, True, Nothing)
                    End If


                    ' On failure _Ok stays False, so the form stays open with the entered values
                    ' for another attempt.
                    If _SQL._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
                    Else
                        _Ok = True
                    End If

                    _Parametros = Nothing
                    _SQL = Nothing
                End If

            Case frmVision_Estrategica_PA_Subprograma.enumAccion.Eliminar

                ' The user confirms before the key boxes are checked, so an empty key is reported
                ' only after answering Yes.
                If MsgBox("¿Eliminar este Subprograma?" + vbCrLf + vbCrLf + txtSubprograma.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

                    If txtId_Programa.Text = "" Then
                        MsgBox("Falta especificar el Programa", MsgBoxStyle.Information, Me.Text)
                    ElseIf txtId_Subprograma.Text.Trim = "" Then
                        MsgBox("Falta especificar el subsubprograma", MsgBoxStyle.Information, Me.Text)
                    Else

                        Dim _SQL As New Procedimientos

                        ' Deletion needs only the three key values, so the array bound is 2,
                        ' giving three elements.
                        Dim _Parametros(2) As Procedimientos.strucParametros

                        _Parametros(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                        _Parametros(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
                        _Parametros(2).Agregar_Parametros("@Id_Subprograma", txtId_Subprograma.Text)

                        _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Subprograma_Eliminar", _Parametros, True, Nothing)

                        If _SQL._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            MsgBox("Subprograma eliminado", MsgBoxStyle.Information, Me.Text)
                            _Ok = True
                        End If

                        _SQL = Nothing
                        _Parametros = Nothing
                    End If

                End If
        End Select

        ' Closing a dialog keeps the form and its public fields, such as _Ok, readable
        ' by whoever opened it.
        If _Ok = True Then

            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' Read by the opener after the dialog closes. Only a successful save, update or delete sets it
    ''' to True.
    ''' </summary>
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Read by Load, so the opener must set it before showing the form. If it is left unset it
    ''' holds 0, which is Consultar.
    ''' </summary>
    Public _Accion As enumAccion

    ''' <summary>
    ''' Load handles Consultar, Guardar and Eliminar. The main button handles Consultar, Guardar,
    ''' Actualizar and Eliminar, and reaches Actualizar only by being pressed in Consultar mode.
    ''' </summary>
    Enum enumAccion
        Consultar
        Guardar
        Modificar
        Actualizar
        Eliminar
    End Enum

    ''' <summary>
    ''' Prepares the controls for the mode in _Accion. The lines grid is loaded, with column
    ''' formatting, only in Consultar and Eliminar modes, and it queries by the program and
    ''' subprogram keys already in the text boxes.
    ''' </summary>
    Private Sub frmVision_Estrategica_PA_Subprograma_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Select Case _Accion

            Case frmVision_Estrategica_PA_Subprograma.enumAccion.Consultar

                cmdAccion.Image = My.Resources.Resources.Modificar1_32
                cmdAccion.Text = "Modificar"

                txtId_Subprograma._Solo_Lectura = True
                txtSubprograma._Solo_Lectura = True
                txtObjetivo_Especifico._Solo_Lectura = True
                txtReto._Solo_Lectura = True

                _Cargar_Lineas_Accion(True)

            Case frmVision_Estrategica_PA_Subprograma.enumAccion.Guardar

                cmdAccion.Image = My.Resources.Resources.Guardar_32
                cmdAccion.Text = "Guardar"

                ' In new-record mode the line buttons are hidden and no lines are loaded. Lines
                ' are stored under the subprogram key, and that key is not yet saved in this mode.
                cmdLinea_Agregar.Visible = False
                cmdLinea_Modificar.Visible = False
                cmdLinea_Eliminar.Visible = False

            Case frmVision_Estrategica_PA_Subprograma.enumAccion.Eliminar

                cmdAccion.Image = My.Resources.Resources.Eliminar_32
                cmdAccion.Text = "Eliminar"

                cmdLinea_Agregar.Visible = False
                cmdLinea_Modificar.Visible = False
                cmdLinea_Eliminar.Visible = False

                txtId_Subprograma._Solo_Lectura = True
                txtSubprograma._Solo_Lectura = True
                txtObjetivo_Especifico._Solo_Lectura = True
                txtReto._Solo_Lectura = True

                _Cargar_Lineas_Accion(True)
        End Select

    End Sub

    ''' <summary>
    ''' Computes the next line key, asks for the line text in a modal input form, saves it, and
    ''' reloads the grid on success.
    ''' </summary>
    Private Sub cmdLinea_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinea_Agregar.Click

        ' The new line key is the subprogram key, a dot, and the highest listed line number plus
        ' one. For example, subprogram "A1" with lines "A1.1" and "A1.4" listed gives "A1.5", and
        ' an empty grid gives "A1.1".
        Dim _Id_Linea_Estrategica As String = txtId_Subprograma.Text + "." + CStr(_Siguiente_Numero(Grid_Lineas, "Id_Linea_Estrategica"))

        ' Builds the input dialog: its title shows the program, and its message shows the
        ' subprogram and the key the new line will get.
        Dim _Linea As New frmInput_MultiTextbox
        _Linea.Width = 400
        _Linea.Text = txtId_Programa.Text + " - " + lblPrograma.Text
        _Linea.lblMensaje.Text = txtId_Subprograma.Text + "-" + txtSubprograma.Text + vbCrLf + "Linea de Acción:    " + _Id_Linea_Estrategica

        _Linea.txtValor.CharacterCasing = CharacterCasing.Normal
        _Linea.txtValor.MaxLength = 500
        ' ShowDialog blocks until the input form closes, so its _Ok and text box are read only
        ' after the user has finished.
        _Linea.ShowDialog()


        If _Linea._Ok Then

            Dim _SQL As New Procedimientos

            Dim _Parametros(5) As Procedimientos.strucParametros
            _Parametros(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
            _Parametros(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
            _Parametros(2).Agregar_Parametros("@Id_Subprograma", txtId_Subprograma.Text)
            _Parametros(3).Agregar_Parametros("@Id_Linea_Estrategica", _Id_Linea_Estrategica)
            _Parametros(4).Agregar_Parametros("@Linea_Estrategica", _Linea.txtValor.Text.Trim)
            _Parametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

            _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Linea_Guardar", _Parametros, True, Nothing)

            If _SQL._Exito = Procedimientos.enumExito._Error Then
                MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' Reloads without reapplying the column formatting that was done at load, so the
                ' new line appears in the grid.
                _Cargar_Lineas_Accion(False)
            End If

            _Parametros = Nothing
            _SQL = Nothing
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' explicitly after its values have been read.
        _Linea.Close()
        _Linea.Dispose()
        _Linea = Nothing

    End Sub

    ''' <summary>
    ''' Edits the text of the selected line. The line key is taken from the selected row and never
    ''' changes. If no row is selected, nothing happens.
    ''' </summary>
    Private Sub cmdLinea_Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinea_Modificar.Click
        If IsNothing(Grid_Lineas.CurrentRow) = False Then

            Dim _Linea As New frmInput_MultiTextbox
            _Linea.Width = 400
            _Linea.Text = txtId_Subprograma.Text + " - " + txtSubprograma.Text
            _Linea.lblMensaje.Text = txtId_Subprograma.Text + "-" + txtSubprograma.Text + vbCrLf + "Linea de Acción:    " & Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value
            _Linea.txtValor.CharacterCasing = CharacterCasing.Normal
            _Linea.txtValor.MaxLength = 500
            _Linea.txtValor.Text = Grid_Lineas.CurrentRow.Cells("Linea_Estrategica").Value

            _Linea.ShowDialog()

            If _Linea._Ok Then


                Dim _SQL As New Procedimientos

                Dim _Parametros(5) As Procedimientos.strucParametros

                _Parametros(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                _Parametros(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
                _Parametros(2).Agregar_Parametros("@Id_Subprograma", txtId_Subprograma.Text)
                ' The grid cannot change while the modal dialog is open, so CurrentRow still
                ' refers to the same line the dialog was filled from.
                _Parametros(3).Agregar_Parametros("@Id_Linea_Estrategica", Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value)
                _Parametros(4).Agregar_Parametros("@Linea_Estrategica", _Linea.txtValor.Text.Trim)
                _Parametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Linea_Modificar", _Parametros, True, Nothing)

                If _SQL._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    _Cargar_Lineas_Accion(False)
                End If

                _Parametros = Nothing
                _SQL = Nothing
            End If

            _Linea.Close()
            _Linea.Dispose()
            _Linea = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected line after a confirmation that shows its key and text, then reloads the
    ''' grid. If no row is selected, nothing happens.
    ''' </summary>
    Private Sub cmdLinea_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinea_Eliminar.Click
        If IsNothing(Grid_Lineas.CurrentRow) = False Then
            If MsgBox("¿Eliminar esta Línea de Acción?" + vbCrLf + vbCrLf & Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value & " - " & Grid_Lineas.CurrentRow.Cells("Linea_Estrategica").Value, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

                Dim _SQL As New Procedimientos
                Dim _Parametros(3) As Procedimientos.strucParametros

                _Parametros(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
                _Parametros(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
                _Parametros(2).Agregar_Parametros("@Id_Subprograma", txtId_Subprograma.Text)
                _Parametros(3).Agregar_Parametros("@Id_Linea_Estrategica", Grid_Lineas.CurrentRow.Cells("Id_Linea_Estrategica").Value)

                _SQL._Actualizar_Datos(_Conexion, "_Vision_Estrategica_PA_Linea_Eliminar", _Parametros, True, Nothing)

                If _SQL._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    _Cargar_Lineas_Accion(False)
                End If

                _Parametros = Nothing
                _SQL = Nothing
            End If
        End If
    End Sub


    ''' <summary>
    ''' Fills Grid_Lineas with the lines of the current program and subprogram. With _Dar_Formato
    ''' True it also hides the key columns and sets the layout of the two visible ones.
    ''' </summary>
    Private Sub _Cargar_Lineas_Accion(ByVal _Dar_Formato As Boolean)

        Dim _Tabla As New DataTable
        Dim _SQL As New Procedimientos
        Dim _Parametros(2) As Procedimientos.strucParametros

        _Parametros(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        _Parametros(1).Agregar_Parametros("@Id_Programa", txtId_Programa.Text)
        _Parametros(2).Agregar_Parametros("@Id_Subprograma", txtId_Subprograma.Text)

        _SQL._Obtener_Datos(_Tabla, _Conexion, "_Vision_Estrategica_PA_Linea_Buscar_xIdPrograma_xIdSubprograma", _Parametros, True, Nothing)


        ' On failure the grid keeps whatever it showed before, and only the error message is
        ' displayed.
        If _SQL._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Lineas.DataSource = _Tabla

            ' Formatting looks columns up by name. If the procedure's result lacks any of these
            ' columns, the name lookup returns Nothing and the property access throws.
            If _Dar_Formato = True Then
                Grid_Lineas.Columns("Id_Programa").Visible = False
                Grid_Lineas.Columns("Id_Subprograma").Visible = False
                Grid_Lineas.Columns("Modifico").Visible = False

                Grid_Lineas.Columns("Id_Linea_Estrategica").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Grid_Lineas.Columns("Id_Linea_Estrategica").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Grid_Lineas.Columns("Id_Linea_Estrategica").HeaderText = "Clave"

                Grid_Lineas.Columns("Linea_Estrategica").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Grid_Lineas.Columns("Linea_Estrategica").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Grid_Lineas.Columns("Linea_Estrategica").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                Grid_Lineas.Columns("Linea_Estrategica").HeaderText = "Linea Estrategica"
            End If
        End If

        _Parametros = Nothing
        _Tabla.Dispose()
        _Tabla = Nothing
        _SQL = Nothing

    End Sub

    ''' <summary>
    ''' lblPrograma.Tag holds the label's base text, which is set outside this file.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 1 Then
            ' On the second tab the subprogram is appended to the base text. For example, Tag "P1
            ' - Plan" with key "S2" and name "Agua" shows "P1 - Plan (S2 Agua)"; any other tab
            ' restores "P1 - Plan".
            lblPrograma.Text = lblPrograma.Tag & " (" & txtId_Subprograma.Text & " " & txtSubprograma.Text & ")"
        Else
            lblPrograma.Text = lblPrograma.Tag
        End If
    End Sub

End Class
