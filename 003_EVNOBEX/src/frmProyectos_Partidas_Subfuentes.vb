''' <summary>
''' Dialog that lets the user pick one funding subsource for a budget line and saves that choice
''' through a stored procedure. _Configurar must run first: it stores the five identifiers, shows
''' the line's label and binds and styles the grid. The save button sends those identifiers, the
''' current row's Id_Subfuente and the user id to the procedure. _Ok is set only on success, so it
''' can be read after the dialog closes.
''' </summary>
Public Class frmProyectos_Partidas_Subfuentes
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Kept from _Configurar until the save, where they become the first five procedure parameters.
    ''' </summary>
    Dim vId_Proyecto, vId_Objetivo_Especifico, vId_Meta, vId_Actividad, vId_Partida As Integer

    Public Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Id_Objetivo_Especifico As Integer, ByVal _Id_Meta As Integer, ByVal _Id_Actividad As Integer, ByVal _Id_Partida As Integer, ByVal _Partida As String, ByRef _vRs_Subfuentes As DataTable)
        vId_Proyecto = _Id_Proyecto : vId_Objetivo_Especifico = _Id_Objetivo_Especifico : vId_Meta = _Id_Meta : vId_Actividad = _Id_Actividad : vId_Partida = _Id_Partida
        lblPartida.Text = _Partida
        Grid_Subfuentes.DataSource = _vRs_Subfuentes

        Dim _Grid As NorveLor.Data_Grid = New NorveLor.Data_Grid
        ' An upper bound of 1 gives two style entries, one for Subfuente and one for Aportacion;
        ' the "c" format shows Aportacion as currency.
        Dim _Estilo_Columna(1) As NorveLor.Data_Grid.struc_Estilo_Columna
        _Estilo_Columna(0).Agregar_Columna("Subfuente", "Subfuente de Financiamiento", True, DataGridViewAutoSizeColumnMode.Fill, 0, "", DataGridViewContentAlignment.MiddleLeft)
        _Estilo_Columna(1).Agregar_Columna("Aportacion", "Aportación", True, DataGridViewAutoSizeColumnMode.AllCells, 0, "c", DataGridViewContentAlignment.MiddleCenter)
        _Grid._Aplicar_Estilo(Grid_Subfuentes, _Estilo_Columna)
        ' Lets long subsource names wrap inside the Fill column instead of being cut off.
        Grid_Subfuentes.Columns("Subfuente").DefaultCellStyle.WrapMode = DataGridViewTriState.True

        _Estilo_Columna = Nothing : _Grid = Nothing
    End Sub

    Private Sub cmdPartida_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Guardar.Click
        If IsNothing(Grid_Subfuentes.CurrentRow) Then
            MsgBox("Seleccione la Subfuente de financiamiento", vbInformation, Me.Text)
        Else
            Dim _Param() As NorveLor.Procedimientos.strucParametros, _Proceso As NorveLor.Procedimientos

            _Proceso = New NorveLor.Procedimientos
            ReDim _Param(6)
            _Param(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
            _Param(1).Agregar_Parametros("@Id_Objetivo_Especifico", vId_Objetivo_Especifico)
            _Param(2).Agregar_Parametros("@Id_Meta", vId_Meta)
            _Param(3).Agregar_Parametros("@Id_Actividad", vId_Actividad)
            _Param(4).Agregar_Parametros("@Id_Partida", vId_Partida)
            ' Read from the Id_Subfuente column, so the table passed to _Configurar must contain
            ' that column even though it gets no style entry.
            _Param(5).Agregar_Parametros("@Id_Subfuente", Grid_Subfuentes.CurrentRow.Cells("Id_Subfuente").Value)
            _Param(6).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
            ' Runs inside the shared _Transaccion; failure is reported through _Exito and
            ' _Mensaje_Error rather than thrown.
            _Proceso._Actualizar_Datos(_Conexion, "_Proyectos_Partidas_Modificar_Subfuente", _Param, True, _Transaccion)
            If _Proceso._Exito = NorveLor.Procedimientos._Codigo_Error.Falso Then
                MsgBox(_Proceso._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                _Ok = True
            End If

            _Param = Nothing : _Proceso = Nothing
        End If

        ' Closing the modal dialog ends ShowDialog, but only after a successful save; with no row
        ' picked or a failed procedure it stays open for another try.
        If _Ok Then Me.Close()
    End Sub

    Private Sub frmProyectos_Partidas_Titulos_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Only clears the highlight; CurrentRow still exists, so the save check still passes
        ' without a fresh click.
        If IsNothing(Grid_Subfuentes.CurrentRow) = False Then Grid_Subfuentes.CurrentRow.Selected = False
    End Sub
End Class
