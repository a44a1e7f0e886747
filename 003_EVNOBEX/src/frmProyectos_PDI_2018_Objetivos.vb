' Lets the user link a project to one objective of the institutional development plan. The
' constructor fills the attribute combo, keeping display text and ids in step. Choosing an
' attribute loads that attribute's objectives into the grid and its retos into the shared vRs_Reto
' table. Agregar then saves the project, the grid's current objective, the first reto row and the
' current user. The caller must set _Id_Proyecto beforehand and reads _Ok after the form closes.
Imports System.Data
Imports System.Data.SqlClient
Imports NorveLor
Public Class frmProyectos_PDI_2018_Objetivos
    ''' <summary>
    ''' Becomes True only after a successful save.
    ''' </summary>
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Zero means no project was given, and saving is refused.
    ''' </summary>
    Public _Id_Proyecto As Integer = 0

    ''' <summary>
    ''' Reloaded on every attribute selection. Only its first row is used when saving.
    ''' </summary>
    Private vRs_Reto As DataTable

#Region "Objetivos del Form..."
    Public Sub New()


        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim Tabla As New DataTable
        Dim vProcedimientos As New Procedimientos
        Dim i As Integer

        ' On failure a message is shown and the combo stays empty, but the form still opens.
        Call vProcedimientos._Obtener_Datos(Tabla, _Conexion, "_Vision_Estrategica_PDI")
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For i = 0 To Tabla.Rows.Count - 1
                ' Display text joins number and name, so Num_Atributo 2 with Atributo "X" shows as
                ' "2-X".
                cboAtributos.Items.Add(Tabla.Rows(i).Item("Num_Atributo") & "-" & Tabla.Rows(i).Item("Atributo"))
                ' Ids are added in the same loop as the items, so index i of the items matches
                ' index i of _Valores.
                cboAtributos._Valores.Add(Tabla.Rows(i).Item("Id_Atributo"))
            Next
        End If
        Tabla.Dispose()
        Tabla = Nothing
        vProcedimientos = Nothing

        Me.Text = "Alineación con el Proyecto de Desarrollo Institucional " & _POA_VisionEstrategica_PDI & " (Objetivos)"

    End Sub

    Private Sub cboAtributos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAtributos.SelectedIndexChanged
        ' An index of -1 means nothing is selected, so both queries are skipped.
        If cboAtributos.SelectedIndex > -1 Then
            Dim Tabla As New DataTable
            Dim vProcedimientos As New Procedimientos

            Call vProcedimientos._Obtener_Datos(Tabla, _Conexion, "_Vision_Estrategica_PDI_Objetivos_Buscar_xIdAtributo", "@Id_Atributo", cboAtributos._Valor)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' Rebinding replaces the previous attribute's objectives, so the column settings
                ' below are applied again after each load.
                Grid_Objetivos.DataSource = Tabla
                Grid_Objetivos.Columns("Id_Atributo").Visible = False
                Grid_Objetivos.Columns("Id_Objetivo").Visible = False

                Grid_Objetivos.Columns("Num_Objetivo").HeaderText = "ID"
                Grid_Objetivos.Columns("Num_Objetivo").AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Grid_Objetivos.Columns("Num_Objetivo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                Grid_Objetivos.Columns("Objetivo").HeaderText = "Objetivo"
                Grid_Objetivos.Columns("Objetivo").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Grid_Objetivos.Columns("Objetivo").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                Grid_Objetivos.Columns("Modifico").Visible = False
            End If

            ' The same Procedimientos instance is reused, so the _Exito check below reflects only
            ' this second query.
            Call vProcedimientos._Obtener_Datos(vRs_Reto, _Conexion, "_Vision_Estrategica_PDI_Retos_Buscar_xIdAtributo", "@Id_Atributo", cboAtributos._Valor)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            End If

            Tabla.Dispose()
            Tabla = Nothing
            vProcedimientos = Nothing
        End If
    End Sub
#End Region

#Region "Rutinas del Form..."
    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        If _Id_Proyecto = 0 Then
            MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        If cboAtributos.SelectedIndex = -1 Then
            MsgBox("Falta especificar el Atributo", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        If IsNothing(Grid_Objetivos.CurrentRow) Then
            MsgBox("Falta especificar el Objetivo", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
        ' Also catches an attribute that has no reto rows.
        If vRs_Reto Is Nothing OrElse vRs_Reto.Rows.Count = 0 Then
            MsgBox("Falta especificar el Reto", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim vProcedimientos As New Procedimientos
        ' Declaring (3) gives four slots, indexes 0 to 3, one per stored procedure parameter.
        Dim vParam(3) As Procedimientos.strucParametros

        vParam(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        vParam(1).Agregar_Parametros("@Id_Objetivo", Grid_Objetivos.CurrentRow.Cells("Id_Objetivo").Value)
        ' If the attribute has several retos, only the first row is saved.
        vParam(2).Agregar_Parametros("@Id_Reto", vRs_Reto.Rows(0).Item("Id_Reto"))
        vParam(3).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

        Call vProcedimientos._Actualizar_Datos(_Conexion, "_Proyectos_PDI_2018_Objetivos_Guardar", vParam)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, vbExclamation, Me.Text)
            ' On a failed save, _Ok stays False and the form remains open so the user can retry.
            Exit Sub
        Else
            _Ok = True
        End If

        vProcedimientos = Nothing
        ' The form is only closed, not disposed, so the caller can still read _Ok.
        If _Ok = True Then Me.Close()
    End Sub

#End Region


End Class
