<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVision_Estrategica_PA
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
        Me.txtPrograma = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtId_Programa = New JaltaRix.TextBox(Me.components)
        Me.Grid_Subprogramas = New System.Windows.Forms.DataGridView
        Me.cmdSub_Eliminar = New System.Windows.Forms.Button
        Me.cmdSub_Agregar = New System.Windows.Forms.Button
        Me.txtId_Objetivo_Gral = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtObjetivo_Gral = New JaltaRix.TextBox(Me.components)
        Me.lblPrograma = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboFunciones = New JaltaRix.ComboBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtAtributo = New JaltaRix.TextBox(Me.components)
        Me.cmdSub_Consultar = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblSubprogramas = New System.Windows.Forms.Label
        Me.txtId_Gestion = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local.SuspendLayout()
        CType(Me.Grid_Subprogramas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPrograma
        '
        Me.txtPrograma._Fondo_Activo = System.Drawing.Color.White
        Me.txtPrograma._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtPrograma._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtPrograma._Formato_Numero = ""
        Me.txtPrograma._Fuente_Activa = System.Drawing.Color.Black
        Me.txtPrograma._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtPrograma._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtPrograma._Solo_Lectura = False
        Me.txtPrograma.BackColor = System.Drawing.Color.White
        Me.txtPrograma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrograma.ForeColor = System.Drawing.Color.Black
        Me.txtPrograma.Location = New System.Drawing.Point(59, 30)
        Me.txtPrograma.MaxLength = 100
        Me.txtPrograma.Name = "txtPrograma"
        Me.txtPrograma.Size = New System.Drawing.Size(304, 25)
        Me.txtPrograma.TabIndex = 2
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 498)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(794, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(590, 19)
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
        'txtId_Programa
        '
        Me.txtId_Programa._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Programa._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Programa._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Programa._Formato_Numero = "0"
        Me.txtId_Programa._Fuente_Activa = System.Drawing.Color.Black
        Me.txtId_Programa._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtId_Programa._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Programa._Solo_Lectura = False
        Me.txtId_Programa.BackColor = System.Drawing.Color.White
        Me.txtId_Programa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Programa.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Programa.ForeColor = System.Drawing.Color.Black
        Me.txtId_Programa.Location = New System.Drawing.Point(8, 30)
        Me.txtId_Programa.MaxLength = 2
        Me.txtId_Programa.Name = "txtId_Programa"
        Me.txtId_Programa.Size = New System.Drawing.Size(52, 25)
        Me.txtId_Programa.TabIndex = 1
        Me.txtId_Programa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Grid_Subprogramas
        '
        Me.Grid_Subprogramas.AllowUserToAddRows = False
        Me.Grid_Subprogramas.AllowUserToDeleteRows = False
        Me.Grid_Subprogramas.AllowUserToResizeColumns = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subprogramas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Subprogramas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Grid_Subprogramas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Subprogramas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Subprogramas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subprogramas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Subprogramas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subprogramas.Location = New System.Drawing.Point(8, 257)
        Me.Grid_Subprogramas.MultiSelect = False
        Me.Grid_Subprogramas.Name = "Grid_Subprogramas"
        Me.Grid_Subprogramas.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subprogramas.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Subprogramas.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subprogramas.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Subprogramas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Subprogramas.Size = New System.Drawing.Size(777, 235)
        Me.Grid_Subprogramas.TabIndex = 8
        '
        'cmdSub_Eliminar
        '
        Me.cmdSub_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSub_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdSub_Eliminar.Location = New System.Drawing.Point(757, 464)
        Me.cmdSub_Eliminar.Name = "cmdSub_Eliminar"
        Me.cmdSub_Eliminar.Size = New System.Drawing.Size(26, 25)
        Me.cmdSub_Eliminar.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cmdSub_Eliminar, "Eliminar Sub-Programa")
        Me.cmdSub_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdSub_Agregar
        '
        Me.cmdSub_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSub_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdSub_Agregar.Location = New System.Drawing.Point(707, 464)
        Me.cmdSub_Agregar.Name = "cmdSub_Agregar"
        Me.cmdSub_Agregar.Size = New System.Drawing.Size(26, 25)
        Me.cmdSub_Agregar.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cmdSub_Agregar, "Agregar Sub-Programa")
        Me.cmdSub_Agregar.UseVisualStyleBackColor = True
        '
        'txtId_Objetivo_Gral
        '
        Me.txtId_Objetivo_Gral._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Objetivo_Gral._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Objetivo_Gral._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Objetivo_Gral._Formato_Numero = ""
        Me.txtId_Objetivo_Gral._Fuente_Activa = System.Drawing.Color.Black
        Me.txtId_Objetivo_Gral._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtId_Objetivo_Gral._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Objetivo_Gral._Solo_Lectura = False
        Me.txtId_Objetivo_Gral.BackColor = System.Drawing.Color.White
        Me.txtId_Objetivo_Gral.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Objetivo_Gral.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Objetivo_Gral.ForeColor = System.Drawing.Color.Black
        Me.txtId_Objetivo_Gral.Location = New System.Drawing.Point(9, 144)
        Me.txtId_Objetivo_Gral.MaxLength = 5
        Me.txtId_Objetivo_Gral.Name = "txtId_Objetivo_Gral"
        Me.txtId_Objetivo_Gral.Size = New System.Drawing.Size(51, 25)
        Me.txtId_Objetivo_Gral.TabIndex = 6
        Me.txtId_Objetivo_Gral.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(9, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(776, 15)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "Objetivo General"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtObjetivo_Gral
        '
        Me.txtObjetivo_Gral._Fondo_Activo = System.Drawing.Color.White
        Me.txtObjetivo_Gral._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtObjetivo_Gral._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtObjetivo_Gral._Formato_Numero = ""
        Me.txtObjetivo_Gral._Fuente_Activa = System.Drawing.Color.Black
        Me.txtObjetivo_Gral._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtObjetivo_Gral._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtObjetivo_Gral._Solo_Lectura = False
        Me.txtObjetivo_Gral.BackColor = System.Drawing.Color.White
        Me.txtObjetivo_Gral.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObjetivo_Gral.ForeColor = System.Drawing.Color.Black
        Me.txtObjetivo_Gral.Location = New System.Drawing.Point(59, 144)
        Me.txtObjetivo_Gral.MaxLength = 500
        Me.txtObjetivo_Gral.Multiline = True
        Me.txtObjetivo_Gral.Name = "txtObjetivo_Gral"
        Me.txtObjetivo_Gral.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObjetivo_Gral.Size = New System.Drawing.Size(726, 80)
        Me.txtObjetivo_Gral.TabIndex = 7
        '
        'lblPrograma
        '
        Me.lblPrograma.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPrograma.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrograma.ForeColor = System.Drawing.Color.Navy
        Me.lblPrograma.Location = New System.Drawing.Point(8, 16)
        Me.lblPrograma.Name = "lblPrograma"
        Me.lblPrograma.Size = New System.Drawing.Size(355, 15)
        Me.lblPrograma.TabIndex = 114
        Me.lblPrograma.Text = "PROGRAMA"
        Me.lblPrograma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(416, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(369, 15)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "Funciones"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboFunciones
        '
        Me.cboFunciones._Fondo_Activo = System.Drawing.Color.White
        Me.cboFunciones._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboFunciones._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboFunciones._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFunciones._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFunciones._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboFunciones._Solo_Lectura = False
        Me.cboFunciones.BackColor = System.Drawing.Color.White
        Me.cboFunciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunciones.DropDownWidth = 155
        Me.cboFunciones.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFunciones.ForeColor = System.Drawing.Color.Black
        Me.cboFunciones.FormattingEnabled = True
        Me.cboFunciones.Location = New System.Drawing.Point(416, 30)
        Me.cboFunciones.Name = "cboFunciones"
        Me.cboFunciones.Size = New System.Drawing.Size(369, 25)
        Me.cboFunciones.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(8, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(777, 15)
        Me.Label3.TabIndex = 119
        Me.Label3.Text = "Atributos"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAtributo
        '
        Me.txtAtributo._Fondo_Activo = System.Drawing.Color.White
        Me.txtAtributo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtAtributo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtAtributo._Formato_Numero = ""
        Me.txtAtributo._Fuente_Activa = System.Drawing.Color.Black
        Me.txtAtributo._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtAtributo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtAtributo._Solo_Lectura = False
        Me.txtAtributo.BackColor = System.Drawing.Color.White
        Me.txtAtributo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtributo.ForeColor = System.Drawing.Color.Black
        Me.txtAtributo.Location = New System.Drawing.Point(8, 80)
        Me.txtAtributo.MaxLength = 200
        Me.txtAtributo.Multiline = True
        Me.txtAtributo.Name = "txtAtributo"
        Me.txtAtributo.Size = New System.Drawing.Size(777, 40)
        Me.txtAtributo.TabIndex = 5
        '
        'cmdSub_Consultar
        '
        Me.cmdSub_Consultar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSub_Consultar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSub_Consultar.Image = My.Resources.Resources.Modificar_16
        Me.cmdSub_Consultar.Location = New System.Drawing.Point(732, 464)
        Me.cmdSub_Consultar.Name = "cmdSub_Consultar"
        Me.cmdSub_Consultar.Size = New System.Drawing.Size(26, 25)
        Me.cmdSub_Consultar.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmdSub_Consultar, "Consultar/Modificar Sub-Programa")
        Me.cmdSub_Consultar.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'lblSubprogramas
        '
        Me.lblSubprogramas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubprogramas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSubprogramas.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubprogramas.ForeColor = System.Drawing.Color.Navy
        Me.lblSubprogramas.Location = New System.Drawing.Point(8, 242)
        Me.lblSubprogramas.Name = "lblSubprogramas"
        Me.lblSubprogramas.Size = New System.Drawing.Size(777, 15)
        Me.lblSubprogramas.TabIndex = 120
        Me.lblSubprogramas.Text = "SUBPROGRAMAS"
        Me.lblSubprogramas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtId_Gestion
        '
        Me.txtId_Gestion._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Gestion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Gestion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Gestion._Formato_Numero = "0"
        Me.txtId_Gestion._Fuente_Activa = System.Drawing.Color.Black
        Me.txtId_Gestion._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtId_Gestion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Gestion._Solo_Lectura = False
        Me.txtId_Gestion.BackColor = System.Drawing.Color.White
        Me.txtId_Gestion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Gestion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Gestion.ForeColor = System.Drawing.Color.Black
        Me.txtId_Gestion.Location = New System.Drawing.Point(368, 30)
        Me.txtId_Gestion.MaxLength = 2
        Me.txtId_Gestion.Name = "txtId_Gestion"
        Me.txtId_Gestion.Size = New System.Drawing.Size(38, 25)
        Me.txtId_Gestion.TabIndex = 121
        Me.txtId_Gestion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Gestion.Visible = False
        '
        'frmVision_Estrategica_PA
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 522)
        Me.Controls.Add(Me.txtId_Gestion)
        Me.Controls.Add(Me.lblSubprogramas)
        Me.Controls.Add(Me.cmdSub_Consultar)
        Me.Controls.Add(Me.txtAtributo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboFunciones)
        Me.Controls.Add(Me.lblPrograma)
        Me.Controls.Add(Me.txtId_Objetivo_Gral)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdSub_Eliminar)
        Me.Controls.Add(Me.cmdSub_Agregar)
        Me.Controls.Add(Me.Grid_Subprogramas)
        Me.Controls.Add(Me.txtId_Programa)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.txtPrograma)
        Me.Controls.Add(Me.txtObjetivo_Gral)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmVision_Estrategica_PA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Visión estratégica del Proyecto Académico"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        CType(Me.Grid_Subprogramas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPrograma As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtId_Programa As JaltaRix.TextBox
    Friend WithEvents Grid_Subprogramas As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSub_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdSub_Agregar As System.Windows.Forms.Button
    Friend WithEvents txtId_Objetivo_Gral As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtObjetivo_Gral As JaltaRix.TextBox
    Friend WithEvents lblPrograma As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboFunciones As JaltaRix.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAtributo As JaltaRix.TextBox
    Friend WithEvents cmdSub_Consultar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblSubprogramas As System.Windows.Forms.Label
    Friend WithEvents txtId_Gestion As JaltaRix.TextBox
End Class
