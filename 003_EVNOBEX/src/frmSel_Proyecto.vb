''' <summary>
''' Shows the deleted projects in a grid, lets the user narrow them by number or name, and restores
''' or permanently deletes the selected one through stored procedures. A single DataTable holds the
''' list. The constructor fills it, the search box filters its default view, and the restore and
''' delete buttons send the selected row's Id_Proyecto to their procedure and then reload the list.
''' The reload rebinds the grid so it shows the database's current deleted projects.
''' </summary>
Public Class frmSel_Proyecto
    ''' <summary>
    ''' Bound straight to the grid, so the grid shows this table's DefaultView. That is why setting
    ''' RowFilter below hides rows in the grid with no rebinding.
    ''' </summary>
    Dim vRs_Proyectos As New DataTable

    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent because it binds and formats GridProyectos, which must
        ' already exist.
        _Proyectos_Eliminados()
    End Sub
   
    Private Sub txtProyectos_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtProyectos.TextChanged
        ' Wildcards and brackets are bracketed and apostrophes doubled, so typed text matches
        ' literally, e.g. 50% becomes 50[%] and O'BRIEN becomes O''BRIEN. A row matches when either
        ' column contains the text, and empty text gives '%%', which matches every non-null value.
        Dim _Buscar As String = System.Text.RegularExpressions.Regex.Replace(txtProyectos.Text.Trim, "[\[\]\*%]", "[$0]").Replace("'", "''")
        ' Two spaces before OR are harmless in the filter expression.
        vRs_Proyectos.DefaultView.RowFilter = _
            "Num_Proyecto LIKE '%" & _Buscar & "%'  OR " & _
            "Proyecto LIKE '%" & _Buscar & "%'"
    End Sub

    Private Sub cmdRecuperar_Click(sender As System.Object, e As System.EventArgs) Handles cmdRecuperar.Click
        '____________________________________________________________________________________________________________________________
        If IsNothing(GridProyectos.CurrentRow) Then
            MsgBox("Seleccione el proyecto a recuperar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        Dim _Sql As New NorveLor.Procedimientos
        ' Reads the id from the Id_Proyecto column. The column is hidden in the grid, but its cell
        ' value can still be read.
        _Sql._Obtener_Datos(vRs_Proyectos, _Conexion, "_Proyectos_Restaurar", "@Id_Proyecto", GridProyectos.CurrentRow.Cells("Id_Proyecto").Value, True, Nothing)
        If _Sql._Exito = NorveLor.Procedimientos.Error_SQL Then
            MsgBox(_Sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Reloads only on success. This way the grid matches the database after the restore,
            ' and a failure leaves the list untouched.
            _Proyectos_Eliminados()
            MsgBox("Proyecto recuperado con éxito", MsgBoxStyle.Information, Me.Text)
        End If
        _Sql = Nothing
    End Sub

    Private Sub cmdBorrar_Click(sender As System.Object, e As System.EventArgs) Handles cmdBorrar.Click
        '____________________________________________________________________________________________________________________________
        If IsNothing(GridProyectos.CurrentRow) Then
            MsgBox("Seleccione el proyecto a borrar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        ' The first of two confirmations. Answering No to either one exits before any database
        ' call.
        If MsgBox("¿Borrar el proyecto: " & vbCrLf & vbCrLf & GridProyectos.CurrentRow.Cells("Num_Proyecto").Value & " - " & GridProyectos.CurrentRow.Cells("Proyecto").Value & "?", _
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.No Then Exit Sub
        '____________________________________________________________________________________________________________________________
        If MsgBox("Este proceso borrará permanentemente el siguiente proyecto: " & vbCrLf & vbCrLf & _
            GridProyectos.CurrentRow.Cells("Num_Proyecto").Value & " - " & GridProyectos.CurrentRow.Cells("Proyecto").Value & vbCrLf & vbCrLf & _
                  "¿Desea continuar?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.No Then Exit Sub
        '____________________________________________________________________________________________________________________________
        Dim _Sql As New NorveLor.Procedimientos
        ' Same call shape as the restore, with only the procedure name changed.
        _Sql._Obtener_Datos(vRs_Proyectos, _Conexion, "_Proyectos_Borrar", "@Id_Proyecto", GridProyectos.CurrentRow.Cells("Id_Proyecto").Value, True, Nothing)
        If _Sql._Exito = NorveLor.Procedimientos.Error_SQL Then
            MsgBox(_Sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            _Proyectos_Eliminados()
            MsgBox("Proyecto borrado con éxito", MsgBoxStyle.Information, Me.Text)
        End If
        _Sql = Nothing
    End Sub

    Private Sub _Proyectos_Eliminados()
        '____________________________________________________________________________________________________________________________
        Dim _Sql As New NorveLor.Procedimientos
        ' Passes Nothing where the other calls pass a parameter name and value, so this procedure
        ' gets no arguments.
        _Sql._Obtener_Datos(vRs_Proyectos, _Conexion, "_Proyectos_Eliminados", Nothing, True, Nothing)
        If _Sql._Exito = NorveLor.Procedimientos.Error_SQL Then
            MsgBox(_Sql._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Reassigning the same table on each reload makes the grid pick up the refreshed rows
            ' and reapply the column settings below.
            GridProyectos.DataSource = vRs_Proyectos
            ' Id_Proyecto and Estatus stay in the table for the buttons' lookups but are kept out
            ' of view.
            GridProyectos.Columns("Id_Proyecto").Visible = False
            GridProyectos.Columns("Estatus").Visible = False
            '_______________________________________________________________________________________
            GridProyectos.Columns("Num_Proyecto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' The number column sizes to its widest cell, and the name column below takes the
            ' remaining width.
            GridProyectos.Columns("Num_Proyecto").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            GridProyectos.Columns("Proyecto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            GridProyectos.Columns("Proyecto").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End If
        _Sql = Nothing
        '____________________________________________________________________________________________________________________________
    End Sub

End Class
