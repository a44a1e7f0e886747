''' <summary>
''' Maintains subjects (asuntos) and the email addresses linked to each one, listing subjects in
''' Grid_Asuntos and the addresses of the selected subject in Grid_Correos. Every read and write
''' goes through a NorveLor.Procedimientos object calling a named stored procedure on _Conexion;
''' after each call _Exito is checked and _Mensaje_Error is shown on failure. _Cargar_Asuntos
''' refills the subject table and then calls _Cargar_Correos, which loads the addresses for
''' Grid_Asuntos.CurrentRow. A selection change and every successful edit end in one of these two
''' reloads. Adding an address either links one picked from a search form or saves a typed address,
''' looks up its id and links that.
''' </summary>
Public Class frmAsuntos_Correos

    ''' <summary>
    ''' Form-level tables bound to the two grids; the same objects are refilled on each reload, so
    ''' the grids stay bound to them.
    ''' </summary>
    Dim vRs_Asuntos As New DataTable
    Dim vRs_Correos As New DataTable

    ''' <summary>
    ''' Loads subjects, and through them the addresses, while the form is being built, so both grids
    ''' are filled before it is first shown.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _Cargar_Asuntos()

    End Sub

    Private Sub _Cargar_Asuntos()
        Dim obj As New NorveLor.Procedimientos

        ' Fills vRs_Asuntos from "_CorreosAsuntos"; column 0 is then hidden and column 1 fills the
        ' grid width with wrapped text.
        obj._Obtener_Datos(vRs_Asuntos, _Conexion, "_CorreosAsuntos")

        If obj._Exito = Procedimientos.enumExito._Error Then
            MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)
        Else
            Grid_Asuntos.DataSource = vRs_Asuntos
            Grid_Asuntos.Columns(0).Visible = False
            Grid_Asuntos.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Grid_Asuntos.Columns(1).DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Loads the addresses for whatever row is current after rebinding, so the detail grid
            ' matches the refreshed subject list.
            _Cargar_Correos()

        End If

        obj = Nothing
    End Sub

    Private Sub _Cargar_Correos()
        ' With no subjects there is nothing to look up, so any leftover addresses are removed and
        ' AcceptChanges drops their pending row states, leaving the detail grid empty.
        If vRs_Asuntos.Rows.Count = 0 Then
            If vRs_Correos.Rows.Count > 0 Then
                vRs_Correos.Rows.Clear()
                vRs_Correos.AcceptChanges()
            End If

        Else
            ' CurrentRow can be Nothing while the grid is being rebound or has no selection; the
            ' lookup needs its Id_Asunto cell, so it stops here.
            If IsNothing(Grid_Asuntos.CurrentRow) Then Exit Sub

            Dim obj As New NorveLor.Procedimientos

            obj._Obtener_Datos(vRs_Correos, _Conexion, "_CorreosAsuntos_Detalle_Buscar_xIdAsunto", "Id_Asunto", Grid_Asuntos.CurrentRow.Cells("Id_Asunto").Value)

            If obj._Exito = Procedimientos.enumExito._Error Then
                MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)
            Else
                ' The first three detail columns are hidden and only column 3 is shown, filling
                ' the width with wrapped text.
                Grid_Correos.DataSource = vRs_Correos
                Grid_Correos.Columns(0).Visible = False
                Grid_Correos.Columns(1).Visible = False
                Grid_Correos.Columns(2).Visible = False
                Grid_Correos.Columns(3).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Grid_Correos.Columns(3).DefaultCellStyle.WrapMode = DataGridViewTriState.True

            End If

            obj = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Keeps the address grid in step with the selected subject.
    ''' </summary>
    Private Sub Grid_Asuntos_SelectionChanged(sender As Object, e As EventArgs) Handles Grid_Asuntos.SelectionChanged
        _Cargar_Correos()
    End Sub

    Private Sub cmdAsunto_Nuevo_Click(sender As Object, e As EventArgs) Handles cmdAsunto_Nuevo.Click
        Dim f As New frmInput_MultiTextbox
        f.Text = Me.Text
        f.lblMensaje.Text = "Nuevo asunto"
        f.ShowDialog()

        If f._Ok Then
            Dim arrParam(1) As NorveLor.Procedimientos.strucParametros, obj As New NorveLor.Procedimientos

            ' An id of 0 is passed when saving a new subject; edits use the existing id and a
            ' separate "_Modificar" procedure.
            arrParam(0).Agregar_Parametros("@Id_Asunto", 0)
            arrParam(1).Agregar_Parametros("@Asunto", f.txtValor.Text.Trim)

            obj._Actualizar_Datos(_Conexion, "_CorreosAsuntos_Guardar", arrParam)

            If obj._Exito = Procedimientos.enumExito._Error Then
                MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)

            Else
                _Cargar_Asuntos()

            End If

            arrParam = Nothing
            obj = Nothing
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is closed and
        ' disposed explicitly once its values have been read.
        f.Close()
        f.Dispose()
        f = Nothing
    End Sub

    Private Sub cmdAsunto_Modificar_Click(sender As Object, e As EventArgs) Handles cmdAsunto_Modificar.Click
        If IsNothing(Grid_Asuntos.CurrentRow) Then
            MsgBox("Debe seleccionar el Asunto a modificar", vbInformation, Me.Text)
            Exit Sub
        End If

        Dim f As New frmInput_MultiTextbox
        f.Text = Me.Text
        f.lblMensaje.Text = "Modificar asunto"
        ' Pre-fills the dialog with the current text so the user edits it rather than retyping it.
        f.txtValor.Text = Grid_Asuntos.CurrentRow.Cells("Asunto").Value
        f.ShowDialog()

        If f._Ok Then
            Dim arrParam(1) As NorveLor.Procedimientos.strucParametros, obj As New NorveLor.Procedimientos

            arrParam(0).Agregar_Parametros("@Id_Asunto", Grid_Asuntos.CurrentRow.Cells("Id_Asunto").Value)
            arrParam(1).Agregar_Parametros("@Asunto", f.txtValor.Text.Trim)

            obj._Actualizar_Datos(_Conexion, "_CorreosAsuntos_Modificar", arrParam)

            If obj._Exito = Procedimientos.enumExito._Error Then
                MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)

            Else
                _Cargar_Asuntos()

            End If

            arrParam = Nothing
            obj = Nothing
        End If

        f.Close()
        f.Dispose()
        f = Nothing
    End Sub

    Private Sub cmdEliminar_Click(sender As Object, e As EventArgs) Handles cmdAsunto_Eliminar.Click
        If IsNothing(Grid_Asuntos.CurrentRow) Then
            MsgBox("Debe seleccionar el Asunto a eliminar", vbInformation, Me.Text)
            Exit Sub
        End If

        If (MsgBox("¿Eliminar el asunto seleccionado?" & vbCrLf & vbCrLf & Grid_Asuntos.CurrentRow.Cells("Asunto").Value, vbQuestion + vbYesNo, Me.Text) = vbYes) Then

            Dim obj As New NorveLor.Procedimientos

            ' Deletes by Id_Asunto alone, using the single-parameter overload of
            ' _Actualizar_Datos, after the user has confirmed with Yes.
            obj._Actualizar_Datos(_Conexion, "_CorreosAsuntos_Eliminar", "@Id_Asunto", Grid_Asuntos.CurrentRow.Cells("Id_Asunto").Value)

            If obj._Exito = Procedimientos.enumExito._Error Then
                MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)
            Else
                _Cargar_Asuntos()
            End If

            obj = Nothing
        End If
    End Sub

    Private Sub cmdCorreo_Agregar_Click(sender As Object, e As EventArgs) Handles cmdCorreo_Agregar.Click
        If IsNothing(Grid_Asuntos.CurrentRow) Then
            MsgBox("Debe seleccionar el Asunto", vbInformation, Me.Text)
            Exit Sub
        End If

        Dim Rs As New DataTable, obj As New NorveLor.Procedimientos

        ' Loads every stored address into a local table that feeds the search form; the table is
        ' disposed at the end of the method.
        obj._Obtener_Datos(Rs, _Conexion, "_Correos")

        If obj._Exito = Procedimientos.enumExito._Error Then
            MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)

        Else
            ' Campos names the columns given to the search form; Mask carries one entry per
            ' column, and its first entry is read again below.
            Dim Campos() As String = {"Id_Correo", "Correo"}, Mask() As String = {"", "Correo"}
            Dim f As New frmBusquedas_Combos

            ' Lets the user ask for the typed text to be added as a new record; that choice comes
            ' back through _Ok_Agregar_Registro instead of _Ok.
            f._Agregar_Registro = True
            f.chkCoincidir.Visible = False
            ' Forces typed text to lower case, so any new address saved from the search box is
            ' stored in lower case.
            f.txtBuscar.CharacterCasing = CharacterCasing.Lower

            f._Configurar("Lista de correos", Rs, Campos, Mask, "Correo", 300, 350, 100)

            f.ShowDialog()

            If f._Ok Then
                Dim arrParam(1) As NorveLor.Procedimientos.strucParametros

                arrParam(0).Agregar_Parametros("@Id_Asunto", Grid_Asuntos.CurrentRow.Cells("Id_Asunto").Value)
                ' The address id is taken from Mask(0), the same array passed to _Configurar, so
                ' the value linked depends on what the search form leaves in that slot.
                arrParam(1).Agregar_Parametros("@Id_Correo", Mask(0))

                obj._Actualizar_Datos(_Conexion, "_CorreosAsuntos_Detalle_Guardar", arrParam)

                If obj._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)
                Else
                    _Cargar_Correos()
                End If

                arrParam = Nothing

            ElseIf f._Ok_Agregar_Registro Then
                Dim lc As Integer = InStr(f.txtBuscar.Text.Trim, "@")

                If lc > 1 Then
                    lc = InStr(f.txtBuscar.Text.Trim, ".")

                    If lc > 1 Then
                        Dim arrParam(1) As NorveLor.Procedimientos.strucParametros

                        arrParam(0).Agregar_Parametros("@Id_Correo", 0)
                        arrParam(1).Agregar_Parametros("@Correo", f.txtBuscar.Text.Trim)

                        ' Saves the new address with id 0; nothing from this call supplies the new
                        ' id, so it is looked up by text next.
                        obj._Actualizar_Datos(_Conexion, "_Correos_Guardar", arrParam)

                        If obj._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)

                        Else
                            ' Reuses Rs, replacing the full list with the result of looking up the
                            ' typed address; row 0 supplies the Id_Correo to link.
                            obj._Obtener_Datos(Rs, _Conexion, "_Correos_Buscar_xCorreo", "@Correo", f.txtBuscar.Text.Trim)

                            If obj._Exito = Procedimientos.enumExito._Error Then
                                MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)

                            ElseIf Rs.Rows.Count = 0 Then
                                ' Reached if the save reported success but the lookup finds no
                                ' row, so nothing is linked.
                                MsgBox("No existe el correo: " & f.txtBuscar.Text.Trim, vbInformation, Me.Text)

                            Else
                                Dim arrParamX(1) As NorveLor.Procedimientos.strucParametros

                                arrParamX(0).Agregar_Parametros("@Id_Asunto", Grid_Asuntos.CurrentRow.Cells("Id_Asunto").Value)
                                arrParamX(1).Agregar_Parametros("@Id_Correo", Rs.Rows(0)("Id_Correo"))

                                obj._Actualizar_Datos(_Conexion, "_CorreosAsuntos_Detalle_Guardar", arrParamX)

                                If obj._Exito = Procedimientos.enumExito._Error Then
                                    MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)
                                Else
                                    _Cargar_Correos()
                                End If

                                arrParamX = Nothing
                            End If

                        End If

                        arrParam = Nothing
                    Else
                        MsgBox("Dirección de correo mal escrito" & vbCrLf & vbCrLf & "Falta: .com o .mx", vbInformation, Me.Text)

                    End If
                Else
                    MsgBox("Dirección de correo mal escrito" & vbCrLf & vbCrLf & "Falta: @", vbInformation, Me.Text)

                End If
            End If

            f.Close()
            f.Dispose()
            f = Nothing

            Campos = Nothing
            Mask = Nothing
        End If

        Rs.Dispose()
        Rs = Nothing

        obj = Nothing
    End Sub

    Private Sub cmdCorreo_Eliminar_Click(sender As Object, e As EventArgs) Handles cmdCorreo_Eliminar.Click
        If IsNothing(Grid_Asuntos.CurrentRow) Then
            MsgBox("Debe seleccionar el Asunto asociado al correo", vbInformation, Me.Text)
            Exit Sub
        End If

        If IsNothing(Grid_Correos.CurrentRow) Then
            MsgBox("Debe seleccionar el correo a eliminar", vbInformation, Me.Text)
            Exit Sub
        End If

        If (MsgBox("¿Eliminar el correo seleccionado?" & vbCrLf & vbCrLf & Grid_Correos.CurrentRow.Cells("Correo").Value, vbQuestion + vbYesNo, Me.Text) = vbYes) Then

            Dim arrParam(1) As NorveLor.Procedimientos.strucParametros, obj As New NorveLor.Procedimientos

            ' Both keys come from the selected address row, using its hidden Id_Asunto and
            ' Id_Correo columns.
            arrParam(0).Agregar_Parametros("@Id_Asunto", Grid_Correos.CurrentRow.Cells("Id_Asunto").Value)
            arrParam(1).Agregar_Parametros("@Id_Correo", Grid_Correos.CurrentRow.Cells("Id_Correo").Value)

            obj._Actualizar_Datos(_Conexion, "_CorreosAsuntos_Detalle_Eliminar", arrParam)

            If obj._Exito = Procedimientos.enumExito._Error Then
                MsgBox(obj._Mensaje_Error, vbExclamation, Me.Text)
            Else
                ' After unlinking, the whole subject list is reloaded, which also reloads the
                ' addresses for the current subject.
                _Cargar_Asuntos()
            End If

            arrParam = Nothing
            obj = Nothing
        End If
    End Sub

End Class
