<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpresora_Configurar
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
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.cmdAceptar = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.cboImpresora_Tickets = New JaltaRix.ComboBox(Me.components)
        Me.txtImpresora_Default = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTicketera = New System.Windows.Forms.Label
        Me.chk5cm = New System.Windows.Forms.RadioButton
        Me.chk7cm = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'cmdAceptar
        '
        Me.cmdAceptar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.Image = Global.EVNOBEX.My.Resources.Resources.Guardar_32
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAceptar.Location = New System.Drawing.Point(274, 151)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(68, 60)
        Me.cmdAceptar.TabIndex = 0
        Me.cmdAceptar.Text = "&Guardar"
        Me.cmdAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAceptar.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'cboImpresora_Tickets
        '
        Me.cboImpresora_Tickets._Fondo_Activo = System.Drawing.Color.White
        Me.cboImpresora_Tickets._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboImpresora_Tickets._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboImpresora_Tickets._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboImpresora_Tickets._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboImpresora_Tickets._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboImpresora_Tickets._Solo_Lectura = False
        Me.cboImpresora_Tickets.BackColor = System.Drawing.SystemColors.Window
        Me.cboImpresora_Tickets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboImpresora_Tickets.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboImpresora_Tickets.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboImpresora_Tickets.FormattingEnabled = True
        Me.cboImpresora_Tickets.Location = New System.Drawing.Point(14, 114)
        Me.cboImpresora_Tickets.Name = "cboImpresora_Tickets"
        Me.cboImpresora_Tickets.Size = New System.Drawing.Size(328, 28)
        Me.cboImpresora_Tickets.TabIndex = 2
        '
        'txtImpresora_Default
        '
        Me.txtImpresora_Default._Fondo_Activo = System.Drawing.Color.White
        Me.txtImpresora_Default._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtImpresora_Default._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtImpresora_Default._Formato_Numero = ""
        Me.txtImpresora_Default._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtImpresora_Default._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtImpresora_Default._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtImpresora_Default._Solo_Lectura = False
        Me.txtImpresora_Default.BackColor = System.Drawing.SystemColors.Window
        Me.txtImpresora_Default.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpresora_Default.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtImpresora_Default.Location = New System.Drawing.Point(14, 39)
        Me.txtImpresora_Default.Name = "txtImpresora_Default"
        Me.txtImpresora_Default.Size = New System.Drawing.Size(328, 27)
        Me.txtImpresora_Default.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Impresora por Default"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(12, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Impresora de Tickets"
        '
        'lblTicketera
        '
        Me.lblTicketera.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTicketera.ForeColor = System.Drawing.Color.Blue
        Me.lblTicketera.Location = New System.Drawing.Point(15, 143)
        Me.lblTicketera.Name = "lblTicketera"
        Me.lblTicketera.Size = New System.Drawing.Size(241, 68)
        Me.lblTicketera.TabIndex = 6
        Me.lblTicketera.Text = "Ticketera"
        '
        'chk5cm
        '
        Me.chk5cm.AutoSize = True
        Me.chk5cm.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk5cm.ForeColor = System.Drawing.Color.Navy
        Me.chk5cm.Location = New System.Drawing.Point(205, 95)
        Me.chk5cm.Name = "chk5cm"
        Me.chk5cm.Size = New System.Drawing.Size(55, 19)
        Me.chk5cm.TabIndex = 10
        Me.chk5cm.TabStop = True
        Me.chk5cm.Text = "5 cm."
        Me.chk5cm.UseVisualStyleBackColor = True
        '
        'chk7cm
        '
        Me.chk7cm.AutoSize = True
        Me.chk7cm.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk7cm.ForeColor = System.Drawing.Color.Navy
        Me.chk7cm.Location = New System.Drawing.Point(144, 95)
        Me.chk7cm.Name = "chk7cm"
        Me.chk7cm.Size = New System.Drawing.Size(55, 19)
        Me.chk7cm.TabIndex = 9
        Me.chk7cm.TabStop = True
        Me.chk7cm.Text = "7 cm."
        Me.chk7cm.UseVisualStyleBackColor = True
        '
        'frmImpresora_Configurar
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(351, 220)
        Me.Controls.Add(Me.chk5cm)
        Me.Controls.Add(Me.chk7cm)
        Me.Controls.Add(Me.lblTicketera)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtImpresora_Default)
        Me.Controls.Add(Me.cboImpresora_Tickets)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImpresora_Configurar"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurar Impresión"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents cboImpresora_Tickets As JaltaRix.ComboBox
    Friend WithEvents txtImpresora_Default As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTicketera As System.Windows.Forms.Label
    Friend WithEvents chk5cm As System.Windows.Forms.RadioButton
    Friend WithEvents chk7cm As System.Windows.Forms.RadioButton

End Class
