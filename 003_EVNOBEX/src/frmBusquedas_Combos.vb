Imports NorveLor

''' <summary>
''' Lista de seleccion: muestra las columnas pedidas de una tabla (o de una lista de textos), filtra por
''' lo escrito en txtBuscar sobre la columna a coincidir y, al aceptar, escribe en cada posicion del
''' arreglo de encabezados el valor de su columna en el registro elegido (la posicion 0 recibe la clave).
''' </summary>
Public Class frmBusquedas_Combos
    ''' <summary>
    ''' True solo cuando el usuario acepto un registro.
    ''' </summary>
    Public _Ok As Boolean = False
    ''' <summary>
    ''' Muestra el boton Agregar; el llamador lee _Ok_Agregar_Registro y el texto de txtBuscar.
    ''' </summary>
    Public _Agregar_Registro As Boolean = False
    Public _Ok_Agregar_Registro As Boolean = False

    Private vRs_Datos As DataTable
    Private vColumnas() As String
    Private vEncabezados() As String
    Private vCampo_Coincidir As String

    ''' <summary>
    ''' Configura la lista con los registros de una tabla.
    ''' </summary>
    ''' <param name="_Titulo">Titulo de la ventana</param>
    ''' <param name="_Rs_Datos">Registros a mostrar</param>
    ''' <param name="_Columnas">Columnas a mostrar, la primera es la clave</param>
    ''' <param name="_Encabezados">Encabezado de cada columna (vacio = columna oculta); al aceptar, recibe los valores del registro elegido</param>
    ''' <param name="_Campo_Coincidir">Columna sobre la que se busca lo escrito en txtBuscar</param>
    ''' <param name="_Ancho">Ancho de la ventana</param>
    ''' <param name="_Alto">Alto de la ventana</param>
    ''' <param name="_Ancho_Columna">Ancho de las columnas visibles, la ultima ocupa el resto</param>
    ''' <param name="_Coincidir">Estado inicial de chkCoincidir</param>
    Public Sub _Configurar(ByVal _Titulo As String, ByVal _Rs_Datos As DataTable, ByVal _Columnas() As String, ByVal _Encabezados() As String, _
                           ByVal _Campo_Coincidir As String, ByVal _Ancho As Integer, ByVal _Alto As Integer, ByVal _Ancho_Columna As Integer, _
                           Optional ByVal _Coincidir As Boolean = True)
        Me.Text = _Titulo
        Me.Width = _Ancho
        Me.Height = _Alto
        chkCoincidir.Checked = _Coincidir

        vRs_Datos = _Rs_Datos
        vColumnas = _Columnas
        vEncabezados = _Encabezados
        ' Si la columna a coincidir no esta en la tabla, se busca sobre la ultima columna mostrada.
        If vRs_Datos.Columns.Contains(_Campo_Coincidir) Then
            vCampo_Coincidir = _Campo_Coincidir
        Else
            vCampo_Coincidir = vColumnas(vColumnas.Length - 1)
        End If

        Grid_Registros.AutoGenerateColumns = False
        Grid_Registros.Columns.Clear()
        Dim _Ultima As DataGridViewTextBoxColumn = Nothing
        For i As Integer = 0 To vColumnas.Length - 1
            Dim _Columna As New DataGridViewTextBoxColumn
            _Columna.Name = vColumnas(i)
            _Columna.DataPropertyName = vColumnas(i)
            If vRs_Datos.Columns.Contains(vColumnas(i)) Then _Columna.ValueType = vRs_Datos.Columns(vColumnas(i)).DataType
            _Columna.HeaderText = vEncabezados(i)
            _Columna.Visible = (vEncabezados(i) <> "")
            _Columna.Width = _Ancho_Columna
            Grid_Registros.Columns.Add(_Columna)
            If _Columna.Visible Then _Ultima = _Columna
        Next
        If Not IsNothing(_Ultima) Then _Ultima.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

        vRs_Datos.DefaultView.RowFilter = ""
        Grid_Registros.DataSource = vRs_Datos.DefaultView
    End Sub

    ''' <summary>
    ''' Configura la lista con una lista de textos, mostrada en una sola columna (_Columnas(0)).
    ''' </summary>
    Public Sub _Configurar(ByVal _Titulo As String, ByVal _Lista() As String, ByVal _Columnas() As String, ByVal _Encabezados() As String, _
                           ByVal _Ancho As Integer, ByVal _Alto As Integer, ByVal _Ancho_Columna As Integer, _
                           Optional ByVal _Coincidir As Boolean = True)
        Dim _Tabla As New DataTable
        _Tabla.Columns.Add(_Columnas(0), GetType(String))
        For Each _Valor As String In _Lista
            _Tabla.Rows.Add(_Valor)
        Next
        _Configurar(_Titulo, _Tabla, _Columnas, _Encabezados, _Columnas(0), _Ancho, _Alto, _Ancho_Columna, _Coincidir)
    End Sub

    ''' <summary>
    ''' Configura la lista con los registros que regresa un procedimiento almacenado.
    ''' </summary>
    Public Sub _Configurar(ByVal _Titulo As String, ByVal _Procedimiento As String, ByVal _Parametros() As Procedimientos.strucParametros, _
                           ByVal _Columnas() As String, ByVal _Encabezados() As String, ByVal _Campo_Coincidir As String, _
                           ByVal _Ancho As Integer, ByVal _Alto As Integer, ByVal _Ancho_Columna As Integer, _
                           Optional ByVal _Coincidir As Boolean = True)
        Dim vProcedimientos As New Procedimientos
        Dim _Tabla As New DataTable

        vProcedimientos._Obtener_Datos(_Tabla, _Conexion, _Procedimiento, _Parametros, True, Nothing)
        If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, _Titulo)
        End If
        _Configurar(_Titulo, _Tabla, _Columnas, _Encabezados, _Campo_Coincidir, _Ancho, _Alto, _Ancho_Columna, _Coincidir)
        vProcedimientos = Nothing
    End Sub

    Private Sub frmBusquedas_Combos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        _Ok = False
        _Ok_Agregar_Registro = False
        cmdAgregar.Visible = _Agregar_Registro
    End Sub

    Private Sub frmBusquedas_Combos_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If txtBuscar.Visible Then txtBuscar.Focus() Else Grid_Registros.Focus()
    End Sub

    Private Sub frmBusquedas_Combos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyData = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' Filtra la lista: con chkCoincidir el texto puede estar en cualquier parte de la columna; sin el,
    ''' la columna debe empezar con el texto.
    ''' </summary>
    Private Sub _Aplicar_Filtro()
        If IsNothing(vRs_Datos) Then Exit Sub
        Dim _Texto As String = txtBuscar.Text.Trim.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]")
        If _Texto = "" Then
            vRs_Datos.DefaultView.RowFilter = ""
        ElseIf chkCoincidir.Checked Then
            vRs_Datos.DefaultView.RowFilter = "CONVERT([" & vCampo_Coincidir & "], 'System.String') LIKE '%" & _Texto & "%'"
        Else
            vRs_Datos.DefaultView.RowFilter = "CONVERT([" & vCampo_Coincidir & "], 'System.String') LIKE '" & _Texto & "%'"
        End If
    End Sub

    Private Sub txtBuscar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuscar.TextChanged
        _Aplicar_Filtro()
    End Sub

    Private Sub chkCoincidir_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCoincidir.CheckedChanged
        _Aplicar_Filtro()
    End Sub

    Private Sub txtBuscar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBuscar.KeyDown
        If e.KeyData = Keys.Enter Then
            _Seleccionar()
        ElseIf e.KeyData = Keys.Down Then
            Grid_Registros.Focus()
        End If
    End Sub

    Private Sub Grid_Registros_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid_Registros.KeyDown
        If e.KeyData = Keys.Enter Then
            e.Handled = True
            _Seleccionar()
        End If
    End Sub

    Private Sub Grid_Registros_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid_Registros.CellDoubleClick
        If e.RowIndex > -1 Then _Seleccionar()
    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        _Seleccionar()
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        _Ok_Agregar_Registro = True
        Me.Close()
    End Sub

    Private Sub cmdExportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExportar.Click
        If Grid_Registros.Rows.Count > 0 Then
            Dim _Data_Grid As New NorveLor.Data_Grid
            _Data_Grid._Exportar_A_Excel(Grid_Registros, Me.Text, Me)
            _Data_Grid = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Toma el registro actual (o el unico que quedo en la lista) y copia sus columnas al arreglo de
    ''' encabezados. Cerrada desde ShowDialog la ventana no se destruye: el llamador lee _Ok y los valores.
    ''' </summary>
    Private Sub _Seleccionar()
        Dim _Fila As DataRowView = Nothing
        If Not IsNothing(Grid_Registros.CurrentRow) Then
            _Fila = CType(Grid_Registros.CurrentRow.DataBoundItem, DataRowView)
        ElseIf vRs_Datos.DefaultView.Count = 1 Then
            _Fila = vRs_Datos.DefaultView(0)
        End If
        If IsNothing(_Fila) Then Exit Sub

        For i As Integer = 0 To vColumnas.Length - 1
            vEncabezados(i) = _Fila(vColumnas(i)).ToString
        Next
        _Ok = True
        Me.Close()
    End Sub
End Class
