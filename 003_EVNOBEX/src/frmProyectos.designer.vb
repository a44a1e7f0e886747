Partial Class frmProyectos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProyectos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtCorresponsable_Cargo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCorresponsable_Cargo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCorresponsable_Cargo._Formato_Numero = ""
        Me.txtCorresponsable_Cargo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorresponsable_Cargo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorresponsable_Cargo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCorresponsable_Cargo._Solo_Lectura = False
        Me.txtCorresponsable_Cargo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCorresponsable_Cargo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCorresponsable_Cargo.BackColor = System.Drawing.Color.White
        Me.txtCorresponsable_Cargo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCorresponsable_Cargo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorresponsable_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtCorresponsable_Cargo.Location = New System.Drawing.Point(342, 130)
        Me.txtCorresponsable_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCorresponsable_Cargo.MaxLength = 100
        Me.txtCorresponsable_Cargo.Name = "txtCorresponsable_Cargo"
        Me.txtCorresponsable_Cargo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCorresponsable_Cargo.Size = New System.Drawing.Size(270, 23)
        Me.txtCorresponsable_Cargo.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(340, 117)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(169, 14)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "Cargo (corresponsable)"
        '
        'txtResponsable_Correo
        '
        Me.txtResponsable_Correo._Fondo_Activo = System.Drawing.Color.White
        Me.txtResponsable_Correo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtResponsable_Correo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtResponsable_Correo._Formato_Numero = ""
        Me.txtResponsable_Correo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtResponsable_Correo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtResponsable_Correo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtResponsable_Correo._Solo_Lectura = False
        Me.txtResponsable_Correo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtResponsable_Correo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtResponsable_Correo.BackColor = System.Drawing.Color.White
        Me.txtResponsable_Correo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtResponsable_Correo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResponsable_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtResponsable_Correo.Location = New System.Drawing.Point(12, 176)
        Me.txtResponsable_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtResponsable_Correo.MaxLength = 50
        Me.txtResponsable_Correo.Name = "txtResponsable_Correo"
        Me.txtResponsable_Correo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResponsable_Correo.Size = New System.Drawing.Size(300, 23)
        Me.txtResponsable_Correo.TabIndex = 18
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(9, 164)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(231, 12)
        Me.Label18.TabIndex = 133
        Me.Label18.Text = "Correo electrónico (responsable técnico)"
        '
        'txtResponsable_Cargo
        '
        Me.txtResponsable_Cargo._Fondo_Activo = System.Drawing.Color.White
        Me.txtResponsable_Cargo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtResponsable_Cargo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtResponsable_Cargo._Formato_Numero = ""
        Me.txtResponsable_Cargo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtResponsable_Cargo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtResponsable_Cargo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtResponsable_Cargo._Solo_Lectura = False
        Me.txtResponsable_Cargo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtResponsable_Cargo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtResponsable_Cargo.BackColor = System.Drawing.Color.White
        Me.txtResponsable_Cargo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtResponsable_Cargo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResponsable_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtResponsable_Cargo.Location = New System.Drawing.Point(12, 130)
        Me.txtResponsable_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtResponsable_Cargo.MaxLength = 100
        Me.txtResponsable_Cargo.Name = "txtResponsable_Cargo"
        Me.txtResponsable_Cargo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResponsable_Cargo.Size = New System.Drawing.Size(300, 23)
        Me.txtResponsable_Cargo.TabIndex = 17
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(10, 117)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(169, 14)
        Me.Label14.TabIndex = 125
        Me.Label14.Text = "Cargo (responsable técnico)"
        '
        'txtProyecto
        '
        Me.txtProyecto._Fondo_Activo = System.Drawing.Color.White
        Me.txtProyecto._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtProyecto._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtProyecto._Formato_Numero = ""
        Me.txtProyecto._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProyecto._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProyecto._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtProyecto._Solo_Lectura = False
        Me.txtProyecto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProyecto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtProyecto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtProyecto.BackColor = System.Drawing.Color.White
        Me.txtProyecto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProyecto.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProyecto.ForeColor = System.Drawing.Color.Black
        Me.txtProyecto.Location = New System.Drawing.Point(12, 31)
        Me.txtProyecto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtProyecto.MaxLength = 200
        Me.txtProyecto.Multiline = True
        Me.txtProyecto.Name = "txtProyecto"
        Me.txtProyecto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProyecto.Size = New System.Drawing.Size(746, 40)
        Me.txtProyecto.TabIndex = 15
        '
        'cmdSubfuente_Eliminar
        '
        Me.cmdSubfuente_Eliminar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubfuente_Eliminar.Image = CType(resources.GetObject("cmdSubfuente_Eliminar.Image"), System.Drawing.Image)
        Me.cmdSubfuente_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSubfuente_Eliminar.Location = New System.Drawing.Point(466, 276)
        Me.cmdSubfuente_Eliminar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdSubfuente_Eliminar.Name = "cmdSubfuente_Eliminar"
        Me.cmdSubfuente_Eliminar.Size = New System.Drawing.Size(23, 24)
        Me.cmdSubfuente_Eliminar.TabIndex = 155
        Me.cmdSubfuente_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdSubfuente_Eliminar, "Agregar fuente de financiamiento")
        Me.cmdSubfuente_Eliminar.UseVisualStyleBackColor = True
        Me.cmdSubfuente_Eliminar.Visible = False
        '
        'chkIdentificacion
        '
        Me.chkIdentificacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkIdentificacion.AutoSize = True
        Me.chkIdentificacion.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkIdentificacion.Enabled = False
        Me.chkIdentificacion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIdentificacion.ForeColor = System.Drawing.Color.Red
        Me.chkIdentificacion.Location = New System.Drawing.Point(671, 505)
        Me.chkIdentificacion.Name = "chkIdentificacion"
        Me.chkIdentificacion.Size = New System.Drawing.Size(103, 19)
        Me.chkIdentificacion.TabIndex = 156
        Me.chkIdentificacion.Text = "POR VALIDAR"
        Me.chkIdentificacion.UseVisualStyleBackColor = True
        '
        'txtClave_Presupuestal
        '
        Me.txtClave_Presupuestal._Fondo_Activo = System.Drawing.Color.White
        Me.txtClave_Presupuestal._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtClave_Presupuestal._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtClave_Presupuestal._Formato_Numero = "0000"
        Me.txtClave_Presupuestal._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtClave_Presupuestal._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtClave_Presupuestal._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtClave_Presupuestal._Solo_Lectura = False
        Me.txtClave_Presupuestal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtClave_Presupuestal.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtClave_Presupuestal.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtClave_Presupuestal.BackColor = System.Drawing.Color.White
        Me.txtClave_Presupuestal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtClave_Presupuestal.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClave_Presupuestal.ForeColor = System.Drawing.Color.Black
        Me.txtClave_Presupuestal.Location = New System.Drawing.Point(529, 16)
        Me.txtClave_Presupuestal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtClave_Presupuestal.MaxLength = 4
        Me.txtClave_Presupuestal.Name = "txtClave_Presupuestal"
        Me.txtClave_Presupuestal.Size = New System.Drawing.Size(102, 23)
        Me.txtClave_Presupuestal.TabIndex = 11
        Me.txtClave_Presupuestal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtClave_Presupuestal.Visible = False
        '
        'txtId_Proyecto_Anterior
        '
        Me.txtId_Proyecto_Anterior._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Proyecto_Anterior._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Proyecto_Anterior._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Proyecto_Anterior._Formato_Numero = "0000"
        Me.txtId_Proyecto_Anterior._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Proyecto_Anterior._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Proyecto_Anterior._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Proyecto_Anterior._Solo_Lectura = False
        Me.txtId_Proyecto_Anterior.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtId_Proyecto_Anterior.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Proyecto_Anterior.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Proyecto_Anterior.BackColor = System.Drawing.Color.White
        Me.txtId_Proyecto_Anterior.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Proyecto_Anterior.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Proyecto_Anterior.ForeColor = System.Drawing.Color.Black
        Me.txtId_Proyecto_Anterior.Location = New System.Drawing.Point(462, 14)
        Me.txtId_Proyecto_Anterior.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Proyecto_Anterior.MaxLength = 10
        Me.txtId_Proyecto_Anterior.Name = "txtId_Proyecto_Anterior"
        Me.txtId_Proyecto_Anterior.Size = New System.Drawing.Size(58, 23)
        Me.txtId_Proyecto_Anterior.TabIndex = 146
        Me.txtId_Proyecto_Anterior.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Proyecto_Anterior.Visible = False
        '
        'gbIdentificacion_1
        '
        Me.gbIdentificacion_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.gbIdentificacion_1.Controls.Add(Me.txtAdministrador_Correo)
        Me.gbIdentificacion_1.Controls.Add(Me.Label2)
        Me.gbIdentificacion_1.Controls.Add(Me.txtAdministrador_Cargo)
        Me.gbIdentificacion_1.Controls.Add(Me.Label11)
        Me.gbIdentificacion_1.Controls.Add(Me.txtAdministrador)
        Me.gbIdentificacion_1.Controls.Add(Me.Label13)
        Me.gbIdentificacion_1.Controls.Add(Me.cboSubdependencias)
        Me.gbIdentificacion_1.Controls.Add(Me.txtTitular_Correo)
        Me.gbIdentificacion_1.Controls.Add(Me.cmdDependencias)
        Me.gbIdentificacion_1.Controls.Add(Me.txtDependencia)
        Me.gbIdentificacion_1.Controls.Add(Me.Label19)
        Me.gbIdentificacion_1.Controls.Add(Me.Label6)
        Me.gbIdentificacion_1.Controls.Add(Me.label55)
        Me.gbIdentificacion_1.Controls.Add(Me.txtTitular_Cargo)
        Me.gbIdentificacion_1.Controls.Add(Me.Label15)
        Me.gbIdentificacion_1.Controls.Add(Me.txtTitular)
        Me.gbIdentificacion_1.Controls.Add(Me.Label9)
        Me.gbIdentificacion_1.Location = New System.Drawing.Point(6, 40)
        Me.gbIdentificacion_1.Name = "gbIdentificacion_1"
        Me.gbIdentificacion_1.Size = New System.Drawing.Size(771, 183)
        Me.gbIdentificacion_1.TabIndex = 4
        Me.gbIdentificacion_1.TabStop = False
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
        Me.txtAdministrador_Correo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador_Correo.Location = New System.Drawing.Point(398, 153)
        Me.txtAdministrador_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador_Correo.MaxLength = 50
        Me.txtAdministrador_Correo.Name = "txtAdministrador_Correo"
        Me.txtAdministrador_Correo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAdministrador_Correo.Size = New System.Drawing.Size(360, 23)
        Me.txtAdministrador_Correo.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(396, 141)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 12)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "Correo electrónico (administrador)"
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
        Me.txtAdministrador_Cargo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador_Cargo.Location = New System.Drawing.Point(398, 111)
        Me.txtAdministrador_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador_Cargo.MaxLength = 100
        Me.txtAdministrador_Cargo.Name = "txtAdministrador_Cargo"
        Me.txtAdministrador_Cargo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAdministrador_Cargo.Size = New System.Drawing.Size(360, 23)
        Me.txtAdministrador_Cargo.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(394, 98)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(171, 13)
        Me.Label11.TabIndex = 140
        Me.Label11.Text = "Cargo (administrador)"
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
        Me.txtAdministrador.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdministrador.ForeColor = System.Drawing.Color.Black
        Me.txtAdministrador.Location = New System.Drawing.Point(398, 68)
        Me.txtAdministrador.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAdministrador.MaxLength = 100
        Me.txtAdministrador.Name = "txtAdministrador"
        Me.txtAdministrador.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAdministrador.Size = New System.Drawing.Size(360, 23)
        Me.txtAdministrador.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(395, 55)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(171, 14)
        Me.Label13.TabIndex = 138
        Me.Label13.Text = "Responsable administrativo"
        '
        'cboSubdependencias
        '
        Me.cboSubdependencias._Fondo_Activo = System.Drawing.Color.White
        Me.cboSubdependencias._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboSubdependencias._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboSubdependencias._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboSubdependencias._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboSubdependencias._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboSubdependencias._Solo_Lectura = False
        Me.cboSubdependencias.BackColor = System.Drawing.Color.White
        Me.cboSubdependencias.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSubdependencias.DropDownWidth = 155
        Me.cboSubdependencias.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSubdependencias.ForeColor = System.Drawing.Color.Black
        Me.cboSubdependencias.FormattingEnabled = True
        Me.cboSubdependencias.Location = New System.Drawing.Point(398, 22)
        Me.cboSubdependencias.Name = "cboSubdependencias"
        Me.cboSubdependencias.Size = New System.Drawing.Size(360, 23)
        Me.cboSubdependencias.TabIndex = 6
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
        Me.txtTitular_Correo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular_Correo.ForeColor = System.Drawing.Color.Black
        Me.txtTitular_Correo.Location = New System.Drawing.Point(12, 153)
        Me.txtTitular_Correo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular_Correo.MaxLength = 50
        Me.txtTitular_Correo.Name = "txtTitular_Correo"
        Me.txtTitular_Correo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitular_Correo.Size = New System.Drawing.Size(360, 23)
        Me.txtTitular_Correo.TabIndex = 9
        '
        'cmdDependencias
        '
        Me.cmdDependencias.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDependencias.Image = CType(resources.GetObject("cmdDependencias.Image"), System.Drawing.Image)
        Me.cmdDependencias.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDependencias.Location = New System.Drawing.Point(347, 23)
        Me.cmdDependencias.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdDependencias.Name = "cmdDependencias"
        Me.cmdDependencias.Size = New System.Drawing.Size(25, 24)
        Me.cmdDependencias.TabIndex = 5
        Me.cmdDependencias.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdDependencias, "Buscar Dependencias")
        Me.cmdDependencias.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Navy
        Me.Label19.Location = New System.Drawing.Point(10, 141)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(171, 14)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Correo electrónico (titular)"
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
        Me.txtTitular_Cargo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitular_Cargo.ForeColor = System.Drawing.Color.Black
        Me.txtTitular_Cargo.Location = New System.Drawing.Point(12, 111)
        Me.txtTitular_Cargo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTitular_Cargo.MaxLength = 100
        Me.txtTitular_Cargo.Name = "txtTitular_Cargo"
        Me.txtTitular_Cargo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTitular_Cargo.Size = New System.Drawing.Size(360, 23)
        Me.txtTitular_Cargo.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(8, 98)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(171, 13)
        Me.Label15.TabIndex = 127
        Me.Label15.Text = "Cargo (titular)"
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
        Me.cboEstatus.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboEstatus.BackColor = System.Drawing.Color.White
        Me.cboEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstatus.DropDownWidth = 155
        Me.cboEstatus.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEstatus.ForeColor = System.Drawing.Color.Black
        Me.cboEstatus.FormattingEnabled = True
        Me.cboEstatus.Location = New System.Drawing.Point(637, 16)
        Me.cboEstatus.Name = "cboEstatus"
        Me.cboEstatus.Size = New System.Drawing.Size(127, 23)
        Me.cboEstatus.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboEstatus, "ANTEPROYECTO: Propuesta sin financiamiento seguro." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NUEVO: Proyecto con financiamiento autorizado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CONTIN" & _
                "UIDAD: Proyecto antes aplicado y que requiere de mas financiamiento.")
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(634, 4)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(117, 12)
        Me.Label16.TabIndex = 146
        Me.Label16.Text = "Estatus"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabIdentificacion)
        Me.TabControl1.Controls.Add(Me.tabAlineaciones)
        Me.TabControl1.Controls.Add(Me.tabJustificacion)
        Me.TabControl1.Controls.Add(Me.tabProgramacion_Tecnica)
        Me.TabControl1.Controls.Add(Me.tabProgramacion_Presupuestal)
        Me.TabControl1.Controls.Add(Me.tabCuerpo)
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TabControl1.ItemSize = New System.Drawing.Size(160, 25)
        Me.TabControl1.Location = New System.Drawing.Point(1, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(793, 566)
        Me.TabControl1.TabIndex = 131
        '
        'tabIdentificacion
        '
        Me.tabIdentificacion.Controls.Add(Me.txtId_Gestion)
        Me.tabIdentificacion.Controls.Add(Me.cmdCorreo)
        Me.tabIdentificacion.Controls.Add(Me.chkIdentificacion)
        Me.tabIdentificacion.Controls.Add(Me.cmdResponsable_Asignar)
        Me.tabIdentificacion.Controls.Add(Me.txtId_Proyecto)
        Me.tabIdentificacion.Controls.Add(Me.txtClave_Presupuestal)
        Me.tabIdentificacion.Controls.Add(Me.cboEstatus)
        Me.tabIdentificacion.Controls.Add(Me.txtId_Proyecto_Anterior)
        Me.tabIdentificacion.Controls.Add(Me.Label16)
        Me.tabIdentificacion.Controls.Add(Me.gbIdentificacion_2)
        Me.tabIdentificacion.Controls.Add(Me.gbIdentificacion_1)
        Me.tabIdentificacion.Controls.Add(Me.txtNum_Proyecto)
        Me.tabIdentificacion.Controls.Add(Me.Label4)
        Me.tabIdentificacion.Controls.Add(Me.lblClave_Presupuestal)
        Me.tabIdentificacion.Location = New System.Drawing.Point(4, 29)
        Me.tabIdentificacion.Name = "tabIdentificacion"
        Me.tabIdentificacion.Padding = New System.Windows.Forms.Padding(3)
        Me.tabIdentificacion.Size = New System.Drawing.Size(785, 533)
        Me.tabIdentificacion.TabIndex = 0
        Me.tabIdentificacion.Text = "IDENTIFICACIÓN"
        Me.tabIdentificacion.UseVisualStyleBackColor = True
        '
        'txtId_Gestion
        '
        Me.txtId_Gestion._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Gestion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Gestion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Gestion._Formato_Numero = ""
        Me.txtId_Gestion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Gestion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Gestion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Gestion._Solo_Lectura = False
        Me.txtId_Gestion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtId_Gestion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Gestion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Gestion.BackColor = System.Drawing.Color.White
        Me.txtId_Gestion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Gestion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Gestion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Gestion.Location = New System.Drawing.Point(473, 14)
        Me.txtId_Gestion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Gestion.MaxLength = 20
        Me.txtId_Gestion.Name = "txtId_Gestion"
        Me.txtId_Gestion.Size = New System.Drawing.Size(50, 23)
        Me.txtId_Gestion.TabIndex = 158
        Me.txtId_Gestion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Gestion.Visible = False
        '
        'cmdCorreo
        '
        Me.cmdCorreo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdCorreo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorreo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCorreo.Location = New System.Drawing.Point(313, 14)
        Me.cmdCorreo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdCorreo.Name = "cmdCorreo"
        Me.cmdCorreo.Size = New System.Drawing.Size(65, 26)
        Me.cmdCorreo.TabIndex = 157
        Me.cmdCorreo.Text = "Correo"
        Me.cmdCorreo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdCorreo, "Enviar correo")
        Me.cmdCorreo.UseVisualStyleBackColor = True
        '
        'cmdResponsable_Asignar
        '
        Me.cmdResponsable_Asignar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cmdResponsable_Asignar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResponsable_Asignar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdResponsable_Asignar.Location = New System.Drawing.Point(168, 14)
        Me.cmdResponsable_Asignar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdResponsable_Asignar.Name = "cmdResponsable_Asignar"
        Me.cmdResponsable_Asignar.Size = New System.Drawing.Size(145, 26)
        Me.cmdResponsable_Asignar.TabIndex = 148
        Me.cmdResponsable_Asignar.Text = "Asignar Responsable"
        Me.cmdResponsable_Asignar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdResponsable_Asignar, "Asignar responsable a este proyecto")
        Me.cmdResponsable_Asignar.UseVisualStyleBackColor = True
        Me.cmdResponsable_Asignar.Visible = False
        '
        'lblClave_Presupuestal
        '
        Me.lblClave_Presupuestal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblClave_Presupuestal.BackColor = System.Drawing.Color.Transparent
        Me.lblClave_Presupuestal.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClave_Presupuestal.ForeColor = System.Drawing.Color.Navy
        Me.lblClave_Presupuestal.Location = New System.Drawing.Point(527, 3)
        Me.lblClave_Presupuestal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClave_Presupuestal.Name = "lblClave_Presupuestal"
        Me.lblClave_Presupuestal.Size = New System.Drawing.Size(96, 13)
        Me.lblClave_Presupuestal.TabIndex = 147
        Me.lblClave_Presupuestal.Text = "Proyecto anterior"
        Me.lblClave_Presupuestal.Visible = False
        '
        'tabAlineaciones
        '
        Me.tabAlineaciones.Controls.Add(Me.chkAlineacion)
        Me.tabAlineaciones.Controls.Add(Me.gbAlineacion_3)
        Me.tabAlineaciones.Controls.Add(Me.gbAlineacion_5)
        Me.tabAlineaciones.Controls.Add(Me.gbAlineacion_2)
        Me.tabAlineaciones.Controls.Add(Me.gbAlineacion_1)
        Me.tabAlineaciones.Controls.Add(Me.gbAlineacion_4)
        Me.tabAlineaciones.Location = New System.Drawing.Point(4, 29)
        Me.tabAlineaciones.Name = "tabAlineaciones"
        Me.tabAlineaciones.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAlineaciones.Size = New System.Drawing.Size(785, 533)
        Me.tabAlineaciones.TabIndex = 1
        Me.tabAlineaciones.Text = "ALINEACIÓN"
        Me.tabAlineaciones.UseVisualStyleBackColor = True
        '
        'chkAlineacion
        '
        Me.chkAlineacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAlineacion.AutoSize = True
        Me.chkAlineacion.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAlineacion.Enabled = False
        Me.chkAlineacion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAlineacion.ForeColor = System.Drawing.Color.Red
        Me.chkAlineacion.Location = New System.Drawing.Point(668, 513)
        Me.chkAlineacion.Name = "chkAlineacion"
        Me.chkAlineacion.Size = New System.Drawing.Size(103, 19)
        Me.chkAlineacion.TabIndex = 157
        Me.chkAlineacion.Text = "POR VALIDAR"
        Me.chkAlineacion.UseVisualStyleBackColor = True
        '
        'gbAlineacion_3
        '
        Me.gbAlineacion_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAlineacion_3.Controls.Add(Me.cmdPDI2018_Politica_Eliminar)
        Me.gbAlineacion_3.Controls.Add(Me.cmdPDI2018_Politica_Agregar)
        Me.gbAlineacion_3.Controls.Add(Me.Grid_PDI2018_Politicas)
        Me.gbAlineacion_3.Location = New System.Drawing.Point(463, 292)
        Me.gbAlineacion_3.Name = "gbAlineacion_3"
        Me.gbAlineacion_3.Size = New System.Drawing.Size(314, 221)
        Me.gbAlineacion_3.TabIndex = 7
        Me.gbAlineacion_3.TabStop = False
        Me.gbAlineacion_3.Text = "Alineación con PDI 2018 (Políticas)"
        '
        'cmdPDI2018_Politica_Eliminar
        '
        Me.cmdPDI2018_Politica_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPDI2018_Politica_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPDI2018_Politica_Eliminar.Image = CType(resources.GetObject("cmdPDI2018_Politica_Eliminar.Image"), System.Drawing.Image)
        Me.cmdPDI2018_Politica_Eliminar.Location = New System.Drawing.Point(276, 7)
        Me.cmdPDI2018_Politica_Eliminar.Name = "cmdPDI2018_Politica_Eliminar"
        Me.cmdPDI2018_Politica_Eliminar.Size = New System.Drawing.Size(26, 24)
        Me.cmdPDI2018_Politica_Eliminar.TabIndex = 7
        Me.cmdPDI2018_Politica_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPDI2018_Politica_Eliminar, "Eliminar atributo y política institucional")
        Me.cmdPDI2018_Politica_Eliminar.UseVisualStyleBackColor = True
        Me.cmdPDI2018_Politica_Eliminar.Visible = False
        '
        'cmdPDI2018_Politica_Agregar
        '
        Me.cmdPDI2018_Politica_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPDI2018_Politica_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPDI2018_Politica_Agregar.Image = CType(resources.GetObject("cmdPDI2018_Politica_Agregar.Image"), System.Drawing.Image)
        Me.cmdPDI2018_Politica_Agregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPDI2018_Politica_Agregar.Location = New System.Drawing.Point(161, 7)
        Me.cmdPDI2018_Politica_Agregar.Name = "cmdPDI2018_Politica_Agregar"
        Me.cmdPDI2018_Politica_Agregar.Size = New System.Drawing.Size(114, 24)
        Me.cmdPDI2018_Politica_Agregar.TabIndex = 6
        Me.cmdPDI2018_Politica_Agregar.Text = "Agregar Política"
        Me.cmdPDI2018_Politica_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPDI2018_Politica_Agregar, "Agregar política institucional")
        Me.cmdPDI2018_Politica_Agregar.UseVisualStyleBackColor = True
        Me.cmdPDI2018_Politica_Agregar.Visible = False
        '
        'Grid_PDI2018_Politicas
        '
        Me.Grid_PDI2018_Politicas.AllowUserToAddRows = False
        Me.Grid_PDI2018_Politicas.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_PDI2018_Politicas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_PDI2018_Politicas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_PDI2018_Politicas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_PDI2018_Politicas.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_PDI2018_Politicas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_PDI2018_Politicas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_PDI2018_Politicas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_PDI2018_Politicas.Location = New System.Drawing.Point(7, 15)
        Me.Grid_PDI2018_Politicas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_PDI2018_Politicas.MultiSelect = False
        Me.Grid_PDI2018_Politicas.Name = "Grid_PDI2018_Politicas"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_PDI2018_Politicas.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
    End Sub

End Class
