<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Dependencias
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtDependencia = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNum_Dependencia = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtId_Dependencia = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtCuenta = New JaltaRix.TextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdSub_Eliminar = New System.Windows.Forms.Button()
        Me.cmdSub_Agregar = New System.Windows.Forms.Button()
        Me.Grid_Subdependencias = New System.Windows.Forms.DataGridView()
        Me.txtAdministrador_Correo = New JaltaRix.TextBox(Me.components)
        Me.txtAdministrador_Cargo = New JaltaRix.TextBox(Me.components)
        Me.txtTitular_Correo = New JaltaRix.TextBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTitular_Cargo = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAdministrador = New JaltaRix.TextBox(Me.components)
        Me.txtTitular = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmdSub_Consultar = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdFuncion_Agregar = New System.Windows.Forms.Button()
        Me.cmdFuncion_Eliminar = New System.Windows.Forms.Button()
        Me.cmdSubprograma_Agregar = New System.Windows.Forms.Button()
        Me.cmdSubprograma_Eliminar = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTelefonos = New JaltaRix.TextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboDES_EDU = New JaltaRix.ComboBox(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabDatos = New System.Windows.Forms.TabPage()
        Me.tabFunciones = New System.Windows.Forms.TabPage()
        Me.gbSubprogramas = New System.Windows.Forms.GroupBox()
        Me.Grid_Subprogramas = New System.Windows.Forms.DataGridView()
        Me.gbFunciones = New System.Windows.Forms.GroupBox()
        Me.cboFunciones = New System.Windows.Forms.ComboBox()
        Me.Grid_Funciones = New System.Windows.Forms.DataGridView()
        Me.Barra_Estado_Local.SuspendLayout()
        CType(Me.Grid_Subdependencias, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDatos.SuspendLayout()
        Me.tabFunciones.SuspendLayout()
        Me.gbSubprogramas.SuspendLayout()
        CType(Me.Grid_Subprogramas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFunciones.SuspendLayout()
        CType(Me.Grid_Funciones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDependencia
        '
        Me.txtDependencia._Fondo_Activo = System.Drawing.Color.White
        Me.txtDependencia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtDependencia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtDependencia._Formato_Numero = ""
        Me.txtDependencia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDependencia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDependencia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtDependencia._Solo_Lectura = False
        Me.txtDependencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtDependencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDependencia.BackColor = System.Drawing.Color.White
        Me.txtDependencia.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDependencia.ForeColor = System.Drawing.Color.Black
        Me.txtDependencia.Location = New System.Drawing.Point(15, 72)
        Me.txtDependencia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDependencia.MaxLength = 100
        Me.txtDependencia.Multiline = True
        Me.txtDependencia.Name = "txtDependencia"
        Me.txtDependencia.Size = New System.Drawing.Size(492, 40)
        Me.txtDependencia.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(14, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'txtNum_Dependencia
        '
        Me.txtNum_Dependencia._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Dependencia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Dependencia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Dependencia._Formato_Numero = "#####"
        Me.txtNum_Dependencia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Dependencia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Dependencia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Dependencia._Solo_Lectura = False
        Me.txtNum_Dependencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Dependencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Dependencia.BackColor = System.Drawing.Color.White
        Me.txtNum_Dependencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Dependencia.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Dependencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Dependencia.Location = New System.Drawing.Point(15, 24)
        Me.txtNum_Dependencia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Dependencia.MaxLength = 5
        Me.txtNum_Dependencia.Name = "txtNum_Dependencia"
        Me.txtNum_Dependencia.Size = New System.Drawing.Size(70, 26)
        Me.txtNum_Dependencia.TabIndex = 0
        Me.txtNum_Dependencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(13, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Dependencia"
        '
        'txtId_Dependencia
        '
        Me.txtId_Dependencia._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Dependencia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Dependencia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Dependencia._Formato_Numero = ""
        Me.txtId_Dependencia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Dependencia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Dependencia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Dependencia._Solo_Lectura = False
        Me.txtId_Dependencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Dependencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Dependencia.BackColor = System.Drawing.Color.White
        Me.txtId_Dependencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Dependencia.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Dependencia.ForeColor = System.Drawing.Color.Black
        Me.txtId_Dependencia.Location = New System.Drawing.Point(439, 49)
        Me.txtId_Dependencia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Dependencia.MaxLength = 20
        Me.txtId_Dependencia.Name = "txtId_Dependencia"
        Me.txtId_Dependencia.Size = New System.Drawing.Size(45, 22)
        Me.txtId_Dependencia.TabIndex = 37
        Me.txtId_Dependencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Dependencia.Visible = False
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 448)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(546, 24)
        Me.Barra_Estado_Local.TabIndex = 102
        Me.Barra_Estado_Local.Text = "StatusStrip1"
        '
        'tsEstatus
        '
        Me.tsEstatus.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tsEstatus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsEstatus.Name = "tsEstatus"
        Me.tsEstatus.Size = New System.Drawing.Size(53, 19)
        Me.tsEstatus.Text = "tsEstatus"
        Me.tsEstatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsMensajes
        '
        Me.tsMensajes.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsMensajes.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.tsMensajes.Name = "tsMensajes"
        Me.tsMensajes.Size = New System.Drawing.Size(342, 19)
        Me.tsMensajes.Spring = True
        Me.tsMensajes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsNo_Registros
        '
        Me.tsNo_Registros.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsNo_Registros.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsNo_Registros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsNo_Registros.Name = "tsNo_Registros"
        Me.tsNo_Registros.Size = New System.Drawing.Size(89, 19)
        Me.tsNo_Registros.Text = "tsNo_Registros"
        '
        'tsModifico
        '
        Me.tsModifico.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsModifico.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsModifico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsModifico.Name = "tsModifico"
        Me.tsModifico.Size = New System.Drawing.Size(47, 19)
        Me.tsModifico.Text = "000000"
        '
        'txtCuenta
        '
        Me.txtCuenta._Fondo_Activo = System.Drawing.Color.White
        Me.txtCuenta._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCuenta._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCuenta._Formato_Numero = "#####"
        Me.txtCuenta._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCuenta._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCuenta._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCuenta._Solo_Lectura = False
        Me.txtCuenta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCuenta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCuenta.BackColor = System.Drawing.Color.White
        Me.txtCuenta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCuenta.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuenta.ForeColor = System.Drawing.Color.Black
        Me.txtCuenta.Location = New System.Drawing.Point(439, 24)
        Me.txtCuenta.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCuenta.MaxLength = 5
        Me.txtCuenta.Name = "txtCuenta"
        Me.txtCuenta.Size = New System.Drawing.Size(68, 26)
        Me.txtCuenta.TabIndex = 2
        Me.txtCuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(437, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 106
        Me.Label5.Text = "C. Contable"
        '
        'cmdSub_Eliminar
        '
        Me.cmdSub_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdSub_Eliminar.Location = New System.Drawing.Point(479, 370)
        Me.cmdSub_Eliminar.Name = "cmdSub_Eliminar"
        Me.cmdSub_Eliminar.Size = New System.Drawing.Size(27, 25)
        Me.cmdSub_Eliminar.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmdSub_Eliminar, "Eliminar Sub-Dependencia")
        Me.cmdSub_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdSub_Agregar
        '
        Me.cmdSub_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdSub_Agregar.Location = New System.Drawing.Point(427, 370)
        Me.cmdSub_Agregar.Name = "cmdSub_Agregar"
        Me.cmdSub_Agregar.Size = New System.Drawing.Size(27, 25)
        Me.cmdSub_Agregar.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cmdSub_Agregar, "Agregar Sub-Dependencia")
        Me.cmdSub_Agregar.UseVisualStyleBackColor = True
        '
        'Grid_Subdependencias
        '
        Me.Grid_Subdependencias.AllowUserToAddRows = False
        Me.Grid_Subdependencias.AllowUserToDeleteRows = False
        Me.Grid_Subdependencias.AllowUserToResizeColumns = False
        Me.Grid_Subdependencias.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subdependencias.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_Subdependencias.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Subdependencias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subdependencias.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_Subdependencias.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subdependencias.Location = New System.Drawing.Point(15, 262)
        Me.Grid_Subdependencias.MultiSelect = False
        Me.Grid_Subdependencias.Name = "Grid_Subdependencias"
        Me.Grid_Subdependencias.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subdependencias.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_Subdependencias.RowHeadersVisible = False
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subdependencias.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.Grid_Subdependencias.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Subdependencias.Size = New System.Drawing.Size(492, 102)
        Me.Grid_Subdependencias.TabIndex = 14
        '
        'txtAdministrador_Correo
        '
        Me.txtAdministrador_Correo._Fondo_Activo = System.Drawing.Color.White
        Me.txtAdministrador_Correo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtAdministrador_Correo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtAdministrador_Correo._Formato_Numero = ""
        Me.txtAdministrador_Correo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAdministrador_Correo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAdministrador_Correo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtAdministrador_Correo._Solo_Lectura = False
        Me.txtAdministrador_Correo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAdministrador_Correo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtAdministrador_Correo.BackColor = System.Drawing.Color.White
        Me.txtAdministrador_Correo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador_Correo.Location = New System.Drawing.Point(273, 213)
        Me.txtAdministrador_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador_Correo.MaxLength = 50
        Me.txtAdministrador_Correo.Name = "txtAdministrador_Correo"
        Me.txtAdministrador_Correo.Size = New System.Drawing.Size(230, 26)
        Me.txtAdministrador_Correo.TabIndex = 9
        '
        'txtAdministrador_Cargo
        '
        Me.txtAdministrador_Cargo._Fondo_Activo = System.Drawing.Color.White
        Me.txtAdministrador_Cargo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtAdministrador_Cargo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtAdministrador_Cargo._Formato_Numero = ""
        Me.txtAdministrador_Cargo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAdministrador_Cargo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAdministrador_Cargo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtAdministrador_Cargo._Solo_Lectura = False
        Me.txtAdministrador_Cargo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAdministrador_Cargo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtAdministrador_Cargo.BackColor = System.Drawing.Color.White
        Me.txtAdministrador_Cargo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador_Cargo.Location = New System.Drawing.Point(273, 175)
        Me.txtAdministrador_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador_Cargo.MaxLength = 100
        Me.txtAdministrador_Cargo.Name = "txtAdministrador_Cargo"
        Me.txtAdministrador_Cargo.Size = New System.Drawing.Size(230, 26)
        Me.txtAdministrador_Cargo.TabIndex = 8
        '
        'txtTitular_Correo
        '
        Me.txtTitular_Correo._Fondo_Activo = System.Drawing.Color.White
        Me.txtTitular_Correo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtTitular_Correo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtTitular_Correo._Formato_Numero = ""
        Me.txtTitular_Correo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTitular_Correo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTitular_Correo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtTitular_Correo._Solo_Lectura = False
        Me.txtTitular_Correo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTitular_Correo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTitular_Correo.BackColor = System.Drawing.Color.White
        Me.txtTitular_Correo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtTitular_Correo.Location = New System.Drawing.Point(18, 213)
        Me.txtTitular_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular_Correo.MaxLength = 50
        Me.txtTitular_Correo.Name = "txtTitular_Correo"
        Me.txtTitular_Correo.Size = New System.Drawing.Size(230, 26)
        Me.txtTitular_Correo.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(16, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 15)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Correo"
        '
        'txtTitular_Cargo
        '
        Me.txtTitular_Cargo._Fondo_Activo = System.Drawing.Color.White
        Me.txtTitular_Cargo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtTitular_Cargo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtTitular_Cargo._Formato_Numero = ""
        Me.txtTitular_Cargo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTitular_Cargo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTitular_Cargo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtTitular_Cargo._Solo_Lectura = False
        Me.txtTitular_Cargo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTitular_Cargo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTitular_Cargo.BackColor = System.Drawing.Color.White
        Me.txtTitular_Cargo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtTitular_Cargo.Location = New System.Drawing.Point(18, 175)
        Me.txtTitular_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular_Cargo.MaxLength = 100
        Me.txtTitular_Cargo.Name = "txtTitular_Cargo"
        Me.txtTitular_Cargo.Size = New System.Drawing.Size(230, 26)
        Me.txtTitular_Cargo.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Cargo"
        '
        'txtAdministrador
        '
        Me.txtAdministrador._Fondo_Activo = System.Drawing.Color.White
        Me.txtAdministrador._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtAdministrador._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtAdministrador._Formato_Numero = ""
        Me.txtAdministrador._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAdministrador._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAdministrador._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtAdministrador._Solo_Lectura = False
        Me.txtAdministrador.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAdministrador.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtAdministrador.BackColor = System.Drawing.Color.White
        Me.txtAdministrador.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador.Location = New System.Drawing.Point(273, 134)
        Me.txtAdministrador.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador.MaxLength = 100
        Me.txtAdministrador.Name = "txtAdministrador"
        Me.txtAdministrador.Size = New System.Drawing.Size(230, 26)
        Me.txtAdministrador.TabIndex = 7
        '
        'txtTitular
        '
        Me.txtTitular._Fondo_Activo = System.Drawing.Color.White
        Me.txtTitular._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtTitular._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtTitular._Formato_Numero = ""
        Me.txtTitular._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTitular._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTitular._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtTitular._Solo_Lectura = False
        Me.txtTitular.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTitular.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTitular.BackColor = System.Drawing.Color.White
        Me.txtTitular.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular.ForeColor = System.Drawing.Color.Black
        Me.txtTitular.Location = New System.Drawing.Point(18, 134)
        Me.txtTitular.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular.MaxLength = 100
        Me.txtTitular.Name = "txtTitular"
        Me.txtTitular.Size = New System.Drawing.Size(230, 26)
        Me.txtTitular.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 120)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "TITULAR"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(270, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(237, 120)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "ADMINISTRADOR"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(271, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 15)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Correo"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(271, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 15)
        Me.Label9.TabIndex = 129
        Me.Label9.Text = "Cargo"
        '
        'cmdSub_Consultar
        '
        Me.cmdSub_Consultar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Consultar.Image = My.Resources.Resources.Modificar_16
        Me.cmdSub_Consultar.Location = New System.Drawing.Point(453, 370)
        Me.cmdSub_Consultar.Name = "cmdSub_Consultar"
        Me.cmdSub_Consultar.Size = New System.Drawing.Size(26, 25)
        Me.cmdSub_Consultar.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.cmdSub_Consultar, "Consultar/Modifcar Sub-Dependencia")
        Me.cmdSub_Consultar.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'cmdFuncion_Agregar
        '
        Me.cmdFuncion_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFuncion_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFuncion_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdFuncion_Agregar.Location = New System.Drawing.Point(457, 12)
        Me.cmdFuncion_Agregar.Name = "cmdFuncion_Agregar"
        Me.cmdFuncion_Agregar.Size = New System.Drawing.Size(27, 26)
        Me.cmdFuncion_Agregar.TabIndex = 145
        Me.ToolTip1.SetToolTip(Me.cmdFuncion_Agregar, "Agregar Función-Programa")
        Me.cmdFuncion_Agregar.UseVisualStyleBackColor = True
        '
        'cmdFuncion_Eliminar
        '
        Me.cmdFuncion_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFuncion_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFuncion_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdFuncion_Eliminar.Location = New System.Drawing.Point(484, 12)
        Me.cmdFuncion_Eliminar.Name = "cmdFuncion_Eliminar"
        Me.cmdFuncion_Eliminar.Size = New System.Drawing.Size(27, 26)
        Me.cmdFuncion_Eliminar.TabIndex = 146
        Me.ToolTip1.SetToolTip(Me.cmdFuncion_Eliminar, "Eliminar Función-Programa")
        Me.cmdFuncion_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdSubprograma_Agregar
        '
        Me.cmdSubprograma_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSubprograma_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubprograma_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdSubprograma_Agregar.Location = New System.Drawing.Point(456, 8)
        Me.cmdSubprograma_Agregar.Name = "cmdSubprograma_Agregar"
        Me.cmdSubprograma_Agregar.Size = New System.Drawing.Size(27, 26)
        Me.cmdSubprograma_Agregar.TabIndex = 147
        Me.ToolTip1.SetToolTip(Me.cmdSubprograma_Agregar, "Agregar Subprograma")
        Me.cmdSubprograma_Agregar.UseVisualStyleBackColor = True
        '
        'cmdSubprograma_Eliminar
        '
        Me.cmdSubprograma_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSubprograma_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubprograma_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdSubprograma_Eliminar.Location = New System.Drawing.Point(483, 8)
        Me.cmdSubprograma_Eliminar.Name = "cmdSubprograma_Eliminar"
        Me.cmdSubprograma_Eliminar.Size = New System.Drawing.Size(27, 26)
        Me.cmdSubprograma_Eliminar.TabIndex = 148
        Me.ToolTip1.SetToolTip(Me.cmdSubprograma_Eliminar, "Eliminar Subprograma")
        Me.cmdSubprograma_Eliminar.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(14, 250)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 16)
        Me.Label10.TabIndex = 131
        Me.Label10.Text = "Subdependencias"
        '
        'txtTelefonos
        '
        Me.txtTelefonos._Fondo_Activo = System.Drawing.Color.White
        Me.txtTelefonos._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtTelefonos._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtTelefonos._Formato_Numero = ""
        Me.txtTelefonos._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTelefonos._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTelefonos._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtTelefonos._Solo_Lectura = False
        Me.txtTelefonos.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTelefonos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTelefonos.BackColor = System.Drawing.Color.White
        Me.txtTelefonos.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtTelefonos.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefonos.ForeColor = System.Drawing.Color.Black
        Me.txtTelefonos.Location = New System.Drawing.Point(71, 368)
        Me.txtTelefonos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTelefonos.MaxLength = 50
        Me.txtTelefonos.Name = "txtTelefonos"
        Me.txtTelefonos.Size = New System.Drawing.Size(300, 26)
        Me.txtTelefonos.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(12, 370)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 15)
        Me.Label11.TabIndex = 133
        Me.Label11.Text = "Teléfonos:"
        '
        'cboDES_EDU
        '
        Me.cboDES_EDU._Fondo_Activo = System.Drawing.Color.White
        Me.cboDES_EDU._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboDES_EDU._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboDES_EDU._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboDES_EDU._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboDES_EDU._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboDES_EDU._Solo_Lectura = False
        Me.cboDES_EDU.BackColor = System.Drawing.Color.White
        Me.cboDES_EDU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDES_EDU.DropDownWidth = 400
        Me.cboDES_EDU.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDES_EDU.ForeColor = System.Drawing.Color.Black
        Me.cboDES_EDU.FormattingEnabled = True
        Me.cboDES_EDU.Location = New System.Drawing.Point(96, 24)
        Me.cboDES_EDU.Name = "cboDES_EDU"
        Me.cboDES_EDU.Size = New System.Drawing.Size(333, 26)
        Me.cboDES_EDU.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(95, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(198, 13)
        Me.Label22.TabIndex = 135
        Me.Label22.Text = "Pertenece a la DES"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabDatos)
        Me.TabControl1.Controls.Add(Me.tabFunciones)
        Me.TabControl1.Location = New System.Drawing.Point(6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(535, 434)
        Me.TabControl1.TabIndex = 136
        '
        'tabDatos
        '
        Me.tabDatos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabDatos.Controls.Add(Me.txtDependencia)
        Me.tabDatos.Controls.Add(Me.txtCuenta)
        Me.tabDatos.Controls.Add(Me.txtNum_Dependencia)
        Me.tabDatos.Controls.Add(Me.cboDES_EDU)
        Me.tabDatos.Controls.Add(Me.Label22)
        Me.tabDatos.Controls.Add(Me.txtTelefonos)
        Me.tabDatos.Controls.Add(Me.Label2)
        Me.tabDatos.Controls.Add(Me.Label11)
        Me.tabDatos.Controls.Add(Me.cmdSub_Consultar)
        Me.tabDatos.Controls.Add(Me.Label4)
        Me.tabDatos.Controls.Add(Me.txtAdministrador_Correo)
        Me.tabDatos.Controls.Add(Me.txtId_Dependencia)
        Me.tabDatos.Controls.Add(Me.txtAdministrador_Cargo)
        Me.tabDatos.Controls.Add(Me.Label5)
        Me.tabDatos.Controls.Add(Me.Label8)
        Me.tabDatos.Controls.Add(Me.Label9)
        Me.tabDatos.Controls.Add(Me.Grid_Subdependencias)
        Me.tabDatos.Controls.Add(Me.txtTitular_Correo)
        Me.tabDatos.Controls.Add(Me.cmdSub_Agregar)
        Me.tabDatos.Controls.Add(Me.Label7)
        Me.tabDatos.Controls.Add(Me.cmdSub_Eliminar)
        Me.tabDatos.Controls.Add(Me.txtTitular_Cargo)
        Me.tabDatos.Controls.Add(Me.Label3)
        Me.tabDatos.Controls.Add(Me.txtTitular)
        Me.tabDatos.Controls.Add(Me.txtAdministrador)
        Me.tabDatos.Controls.Add(Me.Label1)
        Me.tabDatos.Controls.Add(Me.Label10)
        Me.tabDatos.Controls.Add(Me.Label6)
        Me.tabDatos.Location = New System.Drawing.Point(4, 22)
        Me.tabDatos.Name = "tabDatos"
        Me.tabDatos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDatos.Size = New System.Drawing.Size(527, 408)
        Me.tabDatos.TabIndex = 0
        Me.tabDatos.Text = "Dependencia"
        '
        'tabFunciones
        '
        Me.tabFunciones.Controls.Add(Me.gbSubprogramas)
        Me.tabFunciones.Controls.Add(Me.gbFunciones)
        Me.tabFunciones.Location = New System.Drawing.Point(4, 22)
        Me.tabFunciones.Name = "tabFunciones"
        Me.tabFunciones.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFunciones.Size = New System.Drawing.Size(527, 408)
        Me.tabFunciones.TabIndex = 1
        Me.tabFunciones.Text = "Funciones, programas y subprogramas"
        Me.tabFunciones.UseVisualStyleBackColor = True
        '
        'gbSubprogramas
        '
        Me.gbSubprogramas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbSubprogramas.Controls.Add(Me.cmdSubprograma_Agregar)
        Me.gbSubprogramas.Controls.Add(Me.cmdSubprograma_Eliminar)
        Me.gbSubprogramas.Controls.Add(Me.Grid_Subprogramas)
        Me.gbSubprogramas.Location = New System.Drawing.Point(6, 212)
        Me.gbSubprogramas.Name = "gbSubprogramas"
        Me.gbSubprogramas.Size = New System.Drawing.Size(515, 177)
        Me.gbSubprogramas.TabIndex = 9
        Me.gbSubprogramas.TabStop = False
        Me.gbSubprogramas.Text = "Subprogramas"
        '
        'Grid_Subprogramas
        '
        Me.Grid_Subprogramas.AllowUserToAddRows = False
        Me.Grid_Subprogramas.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subprogramas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Subprogramas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Subprogramas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Subprogramas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Subprogramas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subprogramas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid_Subprogramas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subprogramas.Location = New System.Drawing.Point(4, 14)
        Me.Grid_Subprogramas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Subprogramas.MultiSelect = False
        Me.Grid_Subprogramas.Name = "Grid_Subprogramas"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subprogramas.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_Subprogramas.RowHeadersVisible = False
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subprogramas.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.Grid_Subprogramas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Subprogramas.Size = New System.Drawing.Size(507, 159)
        Me.Grid_Subprogramas.TabIndex = 143
        '
        'gbFunciones
        '
        Me.gbFunciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbFunciones.Controls.Add(Me.cmdFuncion_Agregar)
        Me.gbFunciones.Controls.Add(Me.cmdFuncion_Eliminar)
        Me.gbFunciones.Controls.Add(Me.cboFunciones)
        Me.gbFunciones.Controls.Add(Me.Grid_Funciones)
        Me.gbFunciones.Location = New System.Drawing.Point(6, 6)
        Me.gbFunciones.Name = "gbFunciones"
        Me.gbFunciones.Size = New System.Drawing.Size(515, 200)
        Me.gbFunciones.TabIndex = 8
        Me.gbFunciones.TabStop = False
        Me.gbFunciones.Text = "Funciones y programas"
        '
        'cboFunciones
        '
        Me.cboFunciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunciones.FormattingEnabled = True
        Me.cboFunciones.Location = New System.Drawing.Point(5, 16)
        Me.cboFunciones.Name = "cboFunciones"
        Me.cboFunciones.Size = New System.Drawing.Size(361, 21)
        Me.cboFunciones.TabIndex = 144
        '
        'Grid_Funciones
        '
        Me.Grid_Funciones.AllowUserToAddRows = False
        Me.Grid_Funciones.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Funciones.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.Grid_Funciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Funciones.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Funciones.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Funciones.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Funciones.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_Funciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Funciones.Location = New System.Drawing.Point(4, 39)
        Me.Grid_Funciones.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Funciones.MultiSelect = False
        Me.Grid_Funciones.Name = "Grid_Funciones"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Funciones.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_Funciones.RowHeadersVisible = False
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Funciones.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.Grid_Funciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Funciones.Size = New System.Drawing.Size(507, 155)
        Me.Grid_Funciones.TabIndex = 143
        '
        'frmCat_Dependencias
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(546, 472)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmCat_Dependencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Catálogo de Dependencias"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        CType(Me.Grid_Subdependencias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDatos.ResumeLayout(False)
        Me.tabDatos.PerformLayout()
        Me.tabFunciones.ResumeLayout(False)
        Me.gbSubprogramas.ResumeLayout(False)
        CType(Me.Grid_Subprogramas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFunciones.ResumeLayout(False)
        CType(Me.Grid_Funciones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDependencia As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Dependencia As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtId_Dependencia As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtCuenta As JaltaRix.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdSub_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdSub_Agregar As System.Windows.Forms.Button
    Friend WithEvents Grid_Subdependencias As System.Windows.Forms.DataGridView
    Friend WithEvents txtAdministrador_Correo As JaltaRix.TextBox
    Friend WithEvents txtAdministrador_Cargo As JaltaRix.TextBox
    Friend WithEvents txtTitular_Correo As JaltaRix.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTitular_Cargo As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAdministrador As JaltaRix.TextBox
    Friend WithEvents txtTitular As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdSub_Consultar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTelefonos As JaltaRix.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboDES_EDU As JaltaRix.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabDatos As System.Windows.Forms.TabPage
    Friend WithEvents tabFunciones As System.Windows.Forms.TabPage
    Friend WithEvents gbFunciones As System.Windows.Forms.GroupBox
    Friend WithEvents Grid_Funciones As System.Windows.Forms.DataGridView
    Friend WithEvents gbSubprogramas As System.Windows.Forms.GroupBox
    Friend WithEvents Grid_Subprogramas As System.Windows.Forms.DataGridView
    Friend WithEvents cboFunciones As System.Windows.Forms.ComboBox
    Friend WithEvents cmdFuncion_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdFuncion_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdSubprograma_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdSubprograma_Eliminar As System.Windows.Forms.Button

End Class
