<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Proveedores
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
        Me.txtProveedor = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtId_Proveedor = New JaltaRix.TextBox(Me.components)
        Me.txtContacto = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDomicilio = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtRFC = New JaltaRix.TextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTelefono = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtNum_Proveedor = New JaltaRix.TextBox(Me.components)
        Me.cmdGuardar = New System.Windows.Forms.Button
        Me.Barra_Estado_Local.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtProveedor
        '
        Me.txtProveedor._Fondo_Activo = System.Drawing.Color.White
        Me.txtProveedor._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtProveedor._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtProveedor._Formato_Numero = ""
        Me.txtProveedor._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProveedor._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProveedor._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtProveedor._Solo_Lectura = False
        Me.txtProveedor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtProveedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtProveedor.BackColor = System.Drawing.Color.White
        Me.txtProveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProveedor.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProveedor.ForeColor = System.Drawing.Color.Black
        Me.txtProveedor.Location = New System.Drawing.Point(113, 30)
        Me.txtProveedor.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtProveedor.MaxLength = 100
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New System.Drawing.Size(434, 25)
        Me.txtProveedor.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(111, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Proveedor"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(10, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 12)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Num. Prov."
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 238)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(562, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(358, 19)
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
        'txtId_Proveedor
        '
        Me.txtId_Proveedor._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Proveedor._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Proveedor._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Proveedor._Formato_Numero = "0"
        Me.txtId_Proveedor._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Proveedor._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Proveedor._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Proveedor._Solo_Lectura = False
        Me.txtId_Proveedor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Proveedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Proveedor.BackColor = System.Drawing.Color.White
        Me.txtId_Proveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Proveedor.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Proveedor.ForeColor = System.Drawing.Color.Black
        Me.txtId_Proveedor.Location = New System.Drawing.Point(502, 1)
        Me.txtId_Proveedor.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Proveedor.MaxLength = 5
        Me.txtId_Proveedor.Name = "txtId_Proveedor"
        Me.txtId_Proveedor.Size = New System.Drawing.Size(45, 25)
        Me.txtId_Proveedor.TabIndex = 103
        Me.txtId_Proveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Proveedor.Visible = False
        '
        'txtContacto
        '
        Me.txtContacto._Fondo_Activo = System.Drawing.Color.White
        Me.txtContacto._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtContacto._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtContacto._Formato_Numero = ""
        Me.txtContacto._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtContacto._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtContacto._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtContacto._Solo_Lectura = False
        Me.txtContacto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtContacto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtContacto.BackColor = System.Drawing.Color.White
        Me.txtContacto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContacto.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContacto.ForeColor = System.Drawing.Color.Black
        Me.txtContacto.Location = New System.Drawing.Point(13, 144)
        Me.txtContacto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtContacto.MaxLength = 100
        Me.txtContacto.Multiline = True
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Size = New System.Drawing.Size(351, 73)
        Me.txtContacto.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "Contacto"
        '
        'txtDomicilio
        '
        Me.txtDomicilio._Fondo_Activo = System.Drawing.Color.White
        Me.txtDomicilio._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtDomicilio._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtDomicilio._Formato_Numero = ""
        Me.txtDomicilio._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDomicilio._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDomicilio._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtDomicilio._Solo_Lectura = False
        Me.txtDomicilio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtDomicilio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDomicilio.BackColor = System.Drawing.Color.White
        Me.txtDomicilio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDomicilio.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomicilio.ForeColor = System.Drawing.Color.Black
        Me.txtDomicilio.Location = New System.Drawing.Point(13, 80)
        Me.txtDomicilio.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDomicilio.MaxLength = 100
        Me.txtDomicilio.Multiline = True
        Me.txtDomicilio.Name = "txtDomicilio"
        Me.txtDomicilio.Size = New System.Drawing.Size(534, 40)
        Me.txtDomicilio.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 13)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "Domicilio"
        '
        'txtRFC
        '
        Me.txtRFC._Fondo_Activo = System.Drawing.Color.White
        Me.txtRFC._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtRFC._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtRFC._Formato_Numero = ""
        Me.txtRFC._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRFC._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtRFC._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtRFC._Solo_Lectura = False
        Me.txtRFC.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtRFC.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtRFC.BackColor = System.Drawing.Color.White
        Me.txtRFC.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFC.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRFC.ForeColor = System.Drawing.Color.Black
        Me.txtRFC.Location = New System.Drawing.Point(388, 144)
        Me.txtRFC.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRFC.MaxLength = 15
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.Size = New System.Drawing.Size(159, 25)
        Me.txtRFC.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(385, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 13)
        Me.Label6.TabIndex = 122
        Me.Label6.Text = "RFC"
        '
        'txtTelefono
        '
        Me.txtTelefono._Fondo_Activo = System.Drawing.Color.White
        Me.txtTelefono._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtTelefono._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtTelefono._Formato_Numero = ""
        Me.txtTelefono._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTelefono._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTelefono._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtTelefono._Solo_Lectura = False
        Me.txtTelefono.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTelefono.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTelefono.BackColor = System.Drawing.Color.White
        Me.txtTelefono.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtTelefono.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.ForeColor = System.Drawing.Color.Black
        Me.txtTelefono.Location = New System.Drawing.Point(388, 192)
        Me.txtTelefono.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTelefono.MaxLength = 50
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(159, 25)
        Me.txtTelefono.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(385, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "Telefono"
        '
        'txtNum_Proveedor
        '
        Me.txtNum_Proveedor._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Proveedor._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Proveedor._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Proveedor._Formato_Numero = ""
        Me.txtNum_Proveedor._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Proveedor._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Proveedor._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Proveedor._Solo_Lectura = False
        Me.txtNum_Proveedor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Proveedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Proveedor.BackColor = System.Drawing.Color.White
        Me.txtNum_Proveedor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Proveedor.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Proveedor.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Proveedor.Location = New System.Drawing.Point(12, 30)
        Me.txtNum_Proveedor.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Proveedor.MaxLength = 10
        Me.txtNum_Proveedor.Name = "txtNum_Proveedor"
        Me.txtNum_Proveedor.Size = New System.Drawing.Size(82, 25)
        Me.txtNum_Proveedor.TabIndex = 1
        Me.txtNum_Proveedor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGuardar
        '
        Me.cmdGuardar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGuardar.Image = My.Resources.Resources.Guardar_16
        Me.cmdGuardar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdGuardar.Location = New System.Drawing.Point(478, 6)
        Me.cmdGuardar.Name = "cmdGuardar"
        Me.cmdGuardar.Size = New System.Drawing.Size(69, 49)
        Me.cmdGuardar.TabIndex = 128
        Me.cmdGuardar.Text = "Guardar"
        Me.cmdGuardar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGuardar.UseVisualStyleBackColor = True
        Me.cmdGuardar.Visible = False
        '
        'frmCat_Proveedores
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(562, 262)
        Me.Controls.Add(Me.cmdGuardar)
        Me.Controls.Add(Me.txtContacto)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNum_Proveedor)
        Me.Controls.Add(Me.txtTelefono)
        Me.Controls.Add(Me.txtDomicilio)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtRFC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtId_Proveedor)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtProveedor)
        Me.Controls.Add(Me.Label4)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmCat_Proveedores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Catálogo de Proveedores"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtProveedor As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtId_Proveedor As JaltaRix.TextBox
    Friend WithEvents txtContacto As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDomicilio As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRFC As JaltaRix.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTelefono As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Proveedor As JaltaRix.TextBox
    Friend WithEvents cmdGuardar As System.Windows.Forms.Button
End Class
