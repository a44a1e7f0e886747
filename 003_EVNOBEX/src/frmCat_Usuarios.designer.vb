<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Usuarios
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCat_Usuarios))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdDependencias = New System.Windows.Forms.Button
        Me.cboDependencias = New JaltaRix.ComboBox(Me.components)
        Me.Label22 = New System.Windows.Forms.Label
        Me.cboTipos_Usuarios = New JaltaRix.ComboBox(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPassword = New JaltaRix.TextBox(Me.components)
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtNick = New JaltaRix.TextBox(Me.components)
        Me.Label20 = New System.Windows.Forms.Label
        Me.cboEstatus = New JaltaRix.ComboBox(Me.components)
        Me.txtFecha_Baja = New JaltaRix.MaskTextBox(Me.components)
        Me.txtFecha_Ingreso = New JaltaRix.MaskTextBox(Me.components)
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtIniciales = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtClave_Usuario = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtId_Usuario = New JaltaRix.MaskTextBox(Me.components)
        Me.txtMaterno = New JaltaRix.TextBox(Me.components)
        Me.txtPaterno = New JaltaRix.TextBox(Me.components)
        Me.txtNombre = New JaltaRix.TextBox(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Fotografia = New System.Windows.Forms.PictureBox
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Barra_Estado_Local.SuspendLayout()
        CType(Me.Fotografia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.cmdDependencias)
        Me.GroupBox5.Controls.Add(Me.cboDependencias)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.cboTipos_Usuarios)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.txtPassword)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.txtNick)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(148, 149)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(353, 144)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Autentificación"
        '
        'cmdDependencias
        '
        Me.cmdDependencias.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDependencias.Image = CType(resources.GetObject("cmdDependencias.Image"), System.Drawing.Image)
        Me.cmdDependencias.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDependencias.Location = New System.Drawing.Point(317, 114)
        Me.cmdDependencias.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdDependencias.Name = "cmdDependencias"
        Me.cmdDependencias.Size = New System.Drawing.Size(25, 24)
        Me.cmdDependencias.TabIndex = 44
        Me.cmdDependencias.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdDependencias, "Buscar Dependencias")
        Me.cmdDependencias.UseVisualStyleBackColor = True
        '
        'cboDependencias
        '
        Me.cboDependencias._Fondo_Activo = System.Drawing.Color.White
        Me.cboDependencias._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboDependencias._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboDependencias._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboDependencias._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboDependencias._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboDependencias._Solo_Lectura = False
        Me.cboDependencias.BackColor = System.Drawing.Color.White
        Me.cboDependencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDependencias.DropDownWidth = 150
        Me.cboDependencias.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDependencias.ForeColor = System.Drawing.Color.Black
        Me.cboDependencias.FormattingEnabled = True
        Me.cboDependencias.Location = New System.Drawing.Point(10, 113)
        Me.cboDependencias.Name = "cboDependencias"
        Me.cboDependencias.Size = New System.Drawing.Size(333, 26)
        Me.cboDependencias.TabIndex = 20
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(10, 101)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(198, 11)
        Me.Label22.TabIndex = 43
        Me.Label22.Text = "Pertenece a la dependencia"
        '
        'cboTipos_Usuarios
        '
        Me.cboTipos_Usuarios._Fondo_Activo = System.Drawing.Color.White
        Me.cboTipos_Usuarios._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboTipos_Usuarios._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboTipos_Usuarios._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipos_Usuarios._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipos_Usuarios._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboTipos_Usuarios._Solo_Lectura = False
        Me.cboTipos_Usuarios.BackColor = System.Drawing.Color.White
        Me.cboTipos_Usuarios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipos_Usuarios.DropDownWidth = 155
        Me.cboTipos_Usuarios.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipos_Usuarios.ForeColor = System.Drawing.Color.Black
        Me.cboTipos_Usuarios.FormattingEnabled = True
        Me.cboTipos_Usuarios.Location = New System.Drawing.Point(96, 71)
        Me.cboTipos_Usuarios.Name = "cboTipos_Usuarios"
        Me.cboTipos_Usuarios.Size = New System.Drawing.Size(247, 26)
        Me.cboTipos_Usuarios.TabIndex = 19
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(10, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 13)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Tipo de Usuario.-"
        '
        'txtPassword
        '
        Me.txtPassword._Fondo_Activo = System.Drawing.Color.White
        Me.txtPassword._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtPassword._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtPassword._Formato_Numero = ""
        Me.txtPassword._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPassword._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPassword._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtPassword._Solo_Lectura = False
        Me.txtPassword.BackColor = System.Drawing.Color.White
        Me.txtPassword.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.ForeColor = System.Drawing.Color.Black
        Me.txtPassword.Location = New System.Drawing.Point(183, 34)
        Me.txtPassword.MaxLength = 25
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(160, 26)
        Me.txtPassword.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(180, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 10)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Contraseña"
        '
        'txtNick
        '
        Me.txtNick._Fondo_Activo = System.Drawing.Color.White
        Me.txtNick._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNick._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNick._Formato_Numero = ""
        Me.txtNick._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNick._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNick._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNick._Solo_Lectura = False
        Me.txtNick.BackColor = System.Drawing.Color.White
        Me.txtNick.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNick.ForeColor = System.Drawing.Color.Black
        Me.txtNick.Location = New System.Drawing.Point(10, 34)
        Me.txtNick.MaxLength = 20
        Me.txtNick.Name = "txtNick"
        Me.txtNick.Size = New System.Drawing.Size(162, 26)
        Me.txtNick.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(9, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(111, 10)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Usuario"
        '
        'cboEstatus
        '
        Me.cboEstatus._Fondo_Activo = System.Drawing.Color.White
        Me.cboEstatus._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboEstatus._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboEstatus._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboEstatus._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboEstatus._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboEstatus._Solo_Lectura = False
        Me.cboEstatus.BackColor = System.Drawing.Color.White
        Me.cboEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstatus.DropDownWidth = 100
        Me.cboEstatus.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEstatus.ForeColor = System.Drawing.Color.Black
        Me.cboEstatus.FormattingEnabled = True
        Me.cboEstatus.Location = New System.Drawing.Point(11, 267)
        Me.cboEstatus.Name = "cboEstatus"
        Me.cboEstatus.Size = New System.Drawing.Size(120, 26)
        Me.cboEstatus.TabIndex = 21
        '
        'txtFecha_Baja
        '
        Me.txtFecha_Baja._Fondo_Activo = System.Drawing.Color.White
        Me.txtFecha_Baja._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtFecha_Baja._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtFecha_Baja._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFecha_Baja._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFecha_Baja._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtFecha_Baja._Solo_Lectura = False
        Me.txtFecha_Baja.BackColor = System.Drawing.Color.White
        Me.txtFecha_Baja.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha_Baja.ForeColor = System.Drawing.Color.Black
        Me.txtFecha_Baja.Location = New System.Drawing.Point(11, 213)
        Me.txtFecha_Baja.Mask = "00/00/0000"
        Me.txtFecha_Baja.Name = "txtFecha_Baja"
        Me.txtFecha_Baja.Size = New System.Drawing.Size(120, 26)
        Me.txtFecha_Baja.TabIndex = 103
        Me.txtFecha_Baja.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFecha_Baja.ValidatingType = GetType(Date)
        '
        'txtFecha_Ingreso
        '
        Me.txtFecha_Ingreso._Fondo_Activo = System.Drawing.Color.White
        Me.txtFecha_Ingreso._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtFecha_Ingreso._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtFecha_Ingreso._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFecha_Ingreso._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFecha_Ingreso._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtFecha_Ingreso._Solo_Lectura = False
        Me.txtFecha_Ingreso.BackColor = System.Drawing.Color.White
        Me.txtFecha_Ingreso.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha_Ingreso.ForeColor = System.Drawing.Color.Black
        Me.txtFecha_Ingreso.Location = New System.Drawing.Point(11, 158)
        Me.txtFecha_Ingreso.Mask = "00/00/0000"
        Me.txtFecha_Ingreso.Name = "txtFecha_Ingreso"
        Me.txtFecha_Ingreso.Size = New System.Drawing.Size(120, 26)
        Me.txtFecha_Ingreso.TabIndex = 102
        Me.txtFecha_Ingreso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtFecha_Ingreso.ValidatingType = GetType(Date)
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(9, 201)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 12)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "Fecha de Baja"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(9, 147)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 12)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "Fecha de alta"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(10, 255)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(87, 10)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "Estatus"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.txtIniciales)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtClave_Usuario)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtId_Usuario)
        Me.GroupBox1.Controls.Add(Me.txtMaterno)
        Me.GroupBox1.Controls.Add(Me.txtPaterno)
        Me.GroupBox1.Controls.Add(Me.txtNombre)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox1.Location = New System.Drawing.Point(148, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(353, 131)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        '
        'txtIniciales
        '
        Me.txtIniciales._Fondo_Activo = System.Drawing.Color.White
        Me.txtIniciales._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtIniciales._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtIniciales._Formato_Numero = ""
        Me.txtIniciales._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIniciales._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIniciales._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtIniciales._Solo_Lectura = False
        Me.txtIniciales.BackColor = System.Drawing.Color.White
        Me.txtIniciales.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIniciales.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIniciales.ForeColor = System.Drawing.Color.Black
        Me.txtIniciales.Location = New System.Drawing.Point(119, 35)
        Me.txtIniciales.MaxLength = 30
        Me.txtIniciales.Name = "txtIniciales"
        Me.txtIniciales.Size = New System.Drawing.Size(53, 26)
        Me.txtIniciales.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(118, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 10)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Iniciales"
        '
        'txtClave_Usuario
        '
        Me.txtClave_Usuario._Fondo_Activo = System.Drawing.Color.White
        Me.txtClave_Usuario._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtClave_Usuario._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtClave_Usuario._Formato_Numero = ""
        Me.txtClave_Usuario._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtClave_Usuario._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtClave_Usuario._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtClave_Usuario._Solo_Lectura = False
        Me.txtClave_Usuario.BackColor = System.Drawing.Color.White
        Me.txtClave_Usuario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClave_Usuario.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClave_Usuario.ForeColor = System.Drawing.Color.Black
        Me.txtClave_Usuario.Location = New System.Drawing.Point(10, 35)
        Me.txtClave_Usuario.MaxLength = 30
        Me.txtClave_Usuario.Name = "txtClave_Usuario"
        Me.txtClave_Usuario.Size = New System.Drawing.Size(101, 26)
        Me.txtClave_Usuario.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 10)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Clave"
        '
        'txtId_Usuario
        '
        Me.txtId_Usuario._Fondo_Activo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Usuario._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Usuario._Fondo_Seleccionado = System.Drawing.Color.WhiteSmoke
        Me.txtId_Usuario._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Usuario._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Usuario._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Usuario._Solo_Lectura = False
        Me.txtId_Usuario.BackColor = System.Drawing.Color.White
        Me.txtId_Usuario.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtId_Usuario.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Usuario.ForeColor = System.Drawing.Color.Black
        Me.txtId_Usuario.Location = New System.Drawing.Point(313, 10)
        Me.txtId_Usuario.Mask = "000"
        Me.txtId_Usuario.Name = "txtId_Usuario"
        Me.txtId_Usuario.Size = New System.Drawing.Size(29, 14)
        Me.txtId_Usuario.TabIndex = 1
        Me.txtId_Usuario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMaterno
        '
        Me.txtMaterno._Fondo_Activo = System.Drawing.Color.White
        Me.txtMaterno._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtMaterno._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtMaterno._Formato_Numero = ""
        Me.txtMaterno._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMaterno._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMaterno._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtMaterno._Solo_Lectura = False
        Me.txtMaterno.BackColor = System.Drawing.Color.White
        Me.txtMaterno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMaterno.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaterno.ForeColor = System.Drawing.Color.Black
        Me.txtMaterno.Location = New System.Drawing.Point(182, 94)
        Me.txtMaterno.MaxLength = 20
        Me.txtMaterno.Name = "txtMaterno"
        Me.txtMaterno.Size = New System.Drawing.Size(161, 26)
        Me.txtMaterno.TabIndex = 5
        '
        'txtPaterno
        '
        Me.txtPaterno._Fondo_Activo = System.Drawing.Color.White
        Me.txtPaterno._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtPaterno._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtPaterno._Formato_Numero = ""
        Me.txtPaterno._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPaterno._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPaterno._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtPaterno._Solo_Lectura = False
        Me.txtPaterno.BackColor = System.Drawing.Color.White
        Me.txtPaterno.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPaterno.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaterno.ForeColor = System.Drawing.Color.Black
        Me.txtPaterno.Location = New System.Drawing.Point(10, 94)
        Me.txtPaterno.MaxLength = 20
        Me.txtPaterno.Name = "txtPaterno"
        Me.txtPaterno.Size = New System.Drawing.Size(162, 26)
        Me.txtPaterno.TabIndex = 4
        '
        'txtNombre
        '
        Me.txtNombre._Fondo_Activo = System.Drawing.Color.White
        Me.txtNombre._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNombre._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNombre._Formato_Numero = ""
        Me.txtNombre._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNombre._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNombre._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNombre._Solo_Lectura = False
        Me.txtNombre.BackColor = System.Drawing.Color.White
        Me.txtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.ForeColor = System.Drawing.Color.Black
        Me.txtNombre.Location = New System.Drawing.Point(182, 33)
        Me.txtNombre.MaxLength = 30
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(161, 26)
        Me.txtNombre.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(180, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(147, 12)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Apellido Materno"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Apellido Paterno"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(180, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 10)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Nombre"
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 299)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(510, 24)
        Me.Barra_Estado_Local.TabIndex = 101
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
        Me.tsMensajes.Size = New System.Drawing.Size(306, 19)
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
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 20
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Fotografia
        '
        Me.Fotografia.BackColor = System.Drawing.Color.Transparent
        Me.Fotografia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Fotografia.Location = New System.Drawing.Point(11, 12)
        Me.Fotografia.Name = "Fotografia"
        Me.Fotografia.Size = New System.Drawing.Size(120, 125)
        Me.Fotografia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Fotografia.TabIndex = 14
        Me.Fotografia.TabStop = False
        '
        'frmCat_Usuarios
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(510, 323)
        Me.Controls.Add(Me.cboEstatus)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.txtFecha_Baja)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtFecha_Ingreso)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Fotografia)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "frmCat_Usuarios"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Catálogo de Usuarios"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        CType(Me.Fotografia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtId_Usuario As JaltaRix.MaskTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMaterno As JaltaRix.TextBox
    Friend WithEvents txtPaterno As JaltaRix.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Fotografia As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As JaltaRix.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtNick As JaltaRix.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboTipos_Usuarios As JaltaRix.ComboBox
    Friend WithEvents txtFecha_Baja As JaltaRix.MaskTextBox
    Friend WithEvents txtFecha_Ingreso As JaltaRix.MaskTextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboDependencias As JaltaRix.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cboEstatus As JaltaRix.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtClave_Usuario As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtIniciales As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdDependencias As System.Windows.Forms.Button
End Class
