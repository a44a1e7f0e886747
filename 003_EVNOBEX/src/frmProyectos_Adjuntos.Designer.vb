<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Adjuntos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProyectos_Adjuntos))
        Me.txtNombre = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cboTipo = New JaltaRix.ComboBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblProyecto = New System.Windows.Forms.Label()
        Me.chkAdjunto_1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdAdjunto_1 = New System.Windows.Forms.Button()
        Me.foto_Adjunto_1 = New System.Windows.Forms.PictureBox()
        Me.txtDescripcion = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.foto_Adjunto_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.txtNombre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNombre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNombre.BackColor = System.Drawing.Color.White
        Me.txtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.ForeColor = System.Drawing.Color.Black
        Me.txtNombre.Location = New System.Drawing.Point(12, 96)
        Me.txtNombre.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNombre.MaxLength = 100
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNombre.Size = New System.Drawing.Size(384, 26)
        Me.txtNombre.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(10, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 12)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Nombre del documento"
        '
        'cmdAccion
        '
        Me.cmdAccion.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(326, 286)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(70, 42)
        Me.cmdAccion.TabIndex = 6
        Me.cmdAccion.Text = "Accion"
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Image = My.Resources.Deshacer_16
        Me.cmdCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(326, 350)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(70, 42)
        Me.cmdCancelar.TabIndex = 7
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cboTipo
        '
        Me.cboTipo._Fondo_Activo = System.Drawing.Color.White
        Me.cboTipo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboTipo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboTipo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboTipo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboTipo._Solo_Lectura = False
        Me.cboTipo.BackColor = System.Drawing.Color.White
        Me.cboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipo.DropDownWidth = 155
        Me.cboTipo.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTipo.ForeColor = System.Drawing.Color.Black
        Me.cboTipo.FormattingEnabled = True
        Me.cboTipo.Location = New System.Drawing.Point(12, 51)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(384, 26)
        Me.cboTipo.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(10, 39)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 12)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Tipo de documento"
        '
        'lblProyecto
        '
        Me.lblProyecto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProyecto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProyecto.ForeColor = System.Drawing.Color.Navy
        Me.lblProyecto.Location = New System.Drawing.Point(12, 9)
        Me.lblProyecto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(384, 21)
        Me.lblProyecto.TabIndex = 158
        Me.lblProyecto.Text = "Proyecto"
        Me.lblProyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAdjunto_1
        '
        Me.chkAdjunto_1.AutoSize = True
        Me.chkAdjunto_1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdjunto_1.ForeColor = System.Drawing.Color.Maroon
        Me.chkAdjunto_1.Location = New System.Drawing.Point(4, 10)
        Me.chkAdjunto_1.Name = "chkAdjunto_1"
        Me.chkAdjunto_1.Size = New System.Drawing.Size(63, 19)
        Me.chkAdjunto_1.TabIndex = 177
        Me.chkAdjunto_1.Text = "Accion"
        Me.chkAdjunto_1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdAdjunto_1)
        Me.GroupBox1.Controls.Add(Me.foto_Adjunto_1)
        Me.GroupBox1.Controls.Add(Me.chkAdjunto_1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(13, 257)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(189, 139)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'cmdAdjunto_1
        '
        Me.cmdAdjunto_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_1.Image = CType(resources.GetObject("cmdAdjunto_1.Image"), System.Drawing.Image)
        Me.cmdAdjunto_1.Location = New System.Drawing.Point(159, 110)
        Me.cmdAdjunto_1.Name = "cmdAdjunto_1"
        Me.cmdAdjunto_1.Size = New System.Drawing.Size(25, 25)
        Me.cmdAdjunto_1.TabIndex = 20
        Me.cmdAdjunto_1.UseVisualStyleBackColor = True
        '
        'foto_Adjunto_1
        '
        Me.foto_Adjunto_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.foto_Adjunto_1.BackColor = System.Drawing.Color.Transparent
        Me.foto_Adjunto_1.Image = My.Resources.Apuntes_48
        Me.foto_Adjunto_1.InitialImage = My.Resources.Hoja_16
        Me.foto_Adjunto_1.Location = New System.Drawing.Point(3, 26)
        Me.foto_Adjunto_1.Name = "foto_Adjunto_1"
        Me.foto_Adjunto_1.Size = New System.Drawing.Size(182, 110)
        Me.foto_Adjunto_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.foto_Adjunto_1.TabIndex = 113
        Me.foto_Adjunto_1.TabStop = False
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
        Me.txtDescripcion.Location = New System.Drawing.Point(12, 148)
        Me.txtDescripcion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDescripcion.MaxLength = 1000
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescripcion.Size = New System.Drawing.Size(384, 104)
        Me.txtDescripcion.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 12)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "Descripción"
        '
        'frmProyectos_Adjuntos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(408, 404)
        Me.Controls.Add(Me.txtDescripcion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblProyecto)
        Me.Controls.Add(Me.cboTipo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdAccion)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Adjuntos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documentos adjuntos"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.foto_Adjunto_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNombre As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents cboTipo As JaltaRix.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblProyecto As System.Windows.Forms.Label
    Friend WithEvents chkAdjunto_1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAdjunto_1 As System.Windows.Forms.Button
    Friend WithEvents foto_Adjunto_1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtDescripcion As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
