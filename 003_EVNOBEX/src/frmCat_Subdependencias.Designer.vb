<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Subdependencias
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtNum_Subdependencia = New JaltaRix.TextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCuenta = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSubdependencia = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTitular = New JaltaRix.TextBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTitular_Cargo = New JaltaRix.TextBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTitular_Correo = New JaltaRix.TextBox(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAdministrador = New JaltaRix.TextBox(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAdministrador_Cargo = New JaltaRix.TextBox(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAdministrador_Correo = New JaltaRix.TextBox(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTelefonos = New JaltaRix.TextBox(Me.components)
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(13, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Subdependencia"
        '
        'txtNum_Subdependencia
        '
        Me.txtNum_Subdependencia._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Subdependencia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Subdependencia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Subdependencia._Formato_Numero = ""
        Me.txtNum_Subdependencia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Subdependencia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Subdependencia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Subdependencia._Solo_Lectura = False
        Me.txtNum_Subdependencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Subdependencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Subdependencia.BackColor = System.Drawing.Color.White
        Me.txtNum_Subdependencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Subdependencia.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Subdependencia.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Subdependencia.Location = New System.Drawing.Point(15, 24)
        Me.txtNum_Subdependencia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Subdependencia.MaxLength = 5
        Me.txtNum_Subdependencia.Name = "txtNum_Subdependencia"
        Me.txtNum_Subdependencia.Size = New System.Drawing.Size(70, 26)
        Me.txtNum_Subdependencia.TabIndex = 2
        Me.txtNum_Subdependencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(437, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "C. Contable"
        '
        'txtCuenta
        '
        Me.txtCuenta._Fondo_Activo = System.Drawing.Color.White
        Me.txtCuenta._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCuenta._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCuenta._Formato_Numero = ""
        Me.txtCuenta._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCuenta._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCuenta._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCuenta._Solo_Lectura = False
        Me.txtCuenta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCuenta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCuenta.BackColor = System.Drawing.Color.White
        Me.txtCuenta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCuenta.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuenta.ForeColor = System.Drawing.Color.Black
        Me.txtCuenta.Location = New System.Drawing.Point(439, 24)
        Me.txtCuenta.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCuenta.MaxLength = 5
        Me.txtCuenta.Name = "txtCuenta"
        Me.txtCuenta.Size = New System.Drawing.Size(68, 26)
        Me.txtCuenta.TabIndex = 3
        Me.txtCuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(14, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'txtSubdependencia
        '
        Me.txtSubdependencia._Fondo_Activo = System.Drawing.Color.White
        Me.txtSubdependencia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtSubdependencia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtSubdependencia._Formato_Numero = ""
        Me.txtSubdependencia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubdependencia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubdependencia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtSubdependencia._Solo_Lectura = False
        Me.txtSubdependencia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSubdependencia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSubdependencia.BackColor = System.Drawing.Color.White
        Me.txtSubdependencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubdependencia.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubdependencia.ForeColor = System.Drawing.Color.Black
        Me.txtSubdependencia.Location = New System.Drawing.Point(15, 72)
        Me.txtSubdependencia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSubdependencia.MaxLength = 100
        Me.txtSubdependencia.Multiline = True
        Me.txtSubdependencia.Name = "txtSubdependencia"
        Me.txtSubdependencia.Size = New System.Drawing.Size(492, 40)
        Me.txtSubdependencia.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(16, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Nombre"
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
        Me.txtTitular.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular.ForeColor = System.Drawing.Color.Black
        Me.txtTitular.Location = New System.Drawing.Point(18, 136)
        Me.txtTitular.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular.MaxLength = 100
        Me.txtTitular.Name = "txtTitular"
        Me.txtTitular.Size = New System.Drawing.Size(230, 26)
        Me.txtTitular.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(16, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 15)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Cargo"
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
        Me.txtTitular_Cargo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTitular_Cargo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtTitular_Cargo.Location = New System.Drawing.Point(18, 175)
        Me.txtTitular_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular_Cargo.MaxLength = 100
        Me.txtTitular_Cargo.Name = "txtTitular_Cargo"
        Me.txtTitular_Cargo.Size = New System.Drawing.Size(230, 26)
        Me.txtTitular_Cargo.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(16, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 15)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Correo"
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
        Me.txtTitular_Correo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtTitular_Correo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtTitular_Correo.Location = New System.Drawing.Point(18, 213)
        Me.txtTitular_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular_Correo.MaxLength = 50
        Me.txtTitular_Correo.Name = "txtTitular_Correo"
        Me.txtTitular_Correo.Size = New System.Drawing.Size(230, 26)
        Me.txtTitular_Correo.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(271, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 15)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "Nombre"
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
        Me.txtAdministrador.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAdministrador.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador.Location = New System.Drawing.Point(273, 136)
        Me.txtAdministrador.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador.MaxLength = 100
        Me.txtAdministrador.Name = "txtAdministrador"
        Me.txtAdministrador.Size = New System.Drawing.Size(230, 26)
        Me.txtAdministrador.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(271, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 15)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Cargo"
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
        Me.txtAdministrador_Cargo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAdministrador_Cargo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador_Cargo.Location = New System.Drawing.Point(273, 175)
        Me.txtAdministrador_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador_Cargo.MaxLength = 100
        Me.txtAdministrador_Cargo.Name = "txtAdministrador_Cargo"
        Me.txtAdministrador_Cargo.Size = New System.Drawing.Size(230, 26)
        Me.txtAdministrador_Cargo.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(271, 202)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 15)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Correo"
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
        Me.txtAdministrador_Correo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtAdministrador_Correo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador_Correo.Location = New System.Drawing.Point(273, 213)
        Me.txtAdministrador_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador_Correo.MaxLength = 50
        Me.txtAdministrador_Correo.Name = "txtAdministrador_Correo"
        Me.txtAdministrador_Correo.Size = New System.Drawing.Size(230, 26)
        Me.txtAdministrador_Correo.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(12, 256)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 15)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Teléfonos:"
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
        Me.txtTelefonos.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefonos.ForeColor = System.Drawing.Color.Black
        Me.txtTelefonos.Location = New System.Drawing.Point(82, 252)
        Me.txtTelefonos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTelefonos.MaxLength = 50
        Me.txtTelefonos.Name = "txtTelefonos"
        Me.txtTelefonos.Size = New System.Drawing.Size(300, 26)
        Me.txtTelefonos.TabIndex = 11
        '
        'cmdAccion
        '
        Me.cmdAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAccion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccion.Image = Global.EVNOBEX.My.Resources.Resources.Guardar_32
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(390, 250)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(67, 53)
        Me.cmdAccion.TabIndex = 103
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Location = New System.Drawing.Point(459, 250)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(48, 53)
        Me.cmdCancelar.TabIndex = 104
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 130)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "TITULAR"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(270, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(237, 130)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "ADMINISTRADOR"
        '
        'frmCat_Subdependencias
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(520, 312)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNum_Subdependencia)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCuenta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSubdependencia)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTitular)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtTitular_Cargo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtTitular_Correo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtAdministrador)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtAdministrador_Cargo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtAdministrador_Correo)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtTelefonos)
        Me.Controls.Add(Me.cmdAccion)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCat_Subdependencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subdependencias"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Subdependencia As JaltaRix.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCuenta As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSubdependencia As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTitular As JaltaRix.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTitular_Cargo As JaltaRix.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTitular_Correo As JaltaRix.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAdministrador As JaltaRix.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAdministrador_Cargo As JaltaRix.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAdministrador_Correo As JaltaRix.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTelefonos As JaltaRix.TextBox
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
