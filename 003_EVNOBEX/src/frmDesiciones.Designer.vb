<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesiciones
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblMensaje = New System.Windows.Forms.Label
        Me.cmdBoton_2 = New System.Windows.Forms.Button
        Me.cmdBoton_1 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblMensaje)
        Me.GroupBox1.Controls.Add(Me.cmdBoton_2)
        Me.GroupBox1.Controls.Add(Me.cmdBoton_1)
        Me.GroupBox1.Location = New System.Drawing.Point(5, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(227, 129)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblMensaje
        '
        Me.lblMensaje.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMensaje.ForeColor = System.Drawing.Color.White
        Me.lblMensaje.Location = New System.Drawing.Point(7, 14)
        Me.lblMensaje.Name = "lblMensaje"
        Me.lblMensaje.Size = New System.Drawing.Size(213, 63)
        Me.lblMensaje.TabIndex = 3
        Me.lblMensaje.Text = "Label1"
        '
        'cmdBoton_2
        '
        Me.cmdBoton_2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBoton_2.ForeColor = System.Drawing.Color.Navy
        Me.cmdBoton_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBoton_2.Location = New System.Drawing.Point(120, 80)
        Me.cmdBoton_2.Name = "cmdBoton_2"
        Me.cmdBoton_2.Size = New System.Drawing.Size(95, 45)
        Me.cmdBoton_2.TabIndex = 1
        Me.cmdBoton_2.Text = "Button2"
        Me.cmdBoton_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdBoton_2.UseVisualStyleBackColor = True
        '
        'cmdBoton_1
        '
        Me.cmdBoton_1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBoton_1.ForeColor = System.Drawing.Color.Navy
        Me.cmdBoton_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBoton_1.Location = New System.Drawing.Point(12, 80)
        Me.cmdBoton_1.Name = "cmdBoton_1"
        Me.cmdBoton_1.Size = New System.Drawing.Size(95, 45)
        Me.cmdBoton_1.TabIndex = 0
        Me.cmdBoton_1.Text = "Button1"
        Me.cmdBoton_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdBoton_1.UseVisualStyleBackColor = True
        '
        'frmDesiciones
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(234, 132)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDesiciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Título"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBoton_1 As System.Windows.Forms.Button
    Friend WithEvents cmdBoton_2 As System.Windows.Forms.Button
    Friend WithEvents lblMensaje As System.Windows.Forms.Label
End Class
