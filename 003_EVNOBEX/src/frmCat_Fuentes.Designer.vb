<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Fuentes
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Grid_Subfuentes = New System.Windows.Forms.DataGridView()
        Me.cmdSub_Eliminar = New System.Windows.Forms.Button()
        Me.cmdSub_Agregar = New System.Windows.Forms.Button()
        Me.txtId_Fuente = New JaltaRix.TextBox(Me.components)
        Me.txtNum_Fuente = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFuente = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTipo = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdSub_Consultar = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdPartida_Eliminar = New System.Windows.Forms.Button()
        Me.cmdPartida_Agregar = New System.Windows.Forms.Button()
        Me.Grid_Partidas = New System.Windows.Forms.DataGridView()
        Me.Barra_Estado_Local.SuspendLayout()
        CType(Me.Grid_Subfuentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Partidas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 398)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(544, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(340, 19)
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
        'Grid_Subfuentes
        '
        Me.Grid_Subfuentes.AllowUserToAddRows = False
        Me.Grid_Subfuentes.AllowUserToDeleteRows = False
        Me.Grid_Subfuentes.AllowUserToResizeColumns = False
        Me.Grid_Subfuentes.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subfuentes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Subfuentes.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Subfuentes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subfuentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Subfuentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subfuentes.Location = New System.Drawing.Point(13, 106)
        Me.Grid_Subfuentes.MultiSelect = False
        Me.Grid_Subfuentes.Name = "Grid_Subfuentes"
        Me.Grid_Subfuentes.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subfuentes.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Subfuentes.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subfuentes.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Subfuentes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Subfuentes.Size = New System.Drawing.Size(400, 260)
        Me.Grid_Subfuentes.TabIndex = 5
        '
        'cmdSub_Eliminar
        '
        Me.cmdSub_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdSub_Eliminar.Location = New System.Drawing.Point(385, 367)
        Me.cmdSub_Eliminar.Name = "cmdSub_Eliminar"
        Me.cmdSub_Eliminar.Size = New System.Drawing.Size(28, 25)
        Me.cmdSub_Eliminar.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cmdSub_Eliminar, "Eliminar Fuente de financiamiento")
        Me.cmdSub_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdSub_Agregar
        '
        Me.cmdSub_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdSub_Agregar.Location = New System.Drawing.Point(332, 367)
        Me.cmdSub_Agregar.Name = "cmdSub_Agregar"
        Me.cmdSub_Agregar.Size = New System.Drawing.Size(28, 25)
        Me.cmdSub_Agregar.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmdSub_Agregar, "Agregar Fuente de financiamiento")
        Me.cmdSub_Agregar.UseVisualStyleBackColor = True
        '
        'txtId_Fuente
        '
        Me.txtId_Fuente._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Fuente._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Fuente._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Fuente._Formato_Numero = ""
        Me.txtId_Fuente._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Fuente._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Fuente._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Fuente._Solo_Lectura = False
        Me.txtId_Fuente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Fuente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Fuente.BackColor = System.Drawing.Color.White
        Me.txtId_Fuente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Fuente.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Fuente.ForeColor = System.Drawing.Color.Black
        Me.txtId_Fuente.Location = New System.Drawing.Point(487, 3)
        Me.txtId_Fuente.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Fuente.MaxLength = 20
        Me.txtId_Fuente.Name = "txtId_Fuente"
        Me.txtId_Fuente.Size = New System.Drawing.Size(45, 27)
        Me.txtId_Fuente.TabIndex = 114
        Me.txtId_Fuente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Fuente.Visible = False
        '
        'txtNum_Fuente
        '
        Me.txtNum_Fuente._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Fuente._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Fuente._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Fuente._Formato_Numero = ""
        Me.txtNum_Fuente._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Fuente._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Fuente._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Fuente._Solo_Lectura = False
        Me.txtNum_Fuente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Fuente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Fuente.BackColor = System.Drawing.Color.White
        Me.txtNum_Fuente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Fuente.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Fuente.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Fuente.Location = New System.Drawing.Point(12, 31)
        Me.txtNum_Fuente.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Fuente.MaxLength = 5
        Me.txtNum_Fuente.Name = "txtNum_Fuente"
        Me.txtNum_Fuente.Size = New System.Drawing.Size(65, 25)
        Me.txtNum_Fuente.TabIndex = 2
        Me.txtNum_Fuente.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 113
        Me.Label4.Text = "Fondo"
        '
        'txtFuente
        '
        Me.txtFuente._Fondo_Activo = System.Drawing.Color.White
        Me.txtFuente._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtFuente._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtFuente._Formato_Numero = ""
        Me.txtFuente._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFuente._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFuente._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtFuente._Solo_Lectura = False
        Me.txtFuente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFuente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtFuente.BackColor = System.Drawing.Color.White
        Me.txtFuente.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFuente.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuente.ForeColor = System.Drawing.Color.Black
        Me.txtFuente.Location = New System.Drawing.Point(97, 31)
        Me.txtFuente.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtFuente.MaxLength = 100
        Me.txtFuente.Multiline = True
        Me.txtFuente.Name = "txtFuente"
        Me.txtFuente.Size = New System.Drawing.Size(435, 69)
        Me.txtFuente.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(94, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 14)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "Descripción"
        '
        'txtTipo
        '
        Me.txtTipo._Fondo_Activo = System.Drawing.Color.White
        Me.txtTipo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtTipo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtTipo._Formato_Numero = "###"
        Me.txtTipo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTipo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTipo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtTipo._Solo_Lectura = False
        Me.txtTipo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTipo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTipo.BackColor = System.Drawing.Color.White
        Me.txtTipo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTipo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipo.ForeColor = System.Drawing.Color.Black
        Me.txtTipo.Location = New System.Drawing.Point(13, 75)
        Me.txtTipo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTipo.MaxLength = 3
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.Size = New System.Drawing.Size(64, 25)
        Me.txtTipo.TabIndex = 4
        Me.txtTipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 16)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "Tipo"
        '
        'cmdSub_Consultar
        '
        Me.cmdSub_Consultar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Consultar.Image = My.Resources.Resources.Modificar_16
        Me.cmdSub_Consultar.Location = New System.Drawing.Point(359, 367)
        Me.cmdSub_Consultar.Name = "cmdSub_Consultar"
        Me.cmdSub_Consultar.Size = New System.Drawing.Size(27, 25)
        Me.cmdSub_Consultar.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cmdSub_Consultar, "Consultar/Modificar Fuente de financiamiento")
        Me.cmdSub_Consultar.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'cmdPartida_Eliminar
        '
        Me.cmdPartida_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPartida_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdPartida_Eliminar.Location = New System.Drawing.Point(504, 367)
        Me.cmdPartida_Eliminar.Name = "cmdPartida_Eliminar"
        Me.cmdPartida_Eliminar.Size = New System.Drawing.Size(28, 25)
        Me.cmdPartida_Eliminar.TabIndex = 117
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Eliminar, "Eliminar partida a la fuente")
        Me.cmdPartida_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdPartida_Agregar
        '
        Me.cmdPartida_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPartida_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdPartida_Agregar.Location = New System.Drawing.Point(477, 367)
        Me.cmdPartida_Agregar.Name = "cmdPartida_Agregar"
        Me.cmdPartida_Agregar.Size = New System.Drawing.Size(28, 25)
        Me.cmdPartida_Agregar.TabIndex = 116
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Agregar, "Agregar partida a la fuente")
        Me.cmdPartida_Agregar.UseVisualStyleBackColor = True
        '
        'Grid_Partidas
        '
        Me.Grid_Partidas.AllowUserToAddRows = False
        Me.Grid_Partidas.AllowUserToDeleteRows = False
        Me.Grid_Partidas.AllowUserToResizeColumns = False
        Me.Grid_Partidas.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Partidas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Partidas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Partidas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Partidas.Location = New System.Drawing.Point(419, 106)
        Me.Grid_Partidas.Name = "Grid_Partidas"
        Me.Grid_Partidas.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Partidas.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Partidas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Partidas.Size = New System.Drawing.Size(113, 260)
        Me.Grid_Partidas.TabIndex = 115
        '
        'frmCat_Fuentes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(544, 422)
        Me.Controls.Add(Me.cmdPartida_Eliminar)
        Me.Controls.Add(Me.cmdPartida_Agregar)
        Me.Controls.Add(Me.Grid_Partidas)
        Me.Controls.Add(Me.cmdSub_Consultar)
        Me.Controls.Add(Me.txtId_Fuente)
        Me.Controls.Add(Me.txtNum_Fuente)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtFuente)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTipo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdSub_Eliminar)
        Me.Controls.Add(Me.cmdSub_Agregar)
        Me.Controls.Add(Me.Grid_Subfuentes)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmCat_Fuentes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Catálogo de Fuentes de Financiamiento"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        CType(Me.Grid_Subfuentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Partidas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Grid_Subfuentes As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSub_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdSub_Agregar As System.Windows.Forms.Button
    Friend WithEvents txtId_Fuente As JaltaRix.TextBox
    Friend WithEvents txtNum_Fuente As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFuente As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTipo As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSub_Consultar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid_Partidas As System.Windows.Forms.DataGridView
    Friend WithEvents cmdPartida_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdPartida_Agregar As System.Windows.Forms.Button
End Class
