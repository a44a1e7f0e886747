<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPassword_Cambiar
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
        Me.components = New System.ComponentModel.Container
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPass_Nuevo = New JaltaRix.TextBox(Me.components)
        Me.cmdAceptar = New System.Windows.Forms.Button
        Me.txtNick = New JaltaRix.TextBox(Me.components)
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtPass_Anterior = New JaltaRix.TextBox(Me.components)
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.SteelBlue
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.txtPass_Nuevo)
        Me.GroupBox5.Controls.Add(Me.cmdAceptar)
        Me.GroupBox5.Controls.Add(Me.txtNick)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txtPass_Anterior)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(5, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(262, 170)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(10, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 15)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Contraseña Nueva"
        '
        'txtPass_Nuevo
        '
        Me.txtPass_Nuevo._Fondo_Activo = System.Drawing.Color.White
        Me.txtPass_Nuevo._Fondo_Inactivo = System.Drawing.Color.LightCyan
        Me.txtPass_Nuevo._Fondo_Seleccionado = System.Drawing.SystemColors.Window
        Me.txtPass_Nuevo._Formato_Numero = ""
        Me.txtPass_Nuevo._Fuente_Activa = System.Drawing.Color.Black
        Me.txtPass_Nuevo._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtPass_Nuevo._Fuente_Seleccionada = System.Drawing.Color.Black
        Me.txtPass_Nuevo._Solo_Lectura = False
        Me.txtPass_Nuevo.BackColor = System.Drawing.Color.White
        Me.txtPass_Nuevo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass_Nuevo.ForeColor = System.Drawing.Color.Black
        Me.txtPass_Nuevo.Location = New System.Drawing.Point(13, 129)
        Me.txtPass_Nuevo.MaxLength = 50
        Me.txtPass_Nuevo.Name = "txtPass_Nuevo"
        Me.txtPass_Nuevo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass_Nuevo.Size = New System.Drawing.Size(150, 25)
        Me.txtPass_Nuevo.TabIndex = 2
        Me.txtPass_Nuevo.UseSystemPasswordChar = True
        '
        'cmdAceptar
        '
        Me.cmdAceptar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAceptar.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.ForeColor = System.Drawing.Color.Navy
        Me.cmdAceptar.Image = My.Resources.Resources.Llave_48
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAceptar.Location = New System.Drawing.Point(169, 79)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(80, 75)
        Me.cmdAceptar.TabIndex = 3
        Me.cmdAceptar.Text = "&Cambiar"
        Me.cmdAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAceptar.UseVisualStyleBackColor = False
        '
        'txtNick
        '
        Me.txtNick._Fondo_Activo = System.Drawing.Color.White
        Me.txtNick._Fondo_Inactivo = System.Drawing.Color.LightCyan
        Me.txtNick._Fondo_Seleccionado = System.Drawing.SystemColors.Window
        Me.txtNick._Formato_Numero = ""
        Me.txtNick._Fuente_Activa = System.Drawing.Color.Black
        Me.txtNick._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtNick._Fuente_Seleccionada = System.Drawing.Color.Black
        Me.txtNick._Solo_Lectura = True
        Me.txtNick.BackColor = System.Drawing.Color.LightCyan
        Me.txtNick.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNick.ForeColor = System.Drawing.Color.Black
        Me.txtNick.Location = New System.Drawing.Point(13, 27)
        Me.txtNick.MaxLength = 20
        Me.txtNick.Name = "txtNick"
        Me.txtNick.ReadOnly = True
        Me.txtNick.Size = New System.Drawing.Size(236, 29)
        Me.txtNick.TabIndex = 4
        Me.txtNick.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(10, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(161, 15)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Nombre de Usuario"
        '
        'txtPass_Anterior
        '
        Me.txtPass_Anterior._Fondo_Activo = System.Drawing.Color.White
        Me.txtPass_Anterior._Fondo_Inactivo = System.Drawing.Color.LightCyan
        Me.txtPass_Anterior._Fondo_Seleccionado = System.Drawing.SystemColors.Window
        Me.txtPass_Anterior._Formato_Numero = ""
        Me.txtPass_Anterior._Fuente_Activa = System.Drawing.Color.Black
        Me.txtPass_Anterior._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtPass_Anterior._Fuente_Seleccionada = System.Drawing.Color.Black
        Me.txtPass_Anterior._Solo_Lectura = False
        Me.txtPass_Anterior.BackColor = System.Drawing.Color.White
        Me.txtPass_Anterior.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPass_Anterior.ForeColor = System.Drawing.Color.Black
        Me.txtPass_Anterior.Location = New System.Drawing.Point(13, 79)
        Me.txtPass_Anterior.MaxLength = 50
        Me.txtPass_Anterior.Name = "txtPass_Anterior"
        Me.txtPass_Anterior.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPass_Anterior.Size = New System.Drawing.Size(150, 25)
        Me.txtPass_Anterior.TabIndex = 1
        Me.txtPass_Anterior.UseSystemPasswordChar = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.SteelBlue
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(10, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 19)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Contraseña Actual"
        '
        'frmPassword_Cambiar
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(274, 185)
        Me.Controls.Add(Me.GroupBox5)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPassword_Cambiar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cambiar Contraseña"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPass_Anterior As JaltaRix.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtNick As JaltaRix.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPass_Nuevo As JaltaRix.TextBox
End Class
