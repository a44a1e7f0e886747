<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendario_Doble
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
        Me.lblFecha_Inicial = New System.Windows.Forms.Label
        Me.lblFecha_Final = New System.Windows.Forms.Label
        Me.chkNo_Incluir_Fechas = New System.Windows.Forms.CheckBox
        Me.Calendario_Inicial = New System.Windows.Forms.DateTimePicker
        Me.Calendario_Final = New System.Windows.Forms.DateTimePicker
        Me.cmdAceptar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblFecha_Inicial
        '
        Me.lblFecha_Inicial.AutoSize = True
        Me.lblFecha_Inicial.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha_Inicial.ForeColor = System.Drawing.Color.Navy
        Me.lblFecha_Inicial.Location = New System.Drawing.Point(10, 10)
        Me.lblFecha_Inicial.Name = "lblFecha_Inicial"
        Me.lblFecha_Inicial.Size = New System.Drawing.Size(77, 17)
        Me.lblFecha_Inicial.TabIndex = 6
        Me.lblFecha_Inicial.Text = "Fecha Inicial"
        '
        'lblFecha_Final
        '
        Me.lblFecha_Final.AutoSize = True
        Me.lblFecha_Final.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha_Final.ForeColor = System.Drawing.Color.Navy
        Me.lblFecha_Final.Location = New System.Drawing.Point(10, 67)
        Me.lblFecha_Final.Name = "lblFecha_Final"
        Me.lblFecha_Final.Size = New System.Drawing.Size(71, 17)
        Me.lblFecha_Final.TabIndex = 7
        Me.lblFecha_Final.Text = "Fecha Final"
        '
        'chkNo_Incluir_Fechas
        '
        Me.chkNo_Incluir_Fechas.AutoSize = True
        Me.chkNo_Incluir_Fechas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkNo_Incluir_Fechas.ForeColor = System.Drawing.Color.Navy
        Me.chkNo_Incluir_Fechas.Location = New System.Drawing.Point(14, 109)
        Me.chkNo_Incluir_Fechas.Name = "chkNo_Incluir_Fechas"
        Me.chkNo_Incluir_Fechas.Size = New System.Drawing.Size(126, 21)
        Me.chkNo_Incluir_Fechas.TabIndex = 3
        Me.chkNo_Incluir_Fechas.Text = "No incluir Fechas"
        Me.chkNo_Incluir_Fechas.UseVisualStyleBackColor = True
        Me.chkNo_Incluir_Fechas.Visible = False
        '
        'Calendario_Inicial
        '
        Me.Calendario_Inicial.CalendarFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendario_Inicial.CalendarForeColor = System.Drawing.Color.Navy
        Me.Calendario_Inicial.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.Calendario_Inicial.CustomFormat = "dd/MMMM/yyyy"
        Me.Calendario_Inicial.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendario_Inicial.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Calendario_Inicial.Location = New System.Drawing.Point(13, 26)
        Me.Calendario_Inicial.Name = "Calendario_Inicial"
        Me.Calendario_Inicial.Size = New System.Drawing.Size(182, 25)
        Me.Calendario_Inicial.TabIndex = 0
        '
        'Calendario_Final
        '
        Me.Calendario_Final.CalendarFont = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendario_Final.CalendarForeColor = System.Drawing.Color.Navy
        Me.Calendario_Final.CalendarTitleForeColor = System.Drawing.Color.Navy
        Me.Calendario_Final.CustomFormat = "dd/MMMM/yyyy"
        Me.Calendario_Final.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Calendario_Final.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Calendario_Final.Location = New System.Drawing.Point(13, 83)
        Me.Calendario_Final.Name = "Calendario_Final"
        Me.Calendario_Final.Size = New System.Drawing.Size(182, 25)
        Me.Calendario_Final.TabIndex = 1
        '
        'cmdAceptar
        '
        Me.cmdAceptar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdAceptar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.ForeColor = System.Drawing.Color.Navy
        Me.cmdAceptar.Image = My.Resources.Resources.R_Siguiente_16
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAceptar.Location = New System.Drawing.Point(115, 144)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(80, 28)
        Me.cmdAceptar.TabIndex = 8
        Me.cmdAceptar.Text = "&Aceptar"
        Me.cmdAceptar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAceptar.UseVisualStyleBackColor = True
        '
        'frmCalendario_Doble
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(206, 176)
        Me.Controls.Add(Me.Calendario_Final)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.Calendario_Inicial)
        Me.Controls.Add(Me.lblFecha_Final)
        Me.Controls.Add(Me.lblFecha_Inicial)
        Me.Controls.Add(Me.chkNo_Incluir_Fechas)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalendario_Doble"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccionar Fechas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFecha_Inicial As System.Windows.Forms.Label
    Friend WithEvents lblFecha_Final As System.Windows.Forms.Label
    Friend WithEvents chkNo_Incluir_Fechas As System.Windows.Forms.CheckBox
    Friend WithEvents Calendario_Inicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents Calendario_Final As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
End Class
