<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Beneficiarios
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

    Friend WithEvents txtDirectos_Hombre As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents cboBeneficiarios As JaltaRix.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblProyecto As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDirectos_Mujer As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtIndirectos_Mujer As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIndirectos_Hombre As JaltaRix.TextBox

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtDirectos_Hombre = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cboBeneficiarios = New JaltaRix.ComboBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblProyecto = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtDirectos_Mujer = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtIndirectos_Mujer = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtIndirectos_Hombre = New JaltaRix.TextBox(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDirectos_Hombre
        '
        Me.txtDirectos_Hombre._Fondo_Activo = System.Drawing.Color.White
        Me.txtDirectos_Hombre._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtDirectos_Hombre._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtDirectos_Hombre._Formato_Numero = "0"
        Me.txtDirectos_Hombre._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDirectos_Hombre._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDirectos_Hombre._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtDirectos_Hombre._Solo_Lectura = False
        Me.txtDirectos_Hombre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtDirectos_Hombre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDirectos_Hombre.BackColor = System.Drawing.Color.White
        Me.txtDirectos_Hombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDirectos_Hombre.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDirectos_Hombre.ForeColor = System.Drawing.Color.Black
        Me.txtDirectos_Hombre.Location = New System.Drawing.Point(15, 38)
        Me.txtDirectos_Hombre.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDirectos_Hombre.MaxLength = 100
        Me.txtDirectos_Hombre.Name = "txtDirectos_Hombre"
        Me.txtDirectos_Hombre.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDirectos_Hombre.Size = New System.Drawing.Size(70, 31)
        Me.txtDirectos_Hombre.TabIndex = 2
        Me.txtDirectos_Hombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 12)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Hombres"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdAccion
        '
        Me.cmdAccion.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(242, 213)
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
        Me.cmdCancelar.Location = New System.Drawing.Point(326, 213)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(70, 42)
        Me.cmdCancelar.TabIndex = 7
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cboBeneficiarios
        '
        Me.cboBeneficiarios._Fondo_Activo = System.Drawing.Color.White
        Me.cboBeneficiarios._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboBeneficiarios._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboBeneficiarios._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboBeneficiarios._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboBeneficiarios._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboBeneficiarios._Solo_Lectura = False
        Me.cboBeneficiarios.BackColor = System.Drawing.Color.White
        Me.cboBeneficiarios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBeneficiarios.DropDownWidth = 155
        Me.cboBeneficiarios.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBeneficiarios.ForeColor = System.Drawing.Color.Black
        Me.cboBeneficiarios.FormattingEnabled = True
        Me.cboBeneficiarios.Location = New System.Drawing.Point(12, 65)
        Me.cboBeneficiarios.Name = "cboBeneficiarios"
        Me.cboBeneficiarios.Size = New System.Drawing.Size(384, 26)
        Me.cboBeneficiarios.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(10, 53)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 12)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Beneficiario"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDirectos_Mujer)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDirectos_Hombre)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 85)
        Me.GroupBox1.TabIndex = 159
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Directos"
        '
        'txtDirectos_Mujer
        '
        Me.txtDirectos_Mujer._Fondo_Activo = System.Drawing.Color.White
        Me.txtDirectos_Mujer._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtDirectos_Mujer._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtDirectos_Mujer._Formato_Numero = "0"
        Me.txtDirectos_Mujer._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDirectos_Mujer._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDirectos_Mujer._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtDirectos_Mujer._Solo_Lectura = False
        Me.txtDirectos_Mujer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtDirectos_Mujer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDirectos_Mujer.BackColor = System.Drawing.Color.White
        Me.txtDirectos_Mujer.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDirectos_Mujer.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDirectos_Mujer.ForeColor = System.Drawing.Color.Black
        Me.txtDirectos_Mujer.Location = New System.Drawing.Point(98, 39)
        Me.txtDirectos_Mujer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDirectos_Mujer.MaxLength = 100
        Me.txtDirectos_Mujer.Name = "txtDirectos_Mujer"
        Me.txtDirectos_Mujer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDirectos_Mujer.Size = New System.Drawing.Size(70, 31)
        Me.txtDirectos_Mujer.TabIndex = 160
        Me.txtDirectos_Mujer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(92, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 161
        Me.Label1.Text = "Mujeres"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtIndirectos_Mujer)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtIndirectos_Hombre)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(216, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 85)
        Me.GroupBox2.TabIndex = 160
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Indirectos"
        '
        'txtIndirectos_Mujer
        '
        Me.txtIndirectos_Mujer._Fondo_Activo = System.Drawing.Color.White
        Me.txtIndirectos_Mujer._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtIndirectos_Mujer._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtIndirectos_Mujer._Formato_Numero = "0"
        Me.txtIndirectos_Mujer._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIndirectos_Mujer._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIndirectos_Mujer._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtIndirectos_Mujer._Solo_Lectura = False
        Me.txtIndirectos_Mujer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtIndirectos_Mujer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtIndirectos_Mujer.BackColor = System.Drawing.Color.White
        Me.txtIndirectos_Mujer.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIndirectos_Mujer.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndirectos_Mujer.ForeColor = System.Drawing.Color.Black
        Me.txtIndirectos_Mujer.Location = New System.Drawing.Point(98, 38)
        Me.txtIndirectos_Mujer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtIndirectos_Mujer.MaxLength = 100
        Me.txtIndirectos_Mujer.Name = "txtIndirectos_Mujer"
        Me.txtIndirectos_Mujer.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIndirectos_Mujer.Size = New System.Drawing.Size(70, 31)
        Me.txtIndirectos_Mujer.TabIndex = 160
        Me.txtIndirectos_Mujer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(92, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "Mujeres"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(12, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 12)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Hombres"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtIndirectos_Hombre
        '
        Me.txtIndirectos_Hombre._Fondo_Activo = System.Drawing.Color.White
        Me.txtIndirectos_Hombre._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtIndirectos_Hombre._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtIndirectos_Hombre._Formato_Numero = "0"
        Me.txtIndirectos_Hombre._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIndirectos_Hombre._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtIndirectos_Hombre._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtIndirectos_Hombre._Solo_Lectura = False
        Me.txtIndirectos_Hombre.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtIndirectos_Hombre.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtIndirectos_Hombre.BackColor = System.Drawing.Color.White
        Me.txtIndirectos_Hombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtIndirectos_Hombre.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndirectos_Hombre.ForeColor = System.Drawing.Color.Black
        Me.txtIndirectos_Hombre.Location = New System.Drawing.Point(15, 38)
        Me.txtIndirectos_Hombre.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtIndirectos_Hombre.MaxLength = 100
        Me.txtIndirectos_Hombre.Name = "txtIndirectos_Hombre"
        Me.txtIndirectos_Hombre.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIndirectos_Hombre.Size = New System.Drawing.Size(70, 31)
        Me.txtIndirectos_Hombre.TabIndex = 2
        Me.txtIndirectos_Hombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmProyectos_Beneficiarios
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(408, 265)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblProyecto)
        Me.Controls.Add(Me.cboBeneficiarios)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdAccion)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Beneficiarios"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BENEFICIARIOS"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
