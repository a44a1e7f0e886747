''' <summary>
''' Builds a cascading three-level picker for the current gestion. The constructor fills the program
''' list, picking a program fills the subprogram list, and picking a subprogram fills the line list.
''' The Agregar button saves the chosen line against _Id_Proyecto. Every query and the save use the
''' shared _Conexion, and all of them are keyed by _POA_VisionEstrategica_PA_Id_Gestion. Each
''' level's selection is read back through its list's _Valor, so the programs have to be loaded
''' before subprograms, and subprograms before lines. _Ok reports a save to whoever holds the form.
''' </summary>
Public Class frmProyectos_PA_2010
    ''' <summary>
    ''' Becomes True only when the save does not report Row_No_Encontrado. It is public, so the code
    ''' holding the form can check it after the form closes.
    ''' </summary>
    Public _Ok As Boolean = False
    Public _Id_Proyecto As String = ""

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim tbl As New DataTable
        Dim _Obj As New NorveLor.Procedimientos

        _Obj._Obtener_Datos(tbl, _Conexion, "_Vision_Estrategica_PA_xIdGestion", "@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion, True)
        ' Only Row_No_Encontrado is handled as a failure. Any other result falls to Else and loads
        ' whatever rows tbl holds, which may be none.
        If _Obj._Exito = NorveLor.Procedimientos.clsError.ErrorTipo.Row_No_Encontrado Then
            MsgBox(_Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For _Row As Integer = 0 To tbl.Rows.Count - 1
                ' Items and _Valores are added in step, so the shown text and the stored id share
                ' an index. For example, a row with Id_Programa 3 and Programa "Docencia" shows "3
                ' - Docencia" and stores 3.
                Me.lstProgramas.Items.Add(tbl.Rows(_Row).Item("Id_Programa") & " - " & tbl.Rows(_Row).Item("Programa"))
                Me.lstProgramas._Valores.Add(tbl.Rows(_Row).Item("Id_Programa"))
            Next
        End If
        tbl.Dispose()
        tbl = Nothing
        _Obj = Nothing

        ' Captions come from the shared module-level values rather than from the loaded rows.
        Me.Text = "Alineación con el Proyecto Académico " & _POA_VisionEstrategica_PA
        Me.gbProgramas.Text = _POA_VisionEstrategica_PA_Programas
        Me.gbSubprogramas.Text = _POA_VisionEstrategica_PA_SubProgramas
        Me.gbLineas.Text = _POA_VisionEstrategica_PA_LineasAccion
    End Sub

    Private Sub lstProgramas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstProgramas.SelectedIndexChanged
        Dim tbl As New DataTable
        Dim _Obj As New NorveLor.Procedimientos
        Dim _Param(1) As NorveLor.Procedimientos.strucParametros
        _Param(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        _Param(1).Agregar_Parametros("@Id_Programa", Me.lstProgramas._Valor)
        _Obj._Obtener_Datos(tbl, _Conexion, "_Vision_Estrategica_PA_Subprograma_Buscar_xIdPrograma", _Param, True)
        ' When nothing is found, the old subprogram and line entries are left untouched, because
        ' the clearing happens only in Else.
        If _Obj._Exito = NorveLor.Procedimientos.clsError.ErrorTipo.Row_No_Encontrado Then
            MsgBox(_Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Me.lstSubprogramas.Items.Clear()
            Me.lstSubprogramas._Valores.Clear()
            ' Lines are cleared as well, because they belonged to the subprogram of the previously
            ' chosen program.
            Me.lstLineas.Items.Clear()
            Me.lstLineas._Valores.Clear()

            For _Row As Integer = 0 To tbl.Rows.Count - 1
                Me.lstSubprogramas.Items.Add(tbl.Rows(_Row).Item("Id_Subprograma") & " - " & tbl.Rows(_Row).Item("Subprograma"))
                Me.lstSubprogramas._Valores.Add(tbl.Rows(_Row).Item("Id_Subprograma"))
            Next
        End If
        tbl.Dispose()
        tbl = Nothing
        _Param = Nothing
        _Obj = Nothing
    End Sub

    Private Sub lstSubprogramas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSubprogramas.SelectedIndexChanged
        Dim tbl As New DataTable
        Dim _Obj As New NorveLor.Procedimientos
        Dim _Param(2) As NorveLor.Procedimientos.strucParametros
        _Param(0).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        ' The program is sent again because the line lookup is keyed by gestion, program and
        ' subprogram together.
        _Param(1).Agregar_Parametros("@Id_Programa", Me.lstProgramas._Valor)
        _Param(2).Agregar_Parametros("@Id_Subprograma", Me.lstSubprogramas._Valor)
        _Obj._Obtener_Datos(tbl, _Conexion, "_Vision_Estrategica_PA_Linea_Buscar_xIdPrograma_xIdSubprograma", _Param, True)
        If _Obj._Exito = NorveLor.Procedimientos.clsError.ErrorTipo.Row_No_Encontrado Then
            MsgBox(_Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            Me.lstLineas.Items.Clear()
            Me.lstLineas._Valores.Clear()

            For _Row As Integer = 0 To tbl.Rows.Count - 1
                Me.lstLineas.Items.Add(tbl.Rows(_Row).Item("Id_Linea_Estrategica") & " - " & tbl.Rows(_Row).Item("Linea_Estrategica"))
                Me.lstLineas._Valores.Add(tbl.Rows(_Row).Item("Id_Linea_Estrategica"))
            Next
        End If
        tbl.Dispose()
        tbl = Nothing
        _Obj = Nothing
    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        Dim _Obj As New NorveLor.Procedimientos
        Dim _Param(4) As NorveLor.Procedimientos.strucParametros
        _Param(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
        _Param(1).Agregar_Parametros("@Id_Gestion", _POA_VisionEstrategica_PA_Id_Gestion)
        _Param(2).Agregar_Parametros("@Id_Linea_Estrategica", Me.lstLineas._Valor)
        ' The type is the fixed value "L", matching the line-level selection being saved.
        _Param(3).Agregar_Parametros("@Tipo", "L")
        _Param(4).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
        _Obj._Actualizar_Datos(_Conexion, "_Proyectos_PA_2010_Guardar", _Param, True)
        If _Obj._Exito = NorveLor.Procedimientos.clsError.ErrorTipo.Row_No_Encontrado Then
            MsgBox(_Obj._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            _Ok = True
        End If
        _Obj = Nothing

        ' The form is closed only after a save that did not report Row_No_Encontrado; otherwise it
        ' stays open for another pick.
        If _Ok = True Then
            Me.Close()
        End If
    End Sub
End Class
