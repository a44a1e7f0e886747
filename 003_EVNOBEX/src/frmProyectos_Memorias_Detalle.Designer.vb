<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Memorias_Detalle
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtDescripcion = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.txtMedida = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCantidad = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCosto_Unitario = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCosto_Total = New JaltaRix.TextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.txtSubtotal = New JaltaRix.TextBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtIVA = New JaltaRix.TextBox(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPartida = New System.Windows.Forms.Label()
        Me.lblProyecto = New System.Windows.Forms.Label()
        Me.cboIVA = New JaltaRix.ComboBox(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkGuardar_y_Agregar = New System.Windows.Forms.CheckBox()
        Me.Grid_Detalle = New System.Windows.Forms.DataGridView()
        Me.txtObservaciones = New JaltaRix.TextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.Grid_Detalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDescripcion
        '
        Me.txtDescripcion._Fondo_Activo = System.Drawing.Color.White
        Me.txtDescripcion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtDescripcion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtDescripcion._Formato_Numero = ""
        Me.txtDescripcion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescripcion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescripcion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtDescripcion._Solo_Lectura = False
        Me.txtDescripcion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtDescripcion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcion.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.ForeColor = System.Drawing.Color.Black
        Me.txtDescripcion.Location = New System.Drawing.Point(13, 73)
        Me.txtDescripcion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDescripcion.MaxLength = 500
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescripcion.Size = New System.Drawing.Size(458, 30)
        Me.txtDescripcion.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'cmdAccion
        '
        Me.cmdAccion.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(340, 291)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(69, 41)
        Me.cmdAccion.TabIndex = 7
        Me.cmdAccion.Text = "Accion"
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
        '
        'txtMedida
        '
        Me.txtMedida._Fondo_Activo = System.Drawing.Color.White
        Me.txtMedida._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtMedida._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtMedida._Formato_Numero = ""
        Me.txtMedida._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMedida._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMedida._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtMedida._Solo_Lectura = False
        Me.txtMedida.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMedida.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtMedida.BackColor = System.Drawing.Color.White
        Me.txtMedida.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMedida.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMedida.ForeColor = System.Drawing.Color.Black
        Me.txtMedida.Location = New System.Drawing.Point(13, 125)
        Me.txtMedida.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMedida.MaxLength = 20
        Me.txtMedida.Name = "txtMedida"
        Me.txtMedida.Size = New System.Drawing.Size(458, 26)
        Me.txtMedida.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtMedida, "Para seguir avanzando, es necesario hacer la programación por mes de la unidad de" & _
        " medida")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(11, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 10)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Unidad"
        '
        'txtCantidad
        '
        Me.txtCantidad._Fondo_Activo = System.Drawing.Color.White
        Me.txtCantidad._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCantidad._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCantidad._Formato_Numero = "###,##0.#0"
        Me.txtCantidad._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCantidad._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCantidad._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCantidad._Solo_Lectura = False
        Me.txtCantidad.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCantidad.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCantidad.BackColor = System.Drawing.Color.White
        Me.txtCantidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCantidad.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.ForeColor = System.Drawing.Color.Black
        Me.txtCantidad.Location = New System.Drawing.Point(14, 177)
        Me.txtCantidad.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCantidad.MaxLength = 10
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Size = New System.Drawing.Size(60, 26)
        Me.txtCantidad.TabIndex = 3
        Me.txtCantidad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(11, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 12)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Cantidad"
        '
        'txtCosto_Unitario
        '
        Me.txtCosto_Unitario._Fondo_Activo = System.Drawing.Color.White
        Me.txtCosto_Unitario._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCosto_Unitario._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCosto_Unitario._Formato_Numero = "$###,##0.#0"
        Me.txtCosto_Unitario._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto_Unitario._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto_Unitario._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCosto_Unitario._Solo_Lectura = False
        Me.txtCosto_Unitario.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCosto_Unitario.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCosto_Unitario.BackColor = System.Drawing.Color.White
        Me.txtCosto_Unitario.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCosto_Unitario.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCosto_Unitario.ForeColor = System.Drawing.Color.Black
        Me.txtCosto_Unitario.Location = New System.Drawing.Point(149, 178)
        Me.txtCosto_Unitario.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCosto_Unitario.MaxLength = 10
        Me.txtCosto_Unitario.Name = "txtCosto_Unitario"
        Me.txtCosto_Unitario.Size = New System.Drawing.Size(90, 26)
        Me.txtCosto_Unitario.TabIndex = 4
        Me.txtCosto_Unitario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(148, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 12)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "Costo unitario"
        '
        'txtCosto_Total
        '
        Me.txtCosto_Total._Fondo_Activo = System.Drawing.Color.White
        Me.txtCosto_Total._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCosto_Total._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCosto_Total._Formato_Numero = "$###,##0.#0"
        Me.txtCosto_Total._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto_Total._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto_Total._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCosto_Total._Solo_Lectura = True
        Me.txtCosto_Total.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCosto_Total.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCosto_Total.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCosto_Total.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCosto_Total.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCosto_Total.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto_Total.Location = New System.Drawing.Point(371, 250)
        Me.txtCosto_Total.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCosto_Total.MaxLength = 10
        Me.txtCosto_Total.Name = "txtCosto_Total"
        Me.txtCosto_Total.ReadOnly = True
        Me.txtCosto_Total.Size = New System.Drawing.Size(100, 26)
        Me.txtCosto_Total.TabIndex = 111
        Me.txtCosto_Total.TabStop = False
        Me.txtCosto_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(102, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 36)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "*"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(265, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 36)
        Me.Label7.TabIndex = 114
        Me.Label7.Text = "="
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Image = My.Resources.Resources.Deshacer_16
        Me.cmdCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(409, 292)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(62, 41)
        Me.cmdCancelar.TabIndex = 8
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'txtSubtotal
        '
        Me.txtSubtotal._Fondo_Activo = System.Drawing.Color.White
        Me.txtSubtotal._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtSubtotal._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtSubtotal._Formato_Numero = "$###,##0.#0"
        Me.txtSubtotal._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubtotal._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubtotal._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtSubtotal._Solo_Lectura = True
        Me.txtSubtotal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSubtotal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSubtotal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSubtotal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubtotal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubtotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubtotal.Location = New System.Drawing.Point(371, 177)
        Me.txtSubtotal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSubtotal.MaxLength = 10
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.ReadOnly = True
        Me.txtSubtotal.Size = New System.Drawing.Size(100, 26)
        Me.txtSubtotal.TabIndex = 115
        Me.txtSubtotal.TabStop = False
        Me.txtSubtotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(368, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 12)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Subtotal"
        '
        'txtIVA
        '
        Me.txtIVA._Fondo_Activo = System.Drawing.Color.White
        Me.txtIVA._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtIVA._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtIVA._Formato_Numero = "$###,##0.#0"
        Me.txtIVA._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIVA._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIVA._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtIVA._Solo_Lectura = True
        Me.txtIVA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtIVA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtIVA.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtIVA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIVA.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIVA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIVA.Location = New System.Drawing.Point(371, 217)
        Me.txtIVA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtIVA.MaxLength = 10
        Me.txtIVA.Name = "txtIVA"
        Me.txtIVA.ReadOnly = True
        Me.txtIVA.Size = New System.Drawing.Size(100, 26)
        Me.txtIVA.TabIndex = 117
        Me.txtIVA.TabStop = False
        Me.txtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(326, 257)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 12)
        Me.Label9.TabIndex = 118
        Me.Label9.Text = "TOTAL:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPartida
        '
        Me.lblPartida.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPartida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPartida.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartida.ForeColor = System.Drawing.Color.Navy
        Me.lblPartida.Location = New System.Drawing.Point(13, 29)
        Me.lblPartida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPartida.Name = "lblPartida"
        Me.lblPartida.Size = New System.Drawing.Size(458, 19)
        Me.lblPartida.TabIndex = 161
        Me.lblPartida.Text = "Partida"
        Me.lblPartida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProyecto
        '
        Me.lblProyecto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProyecto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProyecto.ForeColor = System.Drawing.Color.Navy
        Me.lblProyecto.Location = New System.Drawing.Point(13, 9)
        Me.lblProyecto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(458, 21)
        Me.lblProyecto.TabIndex = 160
        Me.lblProyecto.Text = "Proyecto"
        Me.lblProyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboIVA
        '
        Me.cboIVA._Fondo_Activo = System.Drawing.Color.White
        Me.cboIVA._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboIVA._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboIVA._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboIVA._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboIVA._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboIVA._Solo_Lectura = False
        Me.cboIVA.BackColor = System.Drawing.Color.White
        Me.cboIVA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIVA.DropDownWidth = 54
        Me.cboIVA.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIVA.ForeColor = System.Drawing.Color.Black
        Me.cboIVA.FormattingEnabled = True
        Me.cboIVA.Location = New System.Drawing.Point(322, 218)
        Me.cboIVA.Name = "cboIVA"
        Me.cboIVA.Size = New System.Drawing.Size(48, 23)
        Me.cboIVA.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(321, 207)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 10)
        Me.Label10.TabIndex = 164
        Me.Label10.Text = "I.V.A."
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'chkGuardar_y_Agregar
        '
        Me.chkGuardar_y_Agregar.AutoSize = True
        Me.chkGuardar_y_Agregar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGuardar_y_Agregar.Location = New System.Drawing.Point(327, 332)
        Me.chkGuardar_y_Agregar.Name = "chkGuardar_y_Agregar"
        Me.chkGuardar_y_Agregar.Size = New System.Drawing.Size(151, 17)
        Me.chkGuardar_y_Agregar.TabIndex = 9
        Me.chkGuardar_y_Agregar.Text = "Agregar varias memorias"
        Me.ToolTip1.SetToolTip(Me.chkGuardar_y_Agregar, "Seleccionar si se desea agregar varias memorias sin cerrar la venta.")
        Me.chkGuardar_y_Agregar.UseVisualStyleBackColor = True
        '
        'Grid_Detalle
        '
        Me.Grid_Detalle.AllowUserToAddRows = False
        Me.Grid_Detalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Detalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Detalle.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Detalle.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Detalle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Detalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Detalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Detalle.Location = New System.Drawing.Point(13, 355)
        Me.Grid_Detalle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Detalle.MultiSelect = False
        Me.Grid_Detalle.Name = "Grid_Detalle"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Detalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Detalle.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Detalle.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Detalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Detalle.Size = New System.Drawing.Size(458, 108)
        Me.Grid_Detalle.TabIndex = 10
        '
        'txtObservaciones
        '
        Me.txtObservaciones._Fondo_Activo = System.Drawing.Color.White
        Me.txtObservaciones._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtObservaciones._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtObservaciones._Formato_Numero = ""
        Me.txtObservaciones._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObservaciones._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObservaciones._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtObservaciones._Solo_Lectura = False
        Me.txtObservaciones.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtObservaciones.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtObservaciones.BackColor = System.Drawing.Color.White
        Me.txtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservaciones.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservaciones.ForeColor = System.Drawing.Color.Black
        Me.txtObservaciones.Location = New System.Drawing.Point(15, 217)
        Me.txtObservaciones.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtObservaciones.MaxLength = 500
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservaciones.Size = New System.Drawing.Size(279, 132)
        Me.txtObservaciones.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(14, 206)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 12)
        Me.Label5.TabIndex = 179
        Me.Label5.Text = "Observaciones"
        '
        'frmProyectos_Memorias_Detalle
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(485, 472)
        Me.Controls.Add(Me.txtObservaciones)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.chkGuardar_y_Agregar)
        Me.Controls.Add(Me.Grid_Detalle)
        Me.Controls.Add(Me.cboIVA)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblPartida)
        Me.Controls.Add(Me.lblProyecto)
        Me.Controls.Add(Me.txtIVA)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtSubtotal)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCosto_Total)
        Me.Controls.Add(Me.txtCosto_Unitario)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCantidad)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMedida)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdAccion)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Memorias_Detalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MEMORIAS DE CALCULO - DETALLE"
        Me.ToolTip1.SetToolTip(Me, "Para seguir avanzando, es necesario hacer la programación por mes de la unidad de" & _
        " medida")
        CType(Me.Grid_Detalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDescripcion As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents txtMedida As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCantidad As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCosto_Unitario As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCosto_Total As JaltaRix.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSubtotal As JaltaRix.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtIVA As JaltaRix.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPartida As System.Windows.Forms.Label
    Friend WithEvents lblProyecto As System.Windows.Forms.Label
    Friend WithEvents cboIVA As JaltaRix.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid_Detalle As System.Windows.Forms.DataGridView
    Friend WithEvents chkGuardar_y_Agregar As System.Windows.Forms.CheckBox
    Friend WithEvents txtObservaciones As JaltaRix.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
