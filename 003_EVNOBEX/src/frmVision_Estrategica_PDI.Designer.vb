<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVision_Estrategica_PDI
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtAtributo = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtNum_Atributo = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel
        Me.cmdObjetivo_Consultar = New System.Windows.Forms.Button
        Me.cmdObjetivo_Eliminar = New System.Windows.Forms.Button
        Me.cmdObjetivo_Agregar = New System.Windows.Forms.Button
        Me.Grid_Objetivos = New System.Windows.Forms.DataGridView
        Me.txtId_Atributo = New JaltaRix.TextBox(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabObjetivos = New System.Windows.Forms.TabPage
        Me.tabRetos = New System.Windows.Forms.TabPage
        Me.cmdReto_Eliminar = New System.Windows.Forms.Button
        Me.cmdReto_Consultar = New System.Windows.Forms.Button
        Me.cmdReto_Agregar = New System.Windows.Forms.Button
        Me.Grid_Retos = New System.Windows.Forms.DataGridView
        Me.Barra_Estado_Local.SuspendLayout()
        CType(Me.Grid_Objetivos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabObjetivos.SuspendLayout()
        Me.tabRetos.SuspendLayout()
        CType(Me.Grid_Retos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtAtributo
        '
        Me.txtAtributo._Fondo_Activo = System.Drawing.Color.White
        Me.txtAtributo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtAtributo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtAtributo._Formato_Numero = ""
        Me.txtAtributo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAtributo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAtributo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtAtributo._Solo_Lectura = False
        Me.txtAtributo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAtributo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAtributo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtAtributo.BackColor = System.Drawing.Color.White
        Me.txtAtributo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtributo.ForeColor = System.Drawing.Color.Black
        Me.txtAtributo.Location = New System.Drawing.Point(90, 22)
        Me.txtAtributo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAtributo.MaxLength = 200
        Me.txtAtributo.Multiline = True
        Me.txtAtributo.Name = "txtAtributo"
        Me.txtAtributo.Size = New System.Drawing.Size(595, 40)
        Me.txtAtributo.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(87, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 15)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Descripción"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(8, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Atributo"
        '
        'txtNum_Atributo
        '
        Me.txtNum_Atributo._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Atributo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Atributo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Atributo._Formato_Numero = ""
        Me.txtNum_Atributo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Atributo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Atributo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Atributo._Solo_Lectura = False
        Me.txtNum_Atributo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Atributo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Atributo.BackColor = System.Drawing.Color.White
        Me.txtNum_Atributo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Atributo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Atributo.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Atributo.Location = New System.Drawing.Point(10, 22)
        Me.txtNum_Atributo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Atributo.MaxLength = 5
        Me.txtNum_Atributo.Name = "txtNum_Atributo"
        Me.txtNum_Atributo.Size = New System.Drawing.Size(59, 25)
        Me.txtNum_Atributo.TabIndex = 1
        Me.txtNum_Atributo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 448)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(694, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(490, 19)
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
        'cmdObjetivo_Consultar
        '
        Me.cmdObjetivo_Consultar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdObjetivo_Consultar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdObjetivo_Consultar.Image = My.Resources.Resources.Modificar_16
        Me.cmdObjetivo_Consultar.Location = New System.Drawing.Point(611, 318)
        Me.cmdObjetivo_Consultar.Name = "cmdObjetivo_Consultar"
        Me.cmdObjetivo_Consultar.Size = New System.Drawing.Size(26, 25)
        Me.cmdObjetivo_Consultar.TabIndex = 123
        Me.cmdObjetivo_Consultar.UseVisualStyleBackColor = True
        '
        'cmdObjetivo_Eliminar
        '
        Me.cmdObjetivo_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdObjetivo_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdObjetivo_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdObjetivo_Eliminar.Location = New System.Drawing.Point(636, 318)
        Me.cmdObjetivo_Eliminar.Name = "cmdObjetivo_Eliminar"
        Me.cmdObjetivo_Eliminar.Size = New System.Drawing.Size(26, 25)
        Me.cmdObjetivo_Eliminar.TabIndex = 124
        Me.cmdObjetivo_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdObjetivo_Agregar
        '
        Me.cmdObjetivo_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdObjetivo_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdObjetivo_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdObjetivo_Agregar.Location = New System.Drawing.Point(586, 318)
        Me.cmdObjetivo_Agregar.Name = "cmdObjetivo_Agregar"
        Me.cmdObjetivo_Agregar.Size = New System.Drawing.Size(26, 25)
        Me.cmdObjetivo_Agregar.TabIndex = 122
        Me.cmdObjetivo_Agregar.UseVisualStyleBackColor = True
        '
        'Grid_Objetivos
        '
        Me.Grid_Objetivos.AllowUserToAddRows = False
        Me.Grid_Objetivos.AllowUserToDeleteRows = False
        Me.Grid_Objetivos.AllowUserToResizeColumns = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Objetivos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_Objetivos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Objetivos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Objetivos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Objetivos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Objetivos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_Objetivos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Objetivos.Location = New System.Drawing.Point(4, 4)
        Me.Grid_Objetivos.MultiSelect = False
        Me.Grid_Objetivos.Name = "Grid_Objetivos"
        Me.Grid_Objetivos.ReadOnly = True
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Objetivos.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_Objetivos.RowHeadersVisible = False
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Objetivos.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.Grid_Objetivos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Objetivos.Size = New System.Drawing.Size(659, 340)
        Me.Grid_Objetivos.TabIndex = 121
        '
        'txtId_Atributo
        '
        Me.txtId_Atributo._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Atributo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Atributo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Atributo._Formato_Numero = ""
        Me.txtId_Atributo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Atributo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Atributo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Atributo._Solo_Lectura = False
        Me.txtId_Atributo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Atributo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Atributo.BackColor = System.Drawing.Color.White
        Me.txtId_Atributo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Atributo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Atributo.ForeColor = System.Drawing.Color.Black
        Me.txtId_Atributo.Location = New System.Drawing.Point(497, 22)
        Me.txtId_Atributo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Atributo.MaxLength = 5
        Me.txtId_Atributo.Name = "txtId_Atributo"
        Me.txtId_Atributo.Size = New System.Drawing.Size(59, 25)
        Me.txtId_Atributo.TabIndex = 126
        Me.txtId_Atributo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Atributo.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabObjetivos)
        Me.TabControl1.Controls.Add(Me.tabRetos)
        Me.TabControl1.Location = New System.Drawing.Point(10, 69)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(675, 374)
        Me.TabControl1.TabIndex = 127
        '
        'tabObjetivos
        '
        Me.tabObjetivos.Controls.Add(Me.cmdObjetivo_Eliminar)
        Me.tabObjetivos.Controls.Add(Me.cmdObjetivo_Consultar)
        Me.tabObjetivos.Controls.Add(Me.cmdObjetivo_Agregar)
        Me.tabObjetivos.Controls.Add(Me.Grid_Objetivos)
        Me.tabObjetivos.Location = New System.Drawing.Point(4, 22)
        Me.tabObjetivos.Name = "tabObjetivos"
        Me.tabObjetivos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabObjetivos.Size = New System.Drawing.Size(667, 348)
        Me.tabObjetivos.TabIndex = 0
        Me.tabObjetivos.Text = "OBJETIVOS"
        Me.tabObjetivos.UseVisualStyleBackColor = True
        '
        'tabRetos
        '
        Me.tabRetos.Controls.Add(Me.cmdReto_Eliminar)
        Me.tabRetos.Controls.Add(Me.cmdReto_Consultar)
        Me.tabRetos.Controls.Add(Me.cmdReto_Agregar)
        Me.tabRetos.Controls.Add(Me.Grid_Retos)
        Me.tabRetos.Location = New System.Drawing.Point(4, 22)
        Me.tabRetos.Name = "tabRetos"
        Me.tabRetos.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRetos.Size = New System.Drawing.Size(667, 348)
        Me.tabRetos.TabIndex = 1
        Me.tabRetos.Text = "RETOS"
        Me.tabRetos.UseVisualStyleBackColor = True
        '
        'cmdReto_Eliminar
        '
        Me.cmdReto_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReto_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReto_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdReto_Eliminar.Location = New System.Drawing.Point(636, 318)
        Me.cmdReto_Eliminar.Name = "cmdReto_Eliminar"
        Me.cmdReto_Eliminar.Size = New System.Drawing.Size(26, 25)
        Me.cmdReto_Eliminar.TabIndex = 128
        Me.cmdReto_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdReto_Consultar
        '
        Me.cmdReto_Consultar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReto_Consultar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReto_Consultar.Image = My.Resources.Resources.Modificar_16
        Me.cmdReto_Consultar.Location = New System.Drawing.Point(611, 318)
        Me.cmdReto_Consultar.Name = "cmdReto_Consultar"
        Me.cmdReto_Consultar.Size = New System.Drawing.Size(26, 25)
        Me.cmdReto_Consultar.TabIndex = 127
        Me.cmdReto_Consultar.UseVisualStyleBackColor = True
        '
        'cmdReto_Agregar
        '
        Me.cmdReto_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdReto_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReto_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdReto_Agregar.Location = New System.Drawing.Point(586, 318)
        Me.cmdReto_Agregar.Name = "cmdReto_Agregar"
        Me.cmdReto_Agregar.Size = New System.Drawing.Size(26, 25)
        Me.cmdReto_Agregar.TabIndex = 126
        Me.cmdReto_Agregar.UseVisualStyleBackColor = True
        '
        'Grid_Retos
        '
        Me.Grid_Retos.AllowUserToAddRows = False
        Me.Grid_Retos.AllowUserToDeleteRows = False
        Me.Grid_Retos.AllowUserToResizeColumns = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Retos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.Grid_Retos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Retos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Retos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Retos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Retos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.Grid_Retos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Retos.Location = New System.Drawing.Point(4, 4)
        Me.Grid_Retos.MultiSelect = False
        Me.Grid_Retos.Name = "Grid_Retos"
        Me.Grid_Retos.ReadOnly = True
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Retos.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.Grid_Retos.RowHeadersVisible = False
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Retos.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.Grid_Retos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Retos.Size = New System.Drawing.Size(659, 340)
        Me.Grid_Retos.TabIndex = 125
        '
        'frmVision_Estrategica_PDI
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(694, 472)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtId_Atributo)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.txtNum_Atributo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtAtributo)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmVision_Estrategica_PDI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Visión estratégica del Plan de Desarrollo Institucional"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        CType(Me.Grid_Objetivos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabObjetivos.ResumeLayout(False)
        Me.tabRetos.ResumeLayout(False)
        CType(Me.Grid_Retos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAtributo As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Atributo As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmdObjetivo_Consultar As System.Windows.Forms.Button
    Friend WithEvents cmdObjetivo_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdObjetivo_Agregar As System.Windows.Forms.Button
    Friend WithEvents Grid_Objetivos As System.Windows.Forms.DataGridView
    Friend WithEvents txtId_Atributo As JaltaRix.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabObjetivos As System.Windows.Forms.TabPage
    Friend WithEvents tabRetos As System.Windows.Forms.TabPage
    Friend WithEvents cmdReto_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdReto_Consultar As System.Windows.Forms.Button
    Friend WithEvents cmdReto_Agregar As System.Windows.Forms.Button
    Friend WithEvents Grid_Retos As System.Windows.Forms.DataGridView
End Class
