<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Regiones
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Grid_Municipios = New System.Windows.Forms.DataGridView()
        Me.txtId_Region = New JaltaRix.TextBox(Me.components)
        Me.txtNum_Region = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRegion = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Grid_Localidades = New System.Windows.Forms.DataGridView()
        Me.cmdLocalidades_Consultar = New System.Windows.Forms.Button()
        Me.cmdLocalidades_Eliminar = New System.Windows.Forms.Button()
        Me.cmdLocalidades_Agregar = New System.Windows.Forms.Button()
        Me.cmdMunicipio_Consultar = New System.Windows.Forms.Button()
        Me.cmdMunicipio_Eliminar = New System.Windows.Forms.Button()
        Me.cmdMunicipio_Agregar = New System.Windows.Forms.Button()
        Me.Barra_Estado_Local.SuspendLayout()
        CType(Me.Grid_Municipios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Localidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 448)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(594, 24)
        Me.Barra_Estado_Local.TabIndex = 103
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
        Me.tsMensajes.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsMensajes.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.tsMensajes.Name = "tsMensajes"
        Me.tsMensajes.Size = New System.Drawing.Size(390, 19)
        Me.tsMensajes.Spring = True
        Me.tsMensajes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsNo_Registros
        '
        Me.tsNo_Registros.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsNo_Registros.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsNo_Registros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsNo_Registros.Name = "tsNo_Registros"
        Me.tsNo_Registros.Size = New System.Drawing.Size(89, 19)
        Me.tsNo_Registros.Text = "tsNo_Registros"
        '
        'tsModifico
        '
        Me.tsModifico.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsModifico.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsModifico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsModifico.Name = "tsModifico"
        Me.tsModifico.Size = New System.Drawing.Size(47, 19)
        Me.tsModifico.Text = "000000"
        '
        'Grid_Municipios
        '
        Me.Grid_Municipios.AllowUserToAddRows = False
        Me.Grid_Municipios.AllowUserToDeleteRows = False
        Me.Grid_Municipios.AllowUserToResizeColumns = False
        Me.Grid_Municipios.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Municipios.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Municipios.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Municipios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Municipios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Municipios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Municipios.Location = New System.Drawing.Point(13, 91)
        Me.Grid_Municipios.MultiSelect = False
        Me.Grid_Municipios.Name = "Grid_Municipios"
        Me.Grid_Municipios.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Municipios.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Municipios.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Municipios.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Municipios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Municipios.Size = New System.Drawing.Size(269, 317)
        Me.Grid_Municipios.TabIndex = 5
        '
        'txtId_Region
        '
        Me.txtId_Region._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Region._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Region._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Region._Formato_Numero = ""
        Me.txtId_Region._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Region._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Region._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Region._Solo_Lectura = False
        Me.txtId_Region.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtId_Region.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Region.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Region.BackColor = System.Drawing.Color.White
        Me.txtId_Region.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Region.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Region.ForeColor = System.Drawing.Color.Black
        Me.txtId_Region.Location = New System.Drawing.Point(421, 4)
        Me.txtId_Region.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Region.MaxLength = 20
        Me.txtId_Region.Name = "txtId_Region"
        Me.txtId_Region.Size = New System.Drawing.Size(161, 22)
        Me.txtId_Region.TabIndex = 114
        Me.txtId_Region.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Region.Visible = False
        '
        'txtNum_Region
        '
        Me.txtNum_Region._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Region._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Region._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Region._Formato_Numero = ""
        Me.txtNum_Region._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Region._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Region._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Region._Solo_Lectura = False
        Me.txtNum_Region.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Region.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Region.BackColor = System.Drawing.Color.White
        Me.txtNum_Region.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Region.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Region.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Region.Location = New System.Drawing.Point(12, 31)
        Me.txtNum_Region.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Region.MaxLength = 5
        Me.txtNum_Region.Name = "txtNum_Region"
        Me.txtNum_Region.Size = New System.Drawing.Size(39, 25)
        Me.txtNum_Region.TabIndex = 2
        Me.txtNum_Region.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 113
        Me.Label4.Text = "Num."
        '
        'txtRegion
        '
        Me.txtRegion._Fondo_Activo = System.Drawing.Color.White
        Me.txtRegion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtRegion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtRegion._Formato_Numero = ""
        Me.txtRegion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRegion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtRegion._Solo_Lectura = False
        Me.txtRegion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRegion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtRegion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtRegion.BackColor = System.Drawing.Color.White
        Me.txtRegion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRegion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegion.ForeColor = System.Drawing.Color.Black
        Me.txtRegion.Location = New System.Drawing.Point(72, 31)
        Me.txtRegion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRegion.MaxLength = 50
        Me.txtRegion.Name = "txtRegion"
        Me.txtRegion.Size = New System.Drawing.Size(510, 25)
        Me.txtRegion.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(70, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "Región"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 15)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "Municipios"
        '
        'Grid_Localidades
        '
        Me.Grid_Localidades.AllowUserToAddRows = False
        Me.Grid_Localidades.AllowUserToDeleteRows = False
        Me.Grid_Localidades.AllowUserToResizeColumns = False
        Me.Grid_Localidades.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Localidades.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Localidades.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Localidades.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Localidades.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Localidades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Localidades.Location = New System.Drawing.Point(313, 91)
        Me.Grid_Localidades.MultiSelect = False
        Me.Grid_Localidades.Name = "Grid_Localidades"
        Me.Grid_Localidades.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Localidades.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Localidades.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Localidades.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Localidades.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Localidades.Size = New System.Drawing.Size(269, 312)
        Me.Grid_Localidades.TabIndex = 116
        '
        'cmdLocalidades_Consultar
        '
        Me.cmdLocalidades_Consultar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLocalidades_Consultar.Image = My.Resources.Resources.Modificar_16
        Me.cmdLocalidades_Consultar.Location = New System.Drawing.Point(528, 409)
        Me.cmdLocalidades_Consultar.Name = "cmdLocalidades_Consultar"
        Me.cmdLocalidades_Consultar.Size = New System.Drawing.Size(27, 25)
        Me.cmdLocalidades_Consultar.TabIndex = 118
        Me.ToolTip1.SetToolTip(Me.cmdLocalidades_Consultar, "Consultar/Modificar municipio")
        Me.cmdLocalidades_Consultar.UseVisualStyleBackColor = True
        '
        'cmdLocalidades_Eliminar
        '
        Me.cmdLocalidades_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLocalidades_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdLocalidades_Eliminar.Location = New System.Drawing.Point(554, 409)
        Me.cmdLocalidades_Eliminar.Name = "cmdLocalidades_Eliminar"
        Me.cmdLocalidades_Eliminar.Size = New System.Drawing.Size(28, 25)
        Me.cmdLocalidades_Eliminar.TabIndex = 119
        Me.ToolTip1.SetToolTip(Me.cmdLocalidades_Eliminar, "Eliminar municipio")
        Me.cmdLocalidades_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdLocalidades_Agregar
        '
        Me.cmdLocalidades_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLocalidades_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdLocalidades_Agregar.Location = New System.Drawing.Point(501, 409)
        Me.cmdLocalidades_Agregar.Name = "cmdLocalidades_Agregar"
        Me.cmdLocalidades_Agregar.Size = New System.Drawing.Size(28, 25)
        Me.cmdLocalidades_Agregar.TabIndex = 117
        Me.ToolTip1.SetToolTip(Me.cmdLocalidades_Agregar, "Agregar municipio")
        Me.cmdLocalidades_Agregar.UseVisualStyleBackColor = True
        '
        'cmdMunicipio_Consultar
        '
        Me.cmdMunicipio_Consultar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMunicipio_Consultar.Image = My.Resources.Resources.Modificar_16
        Me.cmdMunicipio_Consultar.Location = New System.Drawing.Point(230, 409)
        Me.cmdMunicipio_Consultar.Name = "cmdMunicipio_Consultar"
        Me.cmdMunicipio_Consultar.Size = New System.Drawing.Size(27, 25)
        Me.cmdMunicipio_Consultar.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cmdMunicipio_Consultar, "Consultar/Modificar municipio")
        Me.cmdMunicipio_Consultar.UseVisualStyleBackColor = True
        '
        'cmdMunicipio_Eliminar
        '
        Me.cmdMunicipio_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMunicipio_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdMunicipio_Eliminar.Location = New System.Drawing.Point(256, 409)
        Me.cmdMunicipio_Eliminar.Name = "cmdMunicipio_Eliminar"
        Me.cmdMunicipio_Eliminar.Size = New System.Drawing.Size(28, 25)
        Me.cmdMunicipio_Eliminar.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cmdMunicipio_Eliminar, "Eliminar municipio")
        Me.cmdMunicipio_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdMunicipio_Agregar
        '
        Me.cmdMunicipio_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMunicipio_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdMunicipio_Agregar.Location = New System.Drawing.Point(203, 409)
        Me.cmdMunicipio_Agregar.Name = "cmdMunicipio_Agregar"
        Me.cmdMunicipio_Agregar.Size = New System.Drawing.Size(28, 25)
        Me.cmdMunicipio_Agregar.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmdMunicipio_Agregar, "Agregar municipio")
        Me.cmdMunicipio_Agregar.UseVisualStyleBackColor = True
        '
        'frmCat_Regiones
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(594, 472)
        Me.Controls.Add(Me.cmdLocalidades_Consultar)
        Me.Controls.Add(Me.cmdLocalidades_Eliminar)
        Me.Controls.Add(Me.cmdLocalidades_Agregar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdMunicipio_Consultar)
        Me.Controls.Add(Me.txtId_Region)
        Me.Controls.Add(Me.txtNum_Region)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtRegion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdMunicipio_Eliminar)
        Me.Controls.Add(Me.cmdMunicipio_Agregar)
        Me.Controls.Add(Me.Grid_Municipios)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.Grid_Localidades)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmCat_Regiones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Catálogo de Regiones"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        CType(Me.Grid_Municipios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Localidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Grid_Municipios As System.Windows.Forms.DataGridView
    Friend WithEvents cmdMunicipio_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdMunicipio_Agregar As System.Windows.Forms.Button
    Friend WithEvents txtId_Region As JaltaRix.TextBox
    Friend WithEvents txtNum_Region As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtRegion As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdMunicipio_Consultar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Grid_Localidades As System.Windows.Forms.DataGridView
    Friend WithEvents cmdLocalidades_Consultar As System.Windows.Forms.Button
    Friend WithEvents cmdLocalidades_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdLocalidades_Agregar As System.Windows.Forms.Button
End Class
