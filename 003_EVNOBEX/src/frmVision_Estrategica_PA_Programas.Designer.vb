<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVision_Estrategica_PA_Programas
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtSubprograma = New JaltaRix.TextBox(Me.components)
        Me.txtId_Subprograma = New JaltaRix.TextBox(Me.components)
        Me.lblSubprograma = New System.Windows.Forms.Label()
        Me.txtId_Programa = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtObjetivo_Especifico = New JaltaRix.TextBox(Me.components)
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.lblDimension = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabSubprograma = New System.Windows.Forms.TabPage()
        Me.tabLineas = New System.Windows.Forms.TabPage()
        Me.cmdLinea_Modificar = New System.Windows.Forms.Button()
        Me.cmdLinea_Eliminar = New System.Windows.Forms.Button()
        Me.cmdLinea_Agregar = New System.Windows.Forms.Button()
        Me.Grid_Lineas = New System.Windows.Forms.DataGridView()
        Me.tabRetos = New System.Windows.Forms.TabPage()
        Me.cmdReto_Modificar = New System.Windows.Forms.Button()
        Me.cmdReto_Eliminar = New System.Windows.Forms.Button()
        Me.cmdReto_Agregar = New System.Windows.Forms.Button()
        Me.Grid_Retos = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Barra_Estado_Local.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabSubprograma.SuspendLayout()
        Me.tabLineas.SuspendLayout()
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRetos.SuspendLayout()
        CType(Me.Grid_Retos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSubprograma
        '
        Me.txtSubprograma._Fondo_Activo = System.Drawing.Color.White
        Me.txtSubprograma._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtSubprograma._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtSubprograma._Formato_Numero = ""
        Me.txtSubprograma._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubprograma._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubprograma._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtSubprograma._Solo_Lectura = False
        Me.txtSubprograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSubprograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSubprograma.BackColor = System.Drawing.Color.White
        Me.txtSubprograma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubprograma.ForeColor = System.Drawing.Color.Black
        Me.txtSubprograma.Location = New System.Drawing.Point(67, 38)
        Me.txtSubprograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSubprograma.MaxLength = 100
        Me.txtSubprograma.Name = "txtSubprograma"
        Me.txtSubprograma.Size = New System.Drawing.Size(479, 25)
        Me.txtSubprograma.TabIndex = 3
        '
        'txtId_Subprograma
        '
        Me.txtId_Subprograma._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Subprograma._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Subprograma._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Subprograma._Formato_Numero = ""
        Me.txtId_Subprograma._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Subprograma._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Subprograma._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Subprograma._Solo_Lectura = False
        Me.txtId_Subprograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Subprograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Subprograma.BackColor = System.Drawing.Color.White
        Me.txtId_Subprograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Subprograma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Subprograma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Subprograma.Location = New System.Drawing.Point(14, 38)
        Me.txtId_Subprograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Subprograma.MaxLength = 5
        Me.txtId_Subprograma.Name = "txtId_Subprograma"
        Me.txtId_Subprograma.Size = New System.Drawing.Size(54, 25)
        Me.txtId_Subprograma.TabIndex = 2
        Me.txtId_Subprograma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSubprograma
        '
        Me.lblSubprograma.BackColor = System.Drawing.Color.Transparent
        Me.lblSubprograma.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubprograma.ForeColor = System.Drawing.Color.Navy
        Me.lblSubprograma.Location = New System.Drawing.Point(12, 23)
        Me.lblSubprograma.Name = "lblSubprograma"
        Me.lblSubprograma.Size = New System.Drawing.Size(83, 15)
        Me.lblSubprograma.TabIndex = 32
        Me.lblSubprograma.Text = "Programa"
        '
        'txtId_Programa
        '
        Me.txtId_Programa._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Programa._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Programa._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Programa._Formato_Numero = ""
        Me.txtId_Programa._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Programa._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Programa._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Programa._Solo_Lectura = False
        Me.txtId_Programa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Programa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Programa.BackColor = System.Drawing.Color.White
        Me.txtId_Programa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Programa.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Programa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Programa.Location = New System.Drawing.Point(535, 8)
        Me.txtId_Programa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Programa.MaxLength = 20
        Me.txtId_Programa.Name = "txtId_Programa"
        Me.txtId_Programa.Size = New System.Drawing.Size(45, 25)
        Me.txtId_Programa.TabIndex = 1
        Me.txtId_Programa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Programa.Visible = False
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 398)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(594, 24)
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(13, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(533, 15)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Objetivo Específico"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtObjetivo_Especifico
        '
        Me.txtObjetivo_Especifico._Fondo_Activo = System.Drawing.Color.White
        Me.txtObjetivo_Especifico._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtObjetivo_Especifico._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtObjetivo_Especifico._Formato_Numero = ""
        Me.txtObjetivo_Especifico._Fuente_Activa = System.Drawing.Color.Black
        Me.txtObjetivo_Especifico._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtObjetivo_Especifico._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtObjetivo_Especifico._Solo_Lectura = False
        Me.txtObjetivo_Especifico.BackColor = System.Drawing.Color.White
        Me.txtObjetivo_Especifico.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObjetivo_Especifico.ForeColor = System.Drawing.Color.Black
        Me.txtObjetivo_Especifico.Location = New System.Drawing.Point(14, 115)
        Me.txtObjetivo_Especifico.MaxLength = 500
        Me.txtObjetivo_Especifico.Multiline = True
        Me.txtObjetivo_Especifico.Name = "txtObjetivo_Especifico"
        Me.txtObjetivo_Especifico.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObjetivo_Especifico.Size = New System.Drawing.Size(532, 115)
        Me.txtObjetivo_Especifico.TabIndex = 6
        '
        'cmdAccion
        '
        Me.cmdAccion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccion.Image = My.Resources.Resources.Guardar_32
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(402, 267)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(73, 55)
        Me.cmdAccion.TabIndex = 7
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Image = My.Resources.Resources.Cancelar_16
        Me.cmdCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(477, 267)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(69, 54)
        Me.cmdCancelar.TabIndex = 8
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'lblDimension
        '
        Me.lblDimension.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDimension.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDimension.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDimension.ForeColor = System.Drawing.Color.Navy
        Me.lblDimension.Location = New System.Drawing.Point(11, 8)
        Me.lblDimension.Name = "lblDimension"
        Me.lblDimension.Size = New System.Drawing.Size(570, 26)
        Me.lblDimension.TabIndex = 116
        Me.lblDimension.Text = "Dimension"
        Me.lblDimension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabSubprograma)
        Me.TabControl1.Controls.Add(Me.tabLineas)
        Me.TabControl1.Controls.Add(Me.tabRetos)
        Me.TabControl1.Location = New System.Drawing.Point(11, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(570, 350)
        Me.TabControl1.TabIndex = 117
        '
        'tabSubprograma
        '
        Me.tabSubprograma.Controls.Add(Me.txtId_Subprograma)
        Me.tabSubprograma.Controls.Add(Me.cmdCancelar)
        Me.tabSubprograma.Controls.Add(Me.cmdAccion)
        Me.tabSubprograma.Controls.Add(Me.txtSubprograma)
        Me.tabSubprograma.Controls.Add(Me.Label3)
        Me.tabSubprograma.Controls.Add(Me.lblSubprograma)
        Me.tabSubprograma.Controls.Add(Me.txtObjetivo_Especifico)
        Me.tabSubprograma.Location = New System.Drawing.Point(4, 22)
        Me.tabSubprograma.Name = "tabSubprograma"
        Me.tabSubprograma.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSubprograma.Size = New System.Drawing.Size(562, 324)
        Me.tabSubprograma.TabIndex = 0
        Me.tabSubprograma.Text = "Programa"
        Me.tabSubprograma.UseVisualStyleBackColor = True
        '
        'tabLineas
        '
        Me.tabLineas.Controls.Add(Me.cmdLinea_Modificar)
        Me.tabLineas.Controls.Add(Me.cmdLinea_Eliminar)
        Me.tabLineas.Controls.Add(Me.cmdLinea_Agregar)
        Me.tabLineas.Controls.Add(Me.Grid_Lineas)
        Me.tabLineas.Location = New System.Drawing.Point(4, 22)
        Me.tabLineas.Name = "tabLineas"
        Me.tabLineas.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLineas.Size = New System.Drawing.Size(562, 324)
        Me.tabLineas.TabIndex = 1
        Me.tabLineas.Text = "Lineas de acción estratégica"
        Me.tabLineas.UseVisualStyleBackColor = True
        '
        'cmdLinea_Modificar
        '
        Me.cmdLinea_Modificar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLinea_Modificar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLinea_Modificar.Image = My.Resources.Resources.Modificar_16
        Me.cmdLinea_Modificar.Location = New System.Drawing.Point(504, 292)
        Me.cmdLinea_Modificar.Name = "cmdLinea_Modificar"
        Me.cmdLinea_Modificar.Size = New System.Drawing.Size(26, 25)
        Me.cmdLinea_Modificar.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.cmdLinea_Modificar, "Modificar Linea de Acción Estratégica")
        Me.cmdLinea_Modificar.UseVisualStyleBackColor = True
        '
        'cmdLinea_Eliminar
        '
        Me.cmdLinea_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLinea_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLinea_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdLinea_Eliminar.Location = New System.Drawing.Point(529, 292)
        Me.cmdLinea_Eliminar.Name = "cmdLinea_Eliminar"
        Me.cmdLinea_Eliminar.Size = New System.Drawing.Size(26, 25)
        Me.cmdLinea_Eliminar.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmdLinea_Eliminar, "Eliminar Linea de Acción Estratégica")
        Me.cmdLinea_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdLinea_Agregar
        '
        Me.cmdLinea_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdLinea_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLinea_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdLinea_Agregar.Location = New System.Drawing.Point(479, 292)
        Me.cmdLinea_Agregar.Name = "cmdLinea_Agregar"
        Me.cmdLinea_Agregar.Size = New System.Drawing.Size(26, 25)
        Me.cmdLinea_Agregar.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.cmdLinea_Agregar, "Agregar Linea de Acción Estratégica")
        Me.cmdLinea_Agregar.UseVisualStyleBackColor = True
        '
        'Grid_Lineas
        '
        Me.Grid_Lineas.AllowUserToAddRows = False
        Me.Grid_Lineas.AllowUserToDeleteRows = False
        Me.Grid_Lineas.AllowUserToResizeColumns = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Lineas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid_Lineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Lineas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Lineas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Lineas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Lineas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_Lineas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Lineas.Location = New System.Drawing.Point(6, 6)
        Me.Grid_Lineas.MultiSelect = False
        Me.Grid_Lineas.Name = "Grid_Lineas"
        Me.Grid_Lineas.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Lineas.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_Lineas.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Lineas.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_Lineas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Lineas.Size = New System.Drawing.Size(550, 312)
        Me.Grid_Lineas.TabIndex = 9
        '
        'tabRetos
        '
        Me.tabRetos.Controls.Add(Me.cmdReto_Modificar)
        Me.tabRetos.Controls.Add(Me.cmdReto_Eliminar)
        Me.tabRetos.Controls.Add(Me.cmdReto_Agregar)
        Me.tabRetos.Controls.Add(Me.Grid_Retos)
        Me.tabRetos.Location = New System.Drawing.Point(4, 22)
        Me.tabRetos.Name = "tabRetos"
        Me.tabRetos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRetos.Size = New System.Drawing.Size(562, 324)
        Me.tabRetos.TabIndex = 2
        Me.tabRetos.Text = "Retos"
        Me.tabRetos.UseVisualStyleBackColor = True
        '
        'cmdReto_Modificar
        '
        Me.cmdReto_Modificar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReto_Modificar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReto_Modificar.Image = My.Resources.Resources.Modificar_16
        Me.cmdReto_Modificar.Location = New System.Drawing.Point(504, 292)
        Me.cmdReto_Modificar.Name = "cmdReto_Modificar"
        Me.cmdReto_Modificar.Size = New System.Drawing.Size(26, 25)
        Me.cmdReto_Modificar.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.cmdReto_Modificar, "Modificar Reto")
        Me.cmdReto_Modificar.UseVisualStyleBackColor = True
        '
        'cmdReto_Eliminar
        '
        Me.cmdReto_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReto_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReto_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdReto_Eliminar.Location = New System.Drawing.Point(529, 292)
        Me.cmdReto_Eliminar.Name = "cmdReto_Eliminar"
        Me.cmdReto_Eliminar.Size = New System.Drawing.Size(26, 25)
        Me.cmdReto_Eliminar.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.cmdReto_Eliminar, "Eliminar Reto")
        Me.cmdReto_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdReto_Agregar
        '
        Me.cmdReto_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReto_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReto_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdReto_Agregar.Location = New System.Drawing.Point(479, 292)
        Me.cmdReto_Agregar.Name = "cmdReto_Agregar"
        Me.cmdReto_Agregar.Size = New System.Drawing.Size(26, 25)
        Me.cmdReto_Agregar.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.cmdReto_Agregar, "Agregar Reto")
        Me.cmdReto_Agregar.UseVisualStyleBackColor = True
        '
        'Grid_Retos
        '
        Me.Grid_Retos.AllowUserToAddRows = False
        Me.Grid_Retos.AllowUserToDeleteRows = False
        Me.Grid_Retos.AllowUserToResizeColumns = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Retos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Retos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Retos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Retos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Retos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Retos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Retos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Retos.Location = New System.Drawing.Point(6, 6)
        Me.Grid_Retos.MultiSelect = False
        Me.Grid_Retos.Name = "Grid_Retos"
        Me.Grid_Retos.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Retos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Retos.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Retos.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Retos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Retos.Size = New System.Drawing.Size(550, 312)
        Me.Grid_Retos.TabIndex = 9
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmVision_Estrategica_PA_Programas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(594, 422)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.txtId_Programa)
        Me.Controls.Add(Me.lblDimension)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmVision_Estrategica_PA_Programas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programas de Visión Estrategica PA"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabSubprograma.ResumeLayout(False)
        Me.tabSubprograma.PerformLayout()
        Me.tabLineas.ResumeLayout(False)
        CType(Me.Grid_Lineas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRetos.ResumeLayout(False)
        CType(Me.Grid_Retos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSubprograma As JaltaRix.TextBox
    Friend WithEvents txtId_Subprograma As JaltaRix.TextBox
    Friend WithEvents lblSubprograma As System.Windows.Forms.Label
    Friend WithEvents txtId_Programa As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtObjetivo_Especifico As JaltaRix.TextBox
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents lblDimension As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabSubprograma As System.Windows.Forms.TabPage
    Friend WithEvents tabLineas As System.Windows.Forms.TabPage
    Friend WithEvents Grid_Lineas As System.Windows.Forms.DataGridView
    Friend WithEvents cmdLinea_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdLinea_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdLinea_Modificar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tabRetos As System.Windows.Forms.TabPage
    Friend WithEvents cmdReto_Modificar As System.Windows.Forms.Button
    Friend WithEvents cmdReto_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdReto_Agregar As System.Windows.Forms.Button
    Friend WithEvents Grid_Retos As System.Windows.Forms.DataGridView
End Class
