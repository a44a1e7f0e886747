<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCorreo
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCorreo = New System.Windows.Forms.Button()
        Me.cmdDestinatario_Agregar = New System.Windows.Forms.Button()
        Me.cmdDestinatario_Eliminar = New System.Windows.Forms.Button()
        Me.cmdAdjuntar = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMensaje = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lstDestinatarios = New System.Windows.Forms.ListBox()
        Me.lblAdjuntar = New System.Windows.Forms.Label()
        Me.cboAsuntos = New JaltaRix.ComboBox(Me.components)
        Me.SuspendLayout()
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
        'cmdCorreo
        '
        Me.cmdCorreo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCorreo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorreo.Image = Global.EVNOBEX.My.Resources.Resources.Mensaje_16
        Me.cmdCorreo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCorreo.Location = New System.Drawing.Point(616, 430)
        Me.cmdCorreo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdCorreo.Name = "cmdCorreo"
        Me.cmdCorreo.Size = New System.Drawing.Size(65, 30)
        Me.cmdCorreo.TabIndex = 174
        Me.cmdCorreo.Text = "Enviar"
        Me.cmdCorreo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdCorreo, "Enviar correo")
        Me.cmdCorreo.UseVisualStyleBackColor = True
        '
        'cmdDestinatario_Agregar
        '
        Me.cmdDestinatario_Agregar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDestinatario_Agregar.Image = Global.EVNOBEX.My.Resources.Resources.Mas_16
        Me.cmdDestinatario_Agregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDestinatario_Agregar.Location = New System.Drawing.Point(655, 23)
        Me.cmdDestinatario_Agregar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdDestinatario_Agregar.Name = "cmdDestinatario_Agregar"
        Me.cmdDestinatario_Agregar.Size = New System.Drawing.Size(25, 23)
        Me.cmdDestinatario_Agregar.TabIndex = 180
        Me.cmdDestinatario_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdDestinatario_Agregar, "Agregar destinatario")
        Me.cmdDestinatario_Agregar.UseVisualStyleBackColor = True
        '
        'cmdDestinatario_Eliminar
        '
        Me.cmdDestinatario_Eliminar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDestinatario_Eliminar.Image = Global.EVNOBEX.My.Resources.Resources.Menos_16
        Me.cmdDestinatario_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDestinatario_Eliminar.Location = New System.Drawing.Point(655, 45)
        Me.cmdDestinatario_Eliminar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdDestinatario_Eliminar.Name = "cmdDestinatario_Eliminar"
        Me.cmdDestinatario_Eliminar.Size = New System.Drawing.Size(25, 23)
        Me.cmdDestinatario_Eliminar.TabIndex = 181
        Me.cmdDestinatario_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdDestinatario_Eliminar, "Eliminar destinatario")
        Me.cmdDestinatario_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdAdjuntar
        '
        Me.cmdAdjuntar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdjuntar.Image = Global.EVNOBEX.My.Resources.Resources.Modificar_16
        Me.cmdAdjuntar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAdjuntar.Location = New System.Drawing.Point(12, 123)
        Me.cmdAdjuntar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdAdjuntar.Name = "cmdAdjuntar"
        Me.cmdAdjuntar.Size = New System.Drawing.Size(80, 24)
        Me.cmdAdjuntar.TabIndex = 182
        Me.cmdAdjuntar.Text = "Adjuntar"
        Me.cmdAdjuntar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.cmdAdjuntar, "Adjuntar archivo")
        Me.cmdAdjuntar.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 14)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "Destinatarios.-"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 14)
        Me.Label1.TabIndex = 171
        Me.Label1.Text = "Asunto.-"
        '
        'txtMensaje
        '
        Me.txtMensaje._Fondo_Activo = System.Drawing.Color.White
        Me.txtMensaje._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtMensaje._Fondo_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtMensaje._Formato_Numero = ""
        Me.txtMensaje._Fuente_Activa = System.Drawing.Color.Black
        Me.txtMensaje._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtMensaje._Fuente_Seleccionada = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMensaje._Solo_Lectura = False
        Me.txtMensaje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMensaje.BackColor = System.Drawing.Color.White
        Me.txtMensaje.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMensaje.ForeColor = System.Drawing.Color.Black
        Me.txtMensaje.Location = New System.Drawing.Point(12, 179)
        Me.txtMensaje.MaxLength = 0
        Me.txtMensaje.Multiline = True
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMensaje.Size = New System.Drawing.Size(668, 245)
        Me.txtMensaje.TabIndex = 172
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 14)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Mensaje.-"
        '
        'lstDestinatarios
        '
        Me.lstDestinatarios.ColumnWidth = 200
        Me.lstDestinatarios.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDestinatarios.FormattingEnabled = True
        Me.lstDestinatarios.ItemHeight = 19
        Me.lstDestinatarios.Location = New System.Drawing.Point(12, 24)
        Me.lstDestinatarios.MultiColumn = True
        Me.lstDestinatarios.Name = "lstDestinatarios"
        Me.lstDestinatarios.Size = New System.Drawing.Size(643, 42)
        Me.lstDestinatarios.TabIndex = 179
        '
        'lblAdjuntar
        '
        Me.lblAdjuntar.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjuntar.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdjuntar.ForeColor = System.Drawing.Color.Navy
        Me.lblAdjuntar.Location = New System.Drawing.Point(98, 123)
        Me.lblAdjuntar.Name = "lblAdjuntar"
        Me.lblAdjuntar.Size = New System.Drawing.Size(582, 39)
        Me.lblAdjuntar.TabIndex = 183
        Me.lblAdjuntar.Text = "lblAdjuntar"
        Me.lblAdjuntar.Visible = False
        '
        'cboAsuntos
        '
        Me.cboAsuntos._Fondo_Activo = System.Drawing.Color.White
        Me.cboAsuntos._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboAsuntos._Fondo_Seleccionado = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cboAsuntos._Fuente_Activa = System.Drawing.Color.Black
        Me.cboAsuntos._Fuente_Inactiva = System.Drawing.Color.Black
        Me.cboAsuntos._Fuente_Seleccionada = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboAsuntos._Solo_Lectura = False
        Me.cboAsuntos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAsuntos.BackColor = System.Drawing.Color.White
        Me.cboAsuntos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAsuntos.DropDownWidth = 155
        Me.cboAsuntos.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAsuntos.ForeColor = System.Drawing.Color.Black
        Me.cboAsuntos.FormattingEnabled = True
        Me.cboAsuntos.Location = New System.Drawing.Point(12, 91)
        Me.cboAsuntos.Name = "cboAsuntos"
        Me.cboAsuntos.Size = New System.Drawing.Size(668, 26)
        Me.cboAsuntos.TabIndex = 184
        '
        'frmCorreo
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(694, 472)
        Me.Controls.Add(Me.cboAsuntos)
        Me.Controls.Add(Me.lblAdjuntar)
        Me.Controls.Add(Me.cmdAdjuntar)
        Me.Controls.Add(Me.cmdDestinatario_Eliminar)
        Me.Controls.Add(Me.cmdDestinatario_Agregar)
        Me.Controls.Add(Me.lstDestinatarios)
        Me.Controls.Add(Me.cmdCorreo)
        Me.Controls.Add(Me.txtMensaje)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimizeBox = False
        Me.Name = "frmCorreo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Envio de Correo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMensaje As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdCorreo As System.Windows.Forms.Button
    Friend WithEvents lstDestinatarios As System.Windows.Forms.ListBox
    Friend WithEvents cmdDestinatario_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdDestinatario_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdAdjuntar As System.Windows.Forms.Button
    Friend WithEvents lblAdjuntar As System.Windows.Forms.Label
    Friend WithEvents cboAsuntos As JaltaRix.ComboBox
End Class
