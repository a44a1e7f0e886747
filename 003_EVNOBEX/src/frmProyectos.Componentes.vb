Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports NorveLor.NorveLor
Imports CrystalDecisions.CrystalReports.Engine


Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProyectos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtNum_Proyecto = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtId_Proyecto = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtDependencia = New JaltaRix.TextBox(Me.components)
        Me.label55 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtResponsable = New JaltaRix.TextBox(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtTitular = New JaltaRix.TextBox(Me.components)
        Me.Label12 = New System.Windows.Forms.Label
        Me.gbIdentificacion_2 = New System.Windows.Forms.GroupBox
        Me.cmdClonar = New System.Windows.Forms.Button
        Me.cmdSubfuente_Modificar = New System.Windows.Forms.Button
        Me.Grid_Subfuentes = New System.Windows.Forms.DataGridView
        Me.id_proyecto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.id_subfuente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.num_subfuente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Subfuente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Aportacion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.modifico = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rbModelo_Gestion = New System.Windows.Forms.RadioButton
        Me.rbModelo_Educativo = New System.Windows.Forms.RadioButton
        Me.txtFecha_Final = New System.Windows.Forms.DateTimePicker
        Me.txtFecha_Inicial = New System.Windows.Forms.DateTimePicker
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmdSubfuente_Agregar = New System.Windows.Forms.Button
        Me.txtCosto = New JaltaRix.TextBox(Me.components)
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCorresponsable_Correo = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCorresponsable = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCorresponsable_Cargo = New JaltaRix.TextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtResponsable_Correo = New JaltaRix.TextBox(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtResponsable_Cargo = New JaltaRix.TextBox(Me.components)
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtProyecto = New JaltaRix.TextBox(Me.components)
        Me.cmdSubfuente_Eliminar = New System.Windows.Forms.Button
        Me.chkIdentificacion = New System.Windows.Forms.CheckBox
        Me.txtClave_Presupuestal = New JaltaRix.TextBox(Me.components)
        Me.txtId_Proyecto_Anterior = New JaltaRix.TextBox(Me.components)
        Me.gbIdentificacion_1 = New System.Windows.Forms.GroupBox
        Me.txtAdministrador_Correo = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAdministrador_Cargo = New JaltaRix.TextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAdministrador = New JaltaRix.TextBox(Me.components)
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboSubdependencias = New JaltaRix.ComboBox(Me.components)
        Me.txtTitular_Correo = New JaltaRix.TextBox(Me.components)
        Me.cmdDependencias = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtTitular_Cargo = New JaltaRix.TextBox(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboEstatus = New JaltaRix.ComboBox(Me.components)
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabIdentificacion = New System.Windows.Forms.TabPage
        Me.txtId_Gestion = New JaltaRix.TextBox(Me.components)
        Me.cmdCorreo = New System.Windows.Forms.Button
        Me.cmdResponsable_Asignar = New System.Windows.Forms.Button
        Me.lblClave_Presupuestal = New System.Windows.Forms.Label
        Me.tabAlineaciones = New System.Windows.Forms.TabPage
        Me.chkAlineacion = New System.Windows.Forms.CheckBox
        Me.gbAlineacion_3 = New System.Windows.Forms.GroupBox
        Me.cmdPDI2018_Politica_Eliminar = New System.Windows.Forms.Button
        Me.cmdPDI2018_Politica_Agregar = New System.Windows.Forms.Button
        Me.Grid_PDI2018_Politicas = New System.Windows.Forms.DataGridView
        Me.gbAlineacion_5 = New System.Windows.Forms.GroupBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.gbAlineacion_2 = New System.Windows.Forms.GroupBox
        Me.cmdPDI2018_Objetivo_Eliminar = New System.Windows.Forms.Button
        Me.cmdPDI2018_Objetivo_Agregar = New System.Windows.Forms.Button
        Me.Grid_PDI2018_Objetivos = New System.Windows.Forms.DataGridView
        Me.gbAlineacion_1 = New System.Windows.Forms.GroupBox
        Me.cmdPA_2010_Eliminar = New System.Windows.Forms.Button
        Me.cmdPA_2010_Crear = New System.Windows.Forms.Button
        Me.Grid_PA_2010 = New System.Windows.Forms.DataGridView
        Me.gbAlineacion_4 = New System.Windows.Forms.GroupBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.tabJustificacion = New System.Windows.Forms.TabPage
        Me.cmdRegion_Nuevo = New System.Windows.Forms.Button
        Me.cmdRegion_Eliminar = New System.Windows.Forms.Button
        Me.cmdBeneficiario_Eliminar = New System.Windows.Forms.Button
        Me.Grid_Regiones = New System.Windows.Forms.DataGridView
        Me.Label37 = New System.Windows.Forms.Label
        Me.chkJustificacion = New System.Windows.Forms.CheckBox
        Me.txtAntecedentes = New JaltaRix.TextBox(Me.components)
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtSituacion_Actual = New JaltaRix.TextBox(Me.components)
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Grid_Beneficiarios = New System.Windows.Forms.DataGridView
        Me.txtObservaciones = New JaltaRix.TextBox(Me.components)
        Me.txtSituacion_Esperada = New JaltaRix.TextBox(Me.components)
        Me.Label32 = New System.Windows.Forms.Label
        Me.cmdBeneficiario_Modificar = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmdBeneficiario_Nuevo = New System.Windows.Forms.Button
        Me.tabProgramacion_Tecnica = New System.Windows.Forms.TabPage
        Me.txtMetodologia = New JaltaRix.TextBox(Me.components)
        Me.Label36 = New System.Windows.Forms.Label
        Me.chkTecnica = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Grid_Actividades = New System.Windows.Forms.DataGridView
        Me.txtObjetivo_General = New JaltaRix.TextBox(Me.components)
        Me.Grid_ObjetivosEspecificos = New System.Windows.Forms.DataGridView
        Me.Grid_Metas = New System.Windows.Forms.DataGridView
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmdActividad_Modificar = New System.Windows.Forms.Button
        Me.cmdActividad_Eliminar = New System.Windows.Forms.Button
        Me.cmdMeta_Consultar = New System.Windows.Forms.Button
        Me.cmdActividad_Agregar = New System.Windows.Forms.Button
        Me.cmdActividad_Consultar = New System.Windows.Forms.Button
        Me.cmdMeta_Modificar = New System.Windows.Forms.Button
        Me.cmdMeta_Eliminar = New System.Windows.Forms.Button
        Me.cmdMeta_Agregar = New System.Windows.Forms.Button
        Me.cmdObjetivoEsp_Eliminar = New System.Windows.Forms.Button
        Me.cmdObjetivoEsp_Agregar = New System.Windows.Forms.Button
        Me.cmdObjetivoEsp_Modificar = New System.Windows.Forms.Button
        Me.cmdObjetivoEsp_Consultar = New System.Windows.Forms.Button
        Me.tabProgramacion_Presupuestal = New System.Windows.Forms.TabPage
        Me.chkPresupuestal = New System.Windows.Forms.CheckBox
        Me.cboActividades = New JaltaRix.ComboBox(Me.components)
        Me.cboMetas = New JaltaRix.ComboBox(Me.components)
        Me.cboObjetivos_Especificos = New JaltaRix.ComboBox(Me.components)
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtPor_Programar = New JaltaRix.TextBox(Me.components)
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtProgramado = New JaltaRix.TextBox(Me.components)
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtCosto_Total = New JaltaRix.TextBox(Me.components)
        Me.Label41 = New System.Windows.Forms.Label
        Me.Grid_Fuentes_Crono = New System.Windows.Forms.DataGridView
        Me.Grid_Sumas_Crono = New System.Windows.Forms.DataGridView
        Me.Label42 = New System.Windows.Forms.Label
        Me.Grid_Actividad_Crono = New System.Windows.Forms.DataGridView
        Me.Grid_Partidas_Crono = New System.Windows.Forms.DataGridView
        Me.cmdPartidas_Resumen = New System.Windows.Forms.Button
        Me.cmdPartida_Fuente = New System.Windows.Forms.Button
        Me.cmdPartida_Eliminar = New System.Windows.Forms.Button
        Me.cmdPartida_Agregar = New System.Windows.Forms.Button
        Me.cmdActualizar = New System.Windows.Forms.Button
        Me.tabCuerpo = New System.Windows.Forms.TabPage
        Me.cmdAdjunto_Consultar = New System.Windows.Forms.Button
        Me.cmdAdjunto_Modificar = New System.Windows.Forms.Button
        Me.cmdAdjunto_Eliminar = New System.Windows.Forms.Button
        Me.cmdAdjunto_Nuevo = New System.Windows.Forms.Button
        Me.Label39 = New System.Windows.Forms.Label
        Me.Grid_Adjuntos = New System.Windows.Forms.DataGridView
        Me.txtLineas_Generacion = New JaltaRix.TextBox(Me.components)
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtCuerpo_Academico = New JaltaRix.TextBox(Me.components)
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Barra_Estado_Local.SuspendLayout()
        Me.gbIdentificacion_2.SuspendLayout()
        CType(Me.Grid_Subfuentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbIdentificacion_1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabIdentificacion.SuspendLayout()
        Me.tabAlineaciones.SuspendLayout()
        Me.gbAlineacion_3.SuspendLayout()
        CType(Me.Grid_PDI2018_Politicas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAlineacion_5.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAlineacion_2.SuspendLayout()
        CType(Me.Grid_PDI2018_Objetivos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAlineacion_1.SuspendLayout()
        CType(Me.Grid_PA_2010, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAlineacion_4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabJustificacion.SuspendLayout()
        CType(Me.Grid_Regiones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Beneficiarios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProgramacion_Tecnica.SuspendLayout()
        CType(Me.Grid_Actividades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_ObjetivosEspecificos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Metas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProgramacion_Presupuestal.SuspendLayout()
        CType(Me.Grid_Fuentes_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Sumas_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Actividad_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Partidas_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCuerpo.SuspendLayout()
        CType(Me.Grid_Adjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNum_Proyecto
        '
        Me.txtNum_Proyecto._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Proyecto._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Proyecto._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Proyecto._Formato_Numero = ""
        Me.txtNum_Proyecto._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Proyecto._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Proyecto._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Proyecto._Solo_Lectura = False
        Me.txtNum_Proyecto.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtNum_Proyecto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Proyecto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Proyecto.BackColor = System.Drawing.Color.White
        Me.txtNum_Proyecto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Proyecto.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Proyecto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Proyecto.Location = New System.Drawing.Point(19, 16)
        Me.txtNum_Proyecto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Proyecto.MaxLength = 15
        Me.txtNum_Proyecto.Name = "txtNum_Proyecto"
        Me.txtNum_Proyecto.Size = New System.Drawing.Size(147, 23)
        Me.txtNum_Proyecto.TabIndex = 2
        Me.txtNum_Proyecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(16, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 14)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Clave del proyecto"
        '
        'txtId_Proyecto
        '
        Me.txtId_Proyecto._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Proyecto._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Proyecto._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Proyecto._Formato_Numero = ""
        Me.txtId_Proyecto._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Proyecto._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Proyecto._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Proyecto._Solo_Lectura = False
        Me.txtId_Proyecto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtId_Proyecto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Proyecto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Proyecto.BackColor = System.Drawing.Color.White
        Me.txtId_Proyecto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Proyecto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Proyecto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Proyecto.Location = New System.Drawing.Point(465, 16)
        Me.txtId_Proyecto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Proyecto.MaxLength = 20
        Me.txtId_Proyecto.Name = "txtId_Proyecto"
        Me.txtId_Proyecto.Size = New System.Drawing.Size(50, 23)
        Me.txtId_Proyecto.TabIndex = 37
        Me.txtId_Proyecto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Proyecto.Visible = False
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 568)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(794, 24)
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
        Me.txtDependencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDependencia.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDependencia.ForeColor = System.Drawing.Color.Black
        Me.txtDependencia.Location = New System.Drawing.Point(12, 24)
        Me.txtDependencia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDependencia.MaxLength = 200
        Me.txtDependencia.Name = "txtDependencia"
        Me.txtDependencia.Size = New System.Drawing.Size(360, 23)
        Me.txtDependencia.TabIndex = 105
        '
        'label55
        '
        Me.label55.BackColor = System.Drawing.Color.Transparent
        Me.label55.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label55.ForeColor = System.Drawing.Color.Navy
        Me.label55.Location = New System.Drawing.Point(9, 11)
        Me.label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label55.Name = "label55"
        Me.label55.Size = New System.Drawing.Size(92, 13)
        Me.label55.TabIndex = 108
        Me.label55.Text = "Dependencia"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(396, 10)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 13)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "Subdependencia"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(10, 79)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(169, 14)
        Me.Label8.TabIndex = 117
        Me.Label8.Text = "Responsable Técnico"
        '
        'txtResponsable
        '
        Me.txtResponsable._Fondo_Activo = System.Drawing.Color.White
        Me.txtResponsable._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtResponsable._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtResponsable._Formato_Numero = ""
        Me.txtResponsable._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtResponsable._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtResponsable._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtResponsable._Solo_Lectura = False
        Me.txtResponsable.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtResponsable.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtResponsable.BackColor = System.Drawing.Color.White
        Me.txtResponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtResponsable.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResponsable.ForeColor = System.Drawing.Color.Black
        Me.txtResponsable.Location = New System.Drawing.Point(12, 92)
        Me.txtResponsable.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtResponsable.MaxLength = 100
        Me.txtResponsable.Name = "txtResponsable"
        Me.txtResponsable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResponsable.Size = New System.Drawing.Size(300, 23)
        Me.txtResponsable.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(9, 55)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(171, 14)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Titular"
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
        Me.txtTitular.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTitular.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular.ForeColor = System.Drawing.Color.Black
        Me.txtTitular.Location = New System.Drawing.Point(12, 68)
        Me.txtTitular.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular.MaxLength = 100
        Me.txtTitular.Name = "txtTitular"
        Me.txtTitular.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitular.Size = New System.Drawing.Size(360, 23)
        Me.txtTitular.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(10, 18)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(140, 13)
        Me.Label12.TabIndex = 127
        Me.Label12.Text = "Nombre del Proyecto"
        '
        'gbIdentificacion_2
        '
        Me.gbIdentificacion_2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tabIdentificacion.Controls.Add(Me.cmdClonar)
        Me.gbIdentificacion_2.Controls.Add(Me.cmdSubfuente_Modificar)
        Me.gbIdentificacion_2.Controls.Add(Me.Grid_Subfuentes)
        Me.gbIdentificacion_2.Controls.Add(Me.rbModelo_Gestion)
        Me.gbIdentificacion_2.Controls.Add(Me.rbModelo_Educativo)
        Me.gbIdentificacion_2.Controls.Add(Me.txtFecha_Final)
        Me.gbIdentificacion_2.Controls.Add(Me.txtFecha_Inicial)
        Me.gbIdentificacion_2.Controls.Add(Me.Label21)
        Me.gbIdentificacion_2.Controls.Add(Me.Label22)
        Me.gbIdentificacion_2.Controls.Add(Me.Label23)
        Me.gbIdentificacion_2.Controls.Add(Me.cmdSubfuente_Agregar)
        Me.gbIdentificacion_2.Controls.Add(Me.txtCosto)
        Me.gbIdentificacion_2.Controls.Add(Me.Label25)
        Me.gbIdentificacion_2.Controls.Add(Me.Label10)
        Me.gbIdentificacion_2.Controls.Add(Me.txtCorresponsable_Correo)
        Me.gbIdentificacion_2.Controls.Add(Me.Label1)
        Me.gbIdentificacion_2.Controls.Add(Me.txtCorresponsable)
        Me.gbIdentificacion_2.Controls.Add(Me.Label3)
        Me.gbIdentificacion_2.Controls.Add(Me.txtCorresponsable_Cargo)
        Me.gbIdentificacion_2.Controls.Add(Me.Label5)
        Me.gbIdentificacion_2.Controls.Add(Me.txtResponsable_Correo)
        Me.gbIdentificacion_2.Controls.Add(Me.Label18)
        Me.gbIdentificacion_2.Controls.Add(Me.txtResponsable)
        Me.gbIdentificacion_2.Controls.Add(Me.Label8)
        Me.gbIdentificacion_2.Controls.Add(Me.txtResponsable_Cargo)
        Me.gbIdentificacion_2.Controls.Add(Me.Label14)
        Me.gbIdentificacion_2.Controls.Add(Me.txtProyecto)
        Me.gbIdentificacion_2.Controls.Add(Me.Label12)
        Me.gbIdentificacion_2.Controls.Add(Me.cmdSubfuente_Eliminar)
        Me.gbIdentificacion_2.Location = New System.Drawing.Point(6, 223)
        Me.gbIdentificacion_2.Name = "gbIdentificacion_2"
        Me.gbIdentificacion_2.Size = New System.Drawing.Size(771, 307)
        Me.gbIdentificacion_2.TabIndex = 13
        Me.gbIdentificacion_2.TabStop = False
        '
        'cmdClonar
        '
        Me.cmdClonar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClonar.FlatAppearance.BorderSize = 0
        Me.cmdClonar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClonar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClonar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdClonar.Location = New System.Drawing.Point(517, 434)
        Me.cmdClonar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdClonar.Name = "cmdClonar"
        Me.cmdClonar.Size = New System.Drawing.Size(100, 34)
        Me.cmdClonar.TabIndex = 159
        Me.cmdClonar.Text = "Clonar proyecto"
        Me.cmdClonar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdClonar, "Clonar proyecto")
        Me.cmdClonar.UseVisualStyleBackColor = True
        Me.cmdClonar.Visible = False
        '
        'cmdSubfuente_Modificar
        '
        Me.cmdSubfuente_Modificar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubfuente_Modificar.Image = CType(resources.GetObject("cmdSubfuente_Modificar.Image"), System.Drawing.Image)
        Me.cmdSubfuente_Modificar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSubfuente_Modificar.Location = New System.Drawing.Point(466, 264)
        Me.cmdSubfuente_Modificar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSubfuente_Modificar.Name = "cmdSubfuente_Modificar"
        Me.cmdSubfuente_Modificar.Size = New System.Drawing.Size(23, 24)
        Me.cmdSubfuente_Modificar.TabIndex = 156
        Me.cmdSubfuente_Modificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdSubfuente_Modificar, "Modificar fuente de financiamiento")
        Me.cmdSubfuente_Modificar.UseVisualStyleBackColor = True
        Me.cmdSubfuente_Modificar.Visible = False
        '
        'Grid_Subfuentes
        '
        Me.Grid_Subfuentes.AllowUserToAddRows = False
        Me.Grid_Subfuentes.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subfuentes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Subfuentes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Subfuentes.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_Subfuentes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subfuentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Subfuentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subfuentes.ColumnHeadersVisible = False
        Me.Grid_Subfuentes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id_proyecto, Me.id_subfuente, Me.num_subfuente, Me.Subfuente, Me.Aportacion, Me.modifico})
        Me.Grid_Subfuentes.Location = New System.Drawing.Point(13, 226)
        Me.Grid_Subfuentes.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Subfuentes.MultiSelect = False
        Me.Grid_Subfuentes.Name = "Grid_Subfuentes"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subfuentes.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Subfuentes.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subfuentes.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Subfuentes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Subfuentes.Size = New System.Drawing.Size(452, 74)
        Me.Grid_Subfuentes.TabIndex = 154
        '
        'id_proyecto
        '
        Me.id_proyecto.DataPropertyName = "id_proyecto"
        Me.id_proyecto.HeaderText = "id_proyecto"
        Me.id_proyecto.Name = "id_proyecto"
        Me.id_proyecto.Visible = False
        '
        'id_subfuente
        '
        Me.id_subfuente.DataPropertyName = "id_subfuente"
        Me.id_subfuente.HeaderText = "id_subfuente"
        Me.id_subfuente.Name = "id_subfuente"
        Me.id_subfuente.Visible = False
        '
        'num_subfuente
        '
        Me.num_subfuente.DataPropertyName = "num_subfuente"
        Me.num_subfuente.HeaderText = "num_subfuente"
        Me.num_subfuente.Name = "num_subfuente"
        Me.num_subfuente.Visible = False
        '
        'Subfuente
        '
        Me.Subfuente.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Subfuente.DataPropertyName = "Subfuente"
        Me.Subfuente.HeaderText = "SubFuente"
        Me.Subfuente.Name = "Subfuente"
        '
        'Aportacion
        '
        Me.Aportacion.DataPropertyName = "Aportacion"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.Aportacion.DefaultCellStyle = DataGridViewCellStyle5
        Me.Aportacion.HeaderText = "Aportación"
        Me.Aportacion.Name = "Aportacion"
        Me.Aportacion.Width = 101
        '
        'modifico
        '
        Me.modifico.DataPropertyName = "modifico"
        Me.modifico.HeaderText = "modifico"
        Me.modifico.Name = "modifico"
        Me.modifico.Visible = False
        '
        'rbModelo_Gestion
        '
        Me.rbModelo_Gestion.AutoSize = True
        Me.rbModelo_Gestion.Location = New System.Drawing.Point(634, 239)
        Me.rbModelo_Gestion.Name = "rbModelo_Gestion"
        Me.rbModelo_Gestion.Size = New System.Drawing.Size(124, 17)
        Me.rbModelo_Gestion.TabIndex = 28
        Me.rbModelo_Gestion.TabStop = True
        Me.rbModelo_Gestion.Text = "Modelo de Gestión"
        Me.rbModelo_Gestion.UseVisualStyleBackColor = True
        '
        'rbModelo_Educativo
        '
        Me.rbModelo_Educativo.AutoSize = True
        Me.rbModelo_Educativo.Location = New System.Drawing.Point(635, 208)
        Me.rbModelo_Educativo.Name = "rbModelo_Educativo"
        Me.rbModelo_Educativo.Size = New System.Drawing.Size(121, 17)
        Me.rbModelo_Educativo.TabIndex = 27
        Me.rbModelo_Educativo.TabStop = True
        Me.rbModelo_Educativo.Text = " Modelo Educativo"
        Me.rbModelo_Educativo.UseVisualStyleBackColor = True
        '
        'txtFecha_Final
        '
        Me.txtFecha_Final.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha_Final.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtFecha_Final.Location = New System.Drawing.Point(644, 147)
        Me.txtFecha_Final.Name = "txtFecha_Final"
        Me.txtFecha_Final.Size = New System.Drawing.Size(111, 23)
        Me.txtFecha_Final.TabIndex = 26
        '
        'txtFecha_Inicial
        '
        Me.txtFecha_Inicial.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha_Inicial.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txtFecha_Inicial.Location = New System.Drawing.Point(644, 97)
        Me.txtFecha_Inicial.Name = "txtFecha_Inicial"
        Me.txtFecha_Inicial.Size = New System.Drawing.Size(111, 23)
        Me.txtFecha_Inicial.TabIndex = 25
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(641, 82)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 12)
        Me.Label21.TabIndex = 147
        Me.Label21.Text = "Periodo de ejecución"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Navy
        Me.Label22.Location = New System.Drawing.Point(657, 118)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(72, 12)
        Me.Label22.TabIndex = 148
        Me.Label22.Text = "Fecha inicial"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Navy
        Me.Label23.Location = New System.Drawing.Point(658, 168)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(72, 12)
        Me.Label23.TabIndex = 149
        Me.Label23.Text = "Fecha final"
        '
        'cmdSubfuente_Agregar
        '
        Me.cmdSubfuente_Agregar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubfuente_Agregar.Image = CType(resources.GetObject("cmdSubfuente_Agregar.Image"), System.Drawing.Image)
        Me.cmdSubfuente_Agregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSubfuente_Agregar.Location = New System.Drawing.Point(466, 252)
        Me.cmdSubfuente_Agregar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSubfuente_Agregar.Name = "cmdSubfuente_Agregar"
        Me.cmdSubfuente_Agregar.Size = New System.Drawing.Size(23, 24)
        Me.cmdSubfuente_Agregar.TabIndex = 22
        Me.cmdSubfuente_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdSubfuente_Agregar, "Agregar fuente de financiamiento")
        Me.cmdSubfuente_Agregar.UseVisualStyleBackColor = True
        Me.cmdSubfuente_Agregar.Visible = False
        '
        'txtCosto
        '
        Me.txtCosto._Fondo_Activo = System.Drawing.Color.White
        Me.txtCosto._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCosto._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCosto._Formato_Numero = "$###,##0.#0"
        Me.txtCosto._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCosto._Solo_Lectura = False
        Me.txtCosto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCosto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCosto.BackColor = System.Drawing.Color.White
        Me.txtCosto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCosto.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCosto.ForeColor = System.Drawing.Color.Black
        Me.txtCosto.Location = New System.Drawing.Point(511, 261)
        Me.txtCosto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCosto.MaxLength = 12
        Me.txtCosto.Name = "txtCosto"
        Me.txtCosto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCosto.Size = New System.Drawing.Size(103, 23)
        Me.txtCosto.TabIndex = 24
        Me.txtCosto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(522, 247)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 12)
        Me.Label25.TabIndex = 137
        Me.Label25.Text = "Costo autorizado"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(10, 211)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(217, 12)
        Me.Label10.TabIndex = 144
        Me.Label10.Text = "Fondo/Fuente de Financiamiento"
        '
        'txtCorresponsable_Correo
        '
        Me.txtCorresponsable_Correo._Fondo_Activo = System.Drawing.Color.White
        Me.txtCorresponsable_Correo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCorresponsable_Correo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCorresponsable_Correo._Formato_Numero = ""
        Me.txtCorresponsable_Correo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorresponsable_Correo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorresponsable_Correo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCorresponsable_Correo._Solo_Lectura = False
        Me.txtCorresponsable_Correo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCorresponsable_Correo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCorresponsable_Correo.BackColor = System.Drawing.Color.White
        Me.txtCorresponsable_Correo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtCorresponsable_Correo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorresponsable_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtCorresponsable_Correo.Location = New System.Drawing.Point(342, 176)
        Me.txtCorresponsable_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCorresponsable_Correo.MaxLength = 50
        Me.txtCorresponsable_Correo.Name = "txtCorresponsable_Correo"
        Me.txtCorresponsable_Correo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCorresponsable_Correo.Size = New System.Drawing.Size(270, 23)
        Me.txtCorresponsable_Correo.TabIndex = 21
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(339, 164)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 12)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "Correo electrónico (corresponsable)"
        '
        'txtCorresponsable
        '
        Me.txtCorresponsable._Fondo_Activo = System.Drawing.Color.White
        Me.txtCorresponsable._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCorresponsable._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCorresponsable._Formato_Numero = ""
        Me.txtCorresponsable._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorresponsable._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorresponsable._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCorresponsable._Solo_Lectura = False
        Me.txtCorresponsable.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCorresponsable.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCorresponsable.BackColor = System.Drawing.Color.White
        Me.txtCorresponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCorresponsable.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorresponsable.ForeColor = System.Drawing.Color.Black
        Me.txtCorresponsable.Location = New System.Drawing.Point(342, 92)
        Me.txtCorresponsable.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCorresponsable.MaxLength = 100
        Me.txtCorresponsable.Name = "txtCorresponsable"
        Me.txtCorresponsable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCorresponsable.Size = New System.Drawing.Size(270, 23)
        Me.txtCorresponsable.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(340, 79)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 14)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "Corresponsable"
        '
        'txtCorresponsable_Cargo
        '
        Me.txtCorresponsable_Cargo._Fondo_Activo = System.Drawing.Color.White
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
