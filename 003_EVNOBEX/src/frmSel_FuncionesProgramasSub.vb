' Lets the user choose a function, then one of its programs, then a subprogram, and hands the
' choice back to the caller through Friend fields. The constructor fills the function list and
' loads all subprograms into vRs_Subprogramas, which is bound to the grid under a fixed-match
' filter. Choosing a function queries its programs. Choosing a program clears that filter. The
' text box then narrows rows by name or number. cmdAgregar checks the selections, copies the
' values and closes the form.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Text.RegularExpressions

Public Class frmSel_FuncionesProgramasSub
    ''' <summary>
    ''' Stays False unless cmdAgregar finds a current grid row, so callers can tell an accepted
    ''' choice from a plain close.
    ''' </summary>
    Friend _Ok As Boolean = False

    Friend _Id_Subprograma As Integer = 0
    Friend _Subprograma As String = ""

    Friend _Id_Programa As Integer = 0
    Friend _Programa As String = ""

    Private vRs_Subprogramas As New DataTable

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        '   Obtener catalogo de funciones
        Dim Tabla As New DataTable
        Dim Clas_Consultas As New NorveLor.Procedimientos
        Clas_Consultas._Obtener_Datos(Tabla, _Conexion, "_Cat_Funciones")
        ' On error the function list stays empty, but the constructor still goes on to load
        ' subprograms.
        If Clas_Consultas._Exito = NorveLor.Procedimientos.enmExito.Error Then
            MsgBox(Clas_Consultas._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For R As Integer = 0 To Tabla.Rows.Count - 1
                lstFunciones.Items.Add(Tabla.Rows(R).Item("Id_Funcion") & "-" & Tabla.Rows(R).Item("Funcion"))
                ' The ids are added in the same order as the display texts, so one index refers to
                ' the same row in both lists.
                lstFunciones._Valores.Add(Tabla.Rows(R).Item("Id_Funcion"))
            Next
        End If
        Tabla.Dispose()
        Tabla = Nothing

        '   Obtener catalogo de subprogramas
        Clas_Consultas._Obtener_Datos(vRs_Subprogramas, _Conexion, "_Cat_Subprogramas")
        If Clas_Consultas._Exito = NorveLor.Procedimientos.enmExito.Error Then
            MsgBox(Clas_Consultas._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Grid_Subprogramas.DataSource = vRs_Subprogramas

            Dim Estilo As New NorveLor.Data_Grid
            Dim vEstilo_Col(1) As NorveLor.Data_Grid.struc_Estilo_Columna


            'columnas 
            vEstilo_Col(0).Agregar_Columna("Num_Subprograma", "Num. Subprograma", True, _
                                           DataGridViewAutoSizeColumnMode.AllCells, 0, "", _
                                           DataGridViewContentAlignment.MiddleCenter)
            vEstilo_Col(1).Agregar_Columna("Subprograma", "Subprograma", True, _
                                           DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)


            Estilo._Aplicar_Estilo(Grid_Subprogramas, vEstilo_Col)

            'forzar liberar memoria
            vEstilo_Col = Nothing
            Estilo = Nothing

            ' Set after binding and styling. It only lets through rows whose Num_Subprograma
            ' equals this fixed value, until a program is chosen.
            vRs_Subprogramas.DefaultView.RowFilter = "Num_Subprograma='XYZXXX'"
        End If

        Clas_Consultas = Nothing
    End Sub

    Private Sub lstFunciones_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFunciones.SelectedIndexChanged
        ' Programs and the grid filter are reset before any new query. This also happens when the
        ' function selection is cleared, so nothing stale remains.
        lstProgramas.Items.Clear()
        lstProgramas._Valores.Clear()
        vRs_Subprogramas.DefaultView.RowFilter = "Num_Subprograma='XYZXXX'"

        If lstFunciones.SelectedIndex > -1 Then
            Dim Tabla As New DataTable
            Dim Clas_Consultas As New NorveLor.Procedimientos
            Clas_Consultas._Obtener_Datos(Tabla, _Conexion, "_Cat_Programas_Buscar_xIdFuncion", "@Id_Funcion", lstFunciones._Valor)
            If Clas_Consultas._Exito = NorveLor.Procedimientos.enmExito.Error Then
                MsgBox(Clas_Consultas._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For R As Integer = 0 To Tabla.Rows.Count - 1
                    lstProgramas.Items.Add(Tabla.Rows(R).Item("Num_Programa") & "-" & Tabla.Rows(R).Item("Programa"))
                    lstProgramas._Valores.Add(Tabla.Rows(R).Item("Id_Programa"))
                Next
            End If
            Tabla.Dispose()
            Tabla = Nothing

            Clas_Consultas = Nothing
        End If

    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        If lstFunciones.SelectedIndex = -1 Then
            MsgBox("Debe seleccionar una función", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        If lstProgramas.SelectedIndex = -1 Then
            MsgBox("Debe seleccionar un programa", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        ' With no current row the click does nothing: no message is shown and the form stays open.
        If Not IsNothing(Grid_Subprogramas.CurrentRow) Then
            _Ok = True
            _Id_Subprograma = Grid_Subprogramas.CurrentRow.Cells("Id_Subprograma").Value
            _Subprograma = Grid_Subprogramas.CurrentRow.Cells("Subprograma").Value

            ' This takes the display text, so it holds "Num_Programa-Programa" (for example
            ' "12-Nómina"), not the bare name.
            _Programa = lstProgramas.SelectedItem.ToString
            _Id_Programa = lstProgramas._Valor
            ' Closing ends the dialog but keeps these fields readable; callers
            ' check _Ok.
            Me.Close()
        End If
    End Sub

    Private Sub txtSubprograma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubprograma.TextChanged
        ' Wraps [, ], * and % in brackets so LIKE treats them literally, and doubles single quotes
        ' for the string literal. For example, 50% becomes 50[%] and O'Hara becomes O''Hara.
        Dim vBuscar As String = Regex.Replace(txtSubprograma.Text.Trim, "[\[\]\*%]", "[$0]").Replace("'", "''")
        vRs_Subprogramas.DefaultView.RowFilter = "Subprograma LIKE '%" & vBuscar & _
                                                 "%'  OR Num_Subprograma LIKE '%" & vBuscar & "%'"
    End Sub

    Private Sub lstProgramas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstProgramas.SelectedIndexChanged
        If lstProgramas.SelectedIndex = -1 Then
            ' With no program selected, the fixed-match filter is restored.
            vRs_Subprogramas.DefaultView.RowFilter = "Num_Subprograma='XYZXXX'"
        Else
            ' An empty filter shows every loaded subprogram row.
            vRs_Subprogramas.DefaultView.RowFilter = ""

        End If
    End Sub

End Class
