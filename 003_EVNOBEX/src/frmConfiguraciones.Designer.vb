<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfiguraciones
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCorreo = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCorreo_Pass = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCorreo_SMTP = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCorreo_Puerto = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Barra_Estado_Local.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 15)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Correo del remitente"
        '
        'txtCorreo
        '
        Me.txtCorreo._Fondo_Activo = System.Drawing.Color.White
        Me.txtCorreo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCorreo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCorreo._Formato_Numero = ""
        Me.txtCorreo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCorreo._Solo_Lectura = False
        Me.txtCorreo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCorreo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCorreo.BackColor = System.Drawing.Color.White
        Me.txtCorreo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtCorreo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorreo.ForeColor = System.Drawing.Color.Black
        Me.txtCorreo.Location = New System.Drawing.Point(12, 27)
        Me.txtCorreo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCorreo.MaxLength = 100
        Me.txtCorreo.Name = "txtCorreo"
        Me.txtCorreo.Size = New System.Drawing.Size(390, 26)
        Me.txtCorreo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(10, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 15)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Contraseña del correo"
        '
        'txtCorreo_Pass
        '
        Me.txtCorreo_Pass._Fondo_Activo = System.Drawing.Color.White
        Me.txtCorreo_Pass._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCorreo_Pass._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCorreo_Pass._Formato_Numero = ""
        Me.txtCorreo_Pass._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo_Pass._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo_Pass._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCorreo_Pass._Solo_Lectura = False
        Me.txtCorreo_Pass.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCorreo_Pass.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCorreo_Pass.BackColor = System.Drawing.Color.White
        Me.txtCorreo_Pass.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorreo_Pass.ForeColor = System.Drawing.Color.Black
        Me.txtCorreo_Pass.Location = New System.Drawing.Point(12, 75)
        Me.txtCorreo_Pass.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCorreo_Pass.MaxLength = 100
        Me.txtCorreo_Pass.Name = "txtCorreo_Pass"
        Me.txtCorreo_Pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCorreo_Pass.Size = New System.Drawing.Size(390, 26)
        Me.txtCorreo_Pass.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(10, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 15)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Servidor SMTP"
        '
        'txtCorreo_SMTP
        '
        Me.txtCorreo_SMTP._Fondo_Activo = System.Drawing.Color.White
        Me.txtCorreo_SMTP._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCorreo_SMTP._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCorreo_SMTP._Formato_Numero = ""
        Me.txtCorreo_SMTP._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo_SMTP._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo_SMTP._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCorreo_SMTP._Solo_Lectura = False
        Me.txtCorreo_SMTP.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCorreo_SMTP.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCorreo_SMTP.BackColor = System.Drawing.Color.White
        Me.txtCorreo_SMTP.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txtCorreo_SMTP.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorreo_SMTP.ForeColor = System.Drawing.Color.Black
        Me.txtCorreo_SMTP.Location = New System.Drawing.Point(12, 123)
        Me.txtCorreo_SMTP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCorreo_SMTP.MaxLength = 100
        Me.txtCorreo_SMTP.Name = "txtCorreo_SMTP"
        Me.txtCorreo_SMTP.Size = New System.Drawing.Size(300, 26)
        Me.txtCorreo_SMTP.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(320, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 15)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Puerto"
        '
        'txtCorreo_Puerto
        '
        Me.txtCorreo_Puerto._Fondo_Activo = System.Drawing.Color.White
        Me.txtCorreo_Puerto._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCorreo_Puerto._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCorreo_Puerto._Formato_Numero = ""
        Me.txtCorreo_Puerto._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo_Puerto._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCorreo_Puerto._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCorreo_Puerto._Solo_Lectura = False
        Me.txtCorreo_Puerto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCorreo_Puerto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCorreo_Puerto.BackColor = System.Drawing.Color.White
        Me.txtCorreo_Puerto.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorreo_Puerto.ForeColor = System.Drawing.Color.Black
        Me.txtCorreo_Puerto.Location = New System.Drawing.Point(322, 123)
        Me.txtCorreo_Puerto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCorreo_Puerto.MaxLength = 5
        Me.txtCorreo_Puerto.Name = "txtCorreo_Puerto"
        Me.txtCorreo_Puerto.Size = New System.Drawing.Size(80, 26)
        Me.txtCorreo_Puerto.TabIndex = 4
        Me.txtCorreo_Puerto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 166)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(414, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(210, 19)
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
        'frmConfiguraciones
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(414, 190)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCorreo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCorreo_Pass)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCorreo_SMTP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCorreo_Puerto)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmConfiguraciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Configuración del correo"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCorreo As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCorreo_Pass As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCorreo_SMTP As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCorreo_Puerto As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
End Class
