' Lets the user tick subprograms from the catalog and links each ticked one to the dependency in
' _Id_Dependencia. The constructor loads the catalog into vRs_Subprogramas, adds an OK check
' column and binds the table to the grid. The search box and the Agregar button both narrow that
' same table through its DefaultView.RowFilter. The caller sets _Id_Dependencia before showing the
' form and reads _Ok afterwards to learn that Agregar ran.
Imports System.Data.SqlClient
Public Class frmSel_Subprogramas
    Friend _Id_Dependencia As Integer
    Friend _Ok As Boolean = False

    Private vRs_Subprogramas As New DataTable

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Obtener los subprogramas
        Dim Cmp_Procedimiento As New NorveLor.Procedimientos
        With Cmp_Procedimiento
            ._Obtener_Datos(vRs_Subprogramas, _Conexion, "_Cat_Subprogramas")
            ' On a load error the grid stays unbound and no OK column is added.
            If ._Exito = Procedimientos.enumExito._Error Then
                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else

                ' The OK column starts as DBNull in every row, so rows that are never ticked fail
                ' the OK=True filter later.
                vRs_Subprogramas.Columns.Add("OK", GetType(Boolean))
                vRs_Subprogramas.AcceptChanges()
                Grid_Subprogramas.DataSource = vRs_Subprogramas

                'Columnas del grid
                Dim Cmp_Grid As New NorveLor.Data_Grid
                With Cmp_Grid
                    Dim _Columnas(2) As NorveLor.Data_Grid.struc_Estilo_Columna
                    _Columnas(0).Agregar_Columna("Num_Subprograma", "Num.", True, DataGridViewAutoSizeColumnMode.None, 40, , DataGridViewContentAlignment.MiddleCenter)
                    _Columnas(1).Agregar_Columna("Subprograma", "Subprograma", True, DataGridViewAutoSizeColumnMode.Fill, , , DataGridViewContentAlignment.MiddleLeft)
                    _Columnas(2).Agregar_Columna("OK", "OK", False, DataGridViewAutoSizeColumnMode.None, 40, , DataGridViewContentAlignment.MiddleCenter)

                    ._Aplicar_Estilo(Grid_Subprogramas, _Columnas)
                    _Columnas = Nothing
                End With
                Cmp_Grid = Nothing
            End If

        End With
        Cmp_Procedimiento = Nothing

    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        Dim Cmp_Procedimientos As New NorveLor.Procedimientos

        Dim _Datos(1) As NorveLor.Procedimientos.strucParametros
        Dim I As Integer

        'Obtener Los subprogramas ok
        vRs_Subprogramas.AcceptChanges()
        ' Assigning this filter replaces any search filter from txtSubprograma, so ticked rows
        ' hidden by a search are still saved.
        vRs_Subprogramas.DefaultView.RowFilter = "OK=True"

        For I = 0 To vRs_Subprogramas.DefaultView.Count - 1
            'Actualizar cada uno de las asignaciones
            ReDim _Datos(1)
            _Datos(0).Agregar_Parametros("@Id_Dependencia", _Id_Dependencia)
            _Datos(1).Agregar_Parametros("@Id_Subprograma", vRs_Subprogramas.DefaultView(I)("Id_Subprograma"))

            Cmp_Procedimientos._Actualizar_Datos(_Conexion, "_Cat_Dependencias_Subprogramas_Guardar", _Datos, True)
            ' A failed save only shows a message; the loop goes on with the next row and _Ok is
            ' still set.
            If Cmp_Procedimientos._Exito = Procedimientos.enumExito._Error Then MsgBox(Cmp_Procedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Next

        _Datos = Nothing
        Cmp_Procedimientos = Nothing

        _Ok = True
        ' Closing a dialog keeps the instance, so the caller can still read _Ok.
        Me.Close()

    End Sub

    Private Sub txtSubprograma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubprograma.TextChanged
        ' Wildcards and brackets are bracketed and quotes doubled, so typed text such as 50% or an
        ' apostrophe matches literally instead of breaking the filter expression.
        Dim vBuscar As String = System.Text.RegularExpressions.Regex.Replace(txtSubprograma.Text.Trim, "[\[\]\*%]", "[$0]").Replace("'", "''")
        ' Example: typing 50% gives vBuscar 50[%], so the filter becomes Subprograma LIKE
        ' '%50[%]%' OR Num_Subprograma LIKE '%50[%]%'.
        vRs_Subprogramas.DefaultView.RowFilter = "Subprograma LIKE '%" & vBuscar & "%'  OR Num_Subprograma LIKE '%" & vBuscar & "%'"
    End Sub

End Class
