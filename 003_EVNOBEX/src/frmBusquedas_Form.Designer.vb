<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBusquedas_Form
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.txtNo_Veces = New System.Windows.Forms.NumericUpDown
    Me.TabControl2 = New System.Windows.Forms.TabControl
    Me.tbFiltros = New System.Windows.Forms.TabPage
    Me.lstFiltros = New System.Windows.Forms.ListBox
    Me.tbColumnas = New System.Windows.Forms.TabPage
    Me.chkCampos = New System.Windows.Forms.CheckedListBox
    Me.chkMostrar_Todos = New System.Windows.Forms.CheckBox
    Me.cmdAyuda = New System.Windows.Forms.Button
    Me.cmdEliminar_Filtro = New System.Windows.Forms.Button
    Me.cmdVista_Preliminar = New System.Windows.Forms.Button
    Me.cmdSeleccionar_Registro = New System.Windows.Forms.Button
    Me.cmdImprimir_Registro = New System.Windows.Forms.Button
    Me.cmdAgregar_Filtro = New System.Windows.Forms.Button
    Me.cboValores = New JaltaRix.ComboBox(Me.components)
    Me.cmdExportar_Registro = New System.Windows.Forms.Button
    Me.cboOperadores = New JaltaRix.ComboBox(Me.components)
    Me.cboCampos = New JaltaRix.ComboBox(Me.components)
    Me.TabControl1 = New System.Windows.Forms.TabControl
    Me.TabPage1 = New System.Windows.Forms.TabPage
    Me.Grid_Registros = New System.Windows.Forms.DataGridView
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
    Me.tsRegistros_Encontrados = New System.Windows.Forms.ToolStripStatusLabel
    Me.tsBarra_Progreso = New System.Windows.Forms.ToolStripProgressBar
    Me.tsExtras = New System.Windows.Forms.ToolStripStatusLabel
    Me.GroupBox1.SuspendLayout()
    CType(Me.txtNo_Veces, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabControl2.SuspendLayout()
    Me.tbFiltros.SuspendLayout()
    Me.tbColumnas.SuspendLayout()
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    CType(Me.Grid_Registros, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.StatusStrip1.SuspendLayout()
    Me.SuspendLayout()
    '
    'GroupBox1
    '
    Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GroupBox1.Controls.Add(Me.txtNo_Veces)
    Me.GroupBox1.Controls.Add(Me.TabControl2)
    Me.GroupBox1.Controls.Add(Me.chkMostrar_Todos)
    Me.GroupBox1.Controls.Add(Me.cmdAyuda)
    Me.GroupBox1.Controls.Add(Me.cmdEliminar_Filtro)
    Me.GroupBox1.Controls.Add(Me.cmdVista_Preliminar)
    Me.GroupBox1.Controls.Add(Me.cmdSeleccionar_Registro)
    Me.GroupBox1.Controls.Add(Me.cmdImprimir_Registro)
    Me.GroupBox1.Controls.Add(Me.cmdAgregar_Filtro)
    Me.GroupBox1.Controls.Add(Me.cboValores)
    Me.GroupBox1.Controls.Add(Me.cmdExportar_Registro)
    Me.GroupBox1.Controls.Add(Me.cboOperadores)
    Me.GroupBox1.Controls.Add(Me.cboCampos)
    Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
    Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
    Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.GroupBox1.Size = New System.Drawing.Size(831, 137)
    Me.GroupBox1.TabIndex = 0
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "Buscar por:                                   Condición de busqueda"
    '
    'txtNo_Veces
    '
    Me.txtNo_Veces.BackColor = System.Drawing.Color.White
    Me.txtNo_Veces.Enabled = False
    Me.txtNo_Veces.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtNo_Veces.ForeColor = System.Drawing.Color.Black
    Me.txtNo_Veces.Location = New System.Drawing.Point(418, 27)
    Me.txtNo_Veces.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
    Me.txtNo_Veces.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtNo_Veces.Name = "txtNo_Veces"
    Me.txtNo_Veces.ReadOnly = True
    Me.txtNo_Veces.Size = New System.Drawing.Size(53, 23)
    Me.txtNo_Veces.TabIndex = 0
    Me.txtNo_Veces.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    Me.txtNo_Veces.Value = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtNo_Veces.Visible = False
    '
    'TabControl2
    '
    Me.TabControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TabControl2.Controls.Add(Me.tbFiltros)
    Me.TabControl2.Controls.Add(Me.tbColumnas)
    Me.TabControl2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabControl2.Location = New System.Drawing.Point(514, 20)
    Me.TabControl2.Name = "TabControl2"
    Me.TabControl2.SelectedIndex = 0
    Me.TabControl2.Size = New System.Drawing.Size(311, 108)
    Me.TabControl2.TabIndex = 11
    '
    'tbFiltros
    '
    Me.tbFiltros.Controls.Add(Me.lstFiltros)
    Me.tbFiltros.Location = New System.Drawing.Point(4, 22)
    Me.tbFiltros.Name = "tbFiltros"
    Me.tbFiltros.Padding = New System.Windows.Forms.Padding(3)
    Me.tbFiltros.Size = New System.Drawing.Size(303, 82)
    Me.tbFiltros.TabIndex = 1
    Me.tbFiltros.Text = "Filtros de busqueda"
    Me.tbFiltros.UseVisualStyleBackColor = True
    '
    'lstFiltros
    '
    Me.lstFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lstFiltros.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lstFiltros.FormattingEnabled = True
    Me.lstFiltros.ItemHeight = 17
    Me.lstFiltros.Location = New System.Drawing.Point(2, 6)
    Me.lstFiltros.Name = "lstFiltros"
    Me.lstFiltros.Size = New System.Drawing.Size(299, 72)
    Me.lstFiltros.TabIndex = 3
    '
    'tbColumnas
    '
    Me.tbColumnas.Controls.Add(Me.chkCampos)
    Me.tbColumnas.Location = New System.Drawing.Point(4, 22)
    Me.tbColumnas.Name = "tbColumnas"
    Me.tbColumnas.Padding = New System.Windows.Forms.Padding(3)
    Me.tbColumnas.Size = New System.Drawing.Size(303, 82)
    Me.tbColumnas.TabIndex = 0
    Me.tbColumnas.Text = "Columnas visibles para exportar"
    Me.tbColumnas.UseVisualStyleBackColor = True
    '
    'chkCampos
    '
    Me.chkCampos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.chkCampos.CheckOnClick = True
    Me.chkCampos.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chkCampos.FormattingEnabled = True
    Me.chkCampos.Location = New System.Drawing.Point(2, 6)
    Me.chkCampos.MultiColumn = True
    Me.chkCampos.Name = "chkCampos"
    Me.chkCampos.Size = New System.Drawing.Size(299, 72)
    Me.chkCampos.TabIndex = 8
    '
    'chkMostrar_Todos
    '
    Me.chkMostrar_Todos.AutoSize = True
    Me.chkMostrar_Todos.BackColor = System.Drawing.SystemColors.ControlLight
    Me.chkMostrar_Todos.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.chkMostrar_Todos.Location = New System.Drawing.Point(412, 19)
    Me.chkMostrar_Todos.Name = "chkMostrar_Todos"
    Me.chkMostrar_Todos.Size = New System.Drawing.Size(100, 17)
    Me.chkMostrar_Todos.TabIndex = 9
    Me.chkMostrar_Todos.Text = "Seleccionar"
    Me.chkMostrar_Todos.UseVisualStyleBackColor = False
    Me.chkMostrar_Todos.Visible = False
    '
    'cmdAyuda
    '
    Me.cmdAyuda.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdAyuda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.cmdAyuda.Location = New System.Drawing.Point(474, 20)
    Me.cmdAyuda.Name = "cmdAyuda"
    Me.cmdAyuda.Size = New System.Drawing.Size(25, 25)
    Me.cmdAyuda.TabIndex = 9
    Me.cmdAyuda.Text = "?"
    Me.cmdAyuda.UseVisualStyleBackColor = True
    '
    'cmdEliminar_Filtro
    '
    Me.cmdEliminar_Filtro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdEliminar_Filtro.Image = My.Resources.Resources.Menos_16
    Me.cmdEliminar_Filtro.Location = New System.Drawing.Point(372, 21)
    Me.cmdEliminar_Filtro.Name = "cmdEliminar_Filtro"
    Me.cmdEliminar_Filtro.Size = New System.Drawing.Size(30, 25)
    Me.cmdEliminar_Filtro.TabIndex = 7
    Me.cmdEliminar_Filtro.UseVisualStyleBackColor = True
    '
    'cmdVista_Preliminar
    '
    Me.cmdVista_Preliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdVista_Preliminar.ForeColor = System.Drawing.Color.Navy
    Me.cmdVista_Preliminar.Image = My.Resources.Resources.Vista_Preliminar_16
    Me.cmdVista_Preliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.cmdVista_Preliminar.Location = New System.Drawing.Point(423, 87)
    Me.cmdVista_Preliminar.Name = "cmdVista_Preliminar"
    Me.cmdVista_Preliminar.Size = New System.Drawing.Size(76, 43)
    Me.cmdVista_Preliminar.TabIndex = 10
    Me.cmdVista_Preliminar.Text = "Vista Previa"
    Me.cmdVista_Preliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.cmdVista_Preliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.cmdVista_Preliminar.UseVisualStyleBackColor = True
    '
    'cmdSeleccionar_Registro
    '
    Me.cmdSeleccionar_Registro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdSeleccionar_Registro.ForeColor = System.Drawing.Color.Navy
    Me.cmdSeleccionar_Registro.Image = My.Resources.Resources.Lupa_16
    Me.cmdSeleccionar_Registro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.cmdSeleccionar_Registro.Location = New System.Drawing.Point(199, 87)
    Me.cmdSeleccionar_Registro.Name = "cmdSeleccionar_Registro"
    Me.cmdSeleccionar_Registro.Size = New System.Drawing.Size(80, 43)
    Me.cmdSeleccionar_Registro.TabIndex = 6
    Me.cmdSeleccionar_Registro.Text = "Seleccionar"
    Me.cmdSeleccionar_Registro.TextAlign = System.Drawing.ContentAlignment.BottomRight
    Me.cmdSeleccionar_Registro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.cmdSeleccionar_Registro.UseVisualStyleBackColor = True
    '
    'cmdImprimir_Registro
    '
    Me.cmdImprimir_Registro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdImprimir_Registro.ForeColor = System.Drawing.Color.Navy
    Me.cmdImprimir_Registro.Image = My.Resources.Resources.Imprimir_16
    Me.cmdImprimir_Registro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.cmdImprimir_Registro.Location = New System.Drawing.Point(351, 87)
    Me.cmdImprimir_Registro.Name = "cmdImprimir_Registro"
    Me.cmdImprimir_Registro.Size = New System.Drawing.Size(70, 43)
    Me.cmdImprimir_Registro.TabIndex = 7
    Me.cmdImprimir_Registro.Text = "Imprimir  "
    Me.cmdImprimir_Registro.TextAlign = System.Drawing.ContentAlignment.BottomRight
    Me.cmdImprimir_Registro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.cmdImprimir_Registro.UseVisualStyleBackColor = True
    '
    'cmdAgregar_Filtro
    '
    Me.cmdAgregar_Filtro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdAgregar_Filtro.Image = My.Resources.Resources.Mas_16
    Me.cmdAgregar_Filtro.Location = New System.Drawing.Point(342, 21)
    Me.cmdAgregar_Filtro.Name = "cmdAgregar_Filtro"
    Me.cmdAgregar_Filtro.Size = New System.Drawing.Size(30, 25)
    Me.cmdAgregar_Filtro.TabIndex = 4
    Me.cmdAgregar_Filtro.UseVisualStyleBackColor = True
    '
    'cboValores
    '
    Me.cboValores._Fondo_Activo = System.Drawing.Color.White
    Me.cboValores._Fondo_Inactivo = System.Drawing.Color.SteelBlue
    Me.cboValores._Fondo_Seleccionado = System.Drawing.SystemColors.Window
    Me.cboValores._Fuente_Activa = System.Drawing.Color.Black
    Me.cboValores._Fuente_Inactiva = System.Drawing.Color.Black
    Me.cboValores._Fuente_Seleccionada = System.Drawing.Color.Black
    Me.cboValores._Solo_Lectura = False
    Me.cboValores.BackColor = System.Drawing.Color.White
    Me.cboValores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboValores.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboValores.ForeColor = System.Drawing.Color.Black
    Me.cboValores.FormattingEnabled = True
    Me.cboValores.Location = New System.Drawing.Point(199, 55)
    Me.cboValores.MaxDropDownItems = 5
    Me.cboValores.Name = "cboValores"
    Me.cboValores.Size = New System.Drawing.Size(300, 25)
    Me.cboValores.TabIndex = 2
    '
    'cmdExportar_Registro
    '
    Me.cmdExportar_Registro.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmdExportar_Registro.ForeColor = System.Drawing.Color.Navy
    Me.cmdExportar_Registro.Image = My.Resources.Resources.Exportar_16
    Me.cmdExportar_Registro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.cmdExportar_Registro.Location = New System.Drawing.Point(280, 87)
    Me.cmdExportar_Registro.Name = "cmdExportar_Registro"
    Me.cmdExportar_Registro.Size = New System.Drawing.Size(70, 43)
    Me.cmdExportar_Registro.TabIndex = 8
    Me.cmdExportar_Registro.Text = "Exportar  "
    Me.cmdExportar_Registro.TextAlign = System.Drawing.ContentAlignment.BottomRight
    Me.cmdExportar_Registro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.cmdExportar_Registro.UseVisualStyleBackColor = True
    '
    'cboOperadores
    '
    Me.cboOperadores._Fondo_Activo = System.Drawing.Color.White
    Me.cboOperadores._Fondo_Inactivo = System.Drawing.Color.SteelBlue
    Me.cboOperadores._Fondo_Seleccionado = System.Drawing.SystemColors.Window
    Me.cboOperadores._Fuente_Activa = System.Drawing.Color.Black
    Me.cboOperadores._Fuente_Inactiva = System.Drawing.Color.Black
    Me.cboOperadores._Fuente_Seleccionada = System.Drawing.Color.Black
    Me.cboOperadores._Solo_Lectura = False
    Me.cboOperadores.BackColor = System.Drawing.Color.White
    Me.cboOperadores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboOperadores.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboOperadores.ForeColor = System.Drawing.Color.Black
    Me.cboOperadores.FormattingEnabled = True
    Me.cboOperadores.Location = New System.Drawing.Point(199, 21)
    Me.cboOperadores.Name = "cboOperadores"
    Me.cboOperadores.Size = New System.Drawing.Size(139, 25)
    Me.cboOperadores.TabIndex = 1
    '
    'cboCampos
    '
    Me.cboCampos._Fondo_Activo = System.Drawing.Color.White
    Me.cboCampos._Fondo_Inactivo = System.Drawing.Color.SteelBlue
    Me.cboCampos._Fondo_Seleccionado = System.Drawing.SystemColors.Window
    Me.cboCampos._Fuente_Activa = System.Drawing.Color.Black
    Me.cboCampos._Fuente_Inactiva = System.Drawing.Color.Black
    Me.cboCampos._Fuente_Seleccionada = System.Drawing.Color.Black
    Me.cboCampos._Solo_Lectura = False
    Me.cboCampos.BackColor = System.Drawing.Color.White
    Me.cboCampos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
    Me.cboCampos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cboCampos.ForeColor = System.Drawing.Color.Black
    Me.cboCampos.FormattingEnabled = True
    Me.cboCampos.Location = New System.Drawing.Point(6, 21)
    Me.cboCampos.Name = "cboCampos"
    Me.cboCampos.Size = New System.Drawing.Size(189, 124)
    Me.cboCampos.TabIndex = 0
    '
    'TabControl1
    '
    Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TabControl1.ItemSize = New System.Drawing.Size(139, 18)
    Me.TabControl1.Location = New System.Drawing.Point(6, 149)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(833, 335)
    Me.TabControl1.TabIndex = 1
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Me.Grid_Registros)
    Me.TabPage1.Location = New System.Drawing.Point(4, 22)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage1.Size = New System.Drawing.Size(825, 309)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "Registros Encontrados"
    Me.TabPage1.UseVisualStyleBackColor = True
    '
    'Grid_Registros
    '
    Me.Grid_Registros.AllowUserToAddRows = False
    Me.Grid_Registros.AllowUserToDeleteRows = False
    Me.Grid_Registros.AllowUserToResizeRows = False
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Grid_Registros.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.Grid_Registros.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Grid_Registros.BackgroundColor = System.Drawing.Color.WhiteSmoke
    Me.Grid_Registros.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.Grid_Registros.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
    Me.Grid_Registros.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Grid_Registros.Location = New System.Drawing.Point(1, 1)
    Me.Grid_Registros.MultiSelect = False
    Me.Grid_Registros.Name = "Grid_Registros"
    Me.Grid_Registros.ReadOnly = True
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.Grid_Registros.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
    Me.Grid_Registros.RowHeadersVisible = False
    DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Grid_Registros.RowsDefaultCellStyle = DataGridViewCellStyle4
    Me.Grid_Registros.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.Grid_Registros.Size = New System.Drawing.Size(823, 307)
    Me.Grid_Registros.TabIndex = 1
    '
    'StatusStrip1
    '
    Me.StatusStrip1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsRegistros_Encontrados, Me.tsBarra_Progreso, Me.tsExtras})
    Me.StatusStrip1.Location = New System.Drawing.Point(0, 500)
    Me.StatusStrip1.Name = "StatusStrip1"
    Me.StatusStrip1.Size = New System.Drawing.Size(844, 22)
    Me.StatusStrip1.TabIndex = 9
    Me.StatusStrip1.Text = "gdgf"
    '
    'tsRegistros_Encontrados
    '
    Me.tsRegistros_Encontrados.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tsRegistros_Encontrados.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
    Me.tsRegistros_Encontrados.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.tsRegistros_Encontrados.Name = "tsRegistros_Encontrados"
    Me.tsRegistros_Encontrados.Size = New System.Drawing.Size(96, 17)
    Me.tsRegistros_Encontrados.Text = "No. de Registros"
    '
    'tsBarra_Progreso
    '
    Me.tsBarra_Progreso.Name = "tsBarra_Progreso"
    Me.tsBarra_Progreso.Size = New System.Drawing.Size(100, 16)
    Me.tsBarra_Progreso.Style = System.Windows.Forms.ProgressBarStyle.Continuous
    '
    'tsExtras
    '
    Me.tsExtras.Name = "tsExtras"
    Me.tsExtras.Size = New System.Drawing.Size(600, 17)
    Me.tsExtras.Spring = True
    Me.tsExtras.Text = "F5 -> Seleccionar registro"
    Me.tsExtras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'frmBusquedas_Form
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.BackColor = System.Drawing.SystemColors.ControlLight
    Me.ClientSize = New System.Drawing.Size(844, 522)
    Me.Controls.Add(Me.StatusStrip1)
    Me.Controls.Add(Me.TabControl1)
    Me.Controls.Add(Me.GroupBox1)
    Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.KeyPreview = True
    Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    Me.MinimizeBox = False
    Me.Name = "frmBusquedas_Form"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Busquedas"
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    CType(Me.txtNo_Veces, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabControl2.ResumeLayout(False)
    Me.tbFiltros.ResumeLayout(False)
    Me.tbColumnas.ResumeLayout(False)
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    CType(Me.Grid_Registros, System.ComponentModel.ISupportInitialize).EndInit()
    Me.StatusStrip1.ResumeLayout(False)
    Me.StatusStrip1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboValores As JaltaRix.ComboBox
    Friend WithEvents cboOperadores As JaltaRix.ComboBox
    Friend WithEvents cboCampos As JaltaRix.ComboBox
    Friend WithEvents cmdAgregar_Filtro As System.Windows.Forms.Button
    Friend WithEvents lstFiltros As System.Windows.Forms.ListBox
    Friend WithEvents cmdEliminar_Filtro As System.Windows.Forms.Button
    Friend WithEvents chkCampos As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkMostrar_Todos As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Grid_Registros As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSeleccionar_Registro As System.Windows.Forms.Button
    Friend WithEvents cmdImprimir_Registro As System.Windows.Forms.Button
    Friend WithEvents cmdExportar_Registro As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents cmdVista_Preliminar As System.Windows.Forms.Button
    Friend WithEvents txtNo_Veces As System.Windows.Forms.NumericUpDown
    Friend WithEvents tsRegistros_Encontrados As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsBarra_Progreso As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents cmdAyuda As System.Windows.Forms.Button
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents tbColumnas As System.Windows.Forms.TabPage
    Friend WithEvents tbFiltros As System.Windows.Forms.TabPage
    Friend WithEvents tsExtras As System.Windows.Forms.ToolStripStatusLabel
End Class
