<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcceso
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Foto_Empresa = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cboGestiones = New JaltaRix.ComboBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Foto_Usuario = New System.Windows.Forms.PictureBox()
        Me.txtNick = New System.Windows.Forms.TextBox()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Foto_Empresa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Foto_Usuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(12, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 22)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Contraseña.-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPassword
        '
        Me.txtPassword.BackColor = System.Drawing.Color.White
        Me.txtPassword.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.ForeColor = System.Drawing.Color.Black
        Me.txtPassword.Location = New System.Drawing.Point(15, 100)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(190, 27)
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 22)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Usuario.-"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Foto_Empresa)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 270)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'Foto_Empresa
        '
        Me.Foto_Empresa.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Foto_Empresa.Image = My.Resources.Resources.LogoTelrelin
        Me.Foto_Empresa.Location = New System.Drawing.Point(11, 16)
        Me.Foto_Empresa.Name = "Foto_Empresa"
        Me.Foto_Empresa.Size = New System.Drawing.Size(250, 244)
        Me.Foto_Empresa.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Foto_Empresa.TabIndex = 16
        Me.Foto_Empresa.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboGestiones)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Foto_Usuario)
        Me.GroupBox2.Controls.Add(Me.txtNick)
        Me.GroupBox2.Controls.Add(Me.txtPassword)
        Me.GroupBox2.Controls.Add(Me.cmdAceptar)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(285, -5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 270)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        '
        'cboGestiones
        '
        Me.cboGestiones._Fondo_Activo = System.Drawing.Color.White
        Me.cboGestiones._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboGestiones._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboGestiones._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboGestiones._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboGestiones._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboGestiones._Solo_Lectura = False
        Me.cboGestiones.BackColor = System.Drawing.Color.White
        Me.cboGestiones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGestiones.DropDownWidth = 155
        Me.cboGestiones.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold)
        Me.cboGestiones.ForeColor = System.Drawing.Color.Black
        Me.cboGestiones.FormattingEnabled = True
        Me.cboGestiones.Location = New System.Drawing.Point(15, 158)
        Me.cboGestiones.Name = "cboGestiones"
        Me.cboGestiones.Size = New System.Drawing.Size(190, 28)
        Me.cboGestiones.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Font = New System.Drawing.Font("Georgia", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(12, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 22)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Gestión-"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Foto_Usuario
        '
        Me.Foto_Usuario.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Foto_Usuario.Image = My.Resources.Resources.Usuario_16
        Me.Foto_Usuario.Location = New System.Drawing.Point(15, 205)
        Me.Foto_Usuario.Name = "Foto_Usuario"
        Me.Foto_Usuario.Size = New System.Drawing.Size(51, 38)
        Me.Foto_Usuario.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Foto_Usuario.TabIndex = 17
        Me.Foto_Usuario.TabStop = False
        '
        'txtNick
        '
        Me.txtNick.BackColor = System.Drawing.Color.White
        Me.txtNick.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNick.ForeColor = System.Drawing.Color.Black
        Me.txtNick.Location = New System.Drawing.Point(15, 40)
        Me.txtNick.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNick.Name = "txtNick"
        Me.txtNick.Size = New System.Drawing.Size(190, 27)
        Me.txtNick.TabIndex = 0
        '
        'cmdAceptar
        '
        Me.cmdAceptar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAceptar.FlatAppearance.BorderSize = 0
        Me.cmdAceptar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAceptar.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.ForeColor = System.Drawing.Color.Navy
        Me.cmdAceptar.Image = My.Resources.Resources.Llave_48
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAceptar.Location = New System.Drawing.Point(94, 205)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(111, 53)
        Me.cmdAceptar.TabIndex = 3
        Me.cmdAceptar.Text = "Acceso"
        Me.cmdAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAceptar.UseVisualStyleBackColor = False
        '
        'frmAcceso
        '
        Me.AcceptButton = Me.cmdAceptar
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(509, 271)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAcceso"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acceso al Sistema"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Foto_Empresa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Foto_Usuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents Foto_Empresa As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Foto_Usuario As System.Windows.Forms.PictureBox
    Friend WithEvents txtNick As System.Windows.Forms.TextBox
    Friend WithEvents cboGestiones As JaltaRix.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
