<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcceso_Sucursales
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
        Me.cmdAceptar = New System.Windows.Forms.Button
        Me.lblSucursales = New System.Windows.Forms.Label
        Me.cboSucursales = New JaltaRix.ComboBox(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdAceptar
        '
        Me.cmdAceptar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdAceptar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.ForeColor = System.Drawing.Color.Navy
        Me.cmdAceptar.Image = Global.EVNOBEX.My.Resources.Resources.Casa_16
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAceptar.Location = New System.Drawing.Point(167, 77)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(65, 45)
        Me.cmdAceptar.TabIndex = 14
        Me.cmdAceptar.Text = "&Aceptar"
        Me.cmdAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAceptar.UseVisualStyleBackColor = False
        '
        'lblSucursales
        '
        Me.lblSucursales.BackColor = System.Drawing.Color.Transparent
        Me.lblSucursales.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSucursales.ForeColor = System.Drawing.Color.White
        Me.lblSucursales.Location = New System.Drawing.Point(7, 20)
        Me.lblSucursales.Name = "lblSucursales"
        Me.lblSucursales.Size = New System.Drawing.Size(120, 23)
        Me.lblSucursales.TabIndex = 15
        Me.lblSucursales.Text = "Sucursales.-"
        Me.lblSucursales.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboSucursales
        '
        Me.cboSucursales._Fondo_Activo = System.Drawing.Color.White
        Me.cboSucursales._Fondo_Inactivo = System.Drawing.Color.SteelBlue
        Me.cboSucursales._Fondo_Seleccionado = System.Drawing.SystemColors.Window
        Me.cboSucursales._Fuente_Activa = System.Drawing.Color.Black
        Me.cboSucursales._Fuente_Inactiva = System.Drawing.Color.Black
        Me.cboSucursales._Fuente_Seleccionada = System.Drawing.Color.Black
        Me.cboSucursales._Solo_Lectura = False
        Me.cboSucursales.BackColor = System.Drawing.Color.White
        Me.cboSucursales.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSucursales.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSucursales.ForeColor = System.Drawing.Color.Navy
        Me.cboSucursales.Location = New System.Drawing.Point(10, 42)
        Me.cboSucursales.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cboSucursales.Name = "cboSucursales"
        Me.cboSucursales.Size = New System.Drawing.Size(222, 29)
        Me.cboSucursales.TabIndex = 16
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboSucursales)
        Me.GroupBox1.Controls.Add(Me.cmdAceptar)
        Me.GroupBox1.Controls.Add(Me.lblSucursales)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(242, 130)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        '
        'frmAcceso_Sucursales
        '
        Me.AcceptButton = Me.cmdAceptar
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(261, 143)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAcceso_Sucursales"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acceso a Sucursales"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents lblSucursales As System.Windows.Forms.Label
    Friend WithEvents cboSucursales As JaltaRix.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
