<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Dependencias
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
        Me.lstDependencias = New JaltaRix.ListBox(Me.components)
        Me.gbDependencias = New System.Windows.Forms.GroupBox
        Me.gbSubdependencias = New System.Windows.Forms.GroupBox
        Me.lstSubdependencias = New JaltaRix.ListBox(Me.components)
        Me.cmdAgregar = New System.Windows.Forms.Button
        Me.gbDependencias.SuspendLayout()
        Me.gbSubdependencias.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstDependencias
        '
        Me.lstDependencias.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstDependencias.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDependencias.FormattingEnabled = True
        Me.lstDependencias.ItemHeight = 17
        Me.lstDependencias.Location = New System.Drawing.Point(8, 15)
        Me.lstDependencias.Name = "lstDependencias"
        Me.lstDependencias.Size = New System.Drawing.Size(466, 72)
        Me.lstDependencias.TabIndex = 114
        '
        'gbDependencias
        '
        Me.gbDependencias.Controls.Add(Me.lstDependencias)
        Me.gbDependencias.Location = New System.Drawing.Point(12, 6)
        Me.gbDependencias.Name = "gbDependencias"
        Me.gbDependencias.Size = New System.Drawing.Size(480, 104)
        Me.gbDependencias.TabIndex = 115
        Me.gbDependencias.TabStop = False
        Me.gbDependencias.Text = "Dependencias"
        '
        'gbSubdependencias
        '
        Me.gbSubdependencias.Controls.Add(Me.lstSubdependencias)
        Me.gbSubdependencias.Location = New System.Drawing.Point(12, 125)
        Me.gbSubdependencias.Name = "gbSubdependencias"
        Me.gbSubdependencias.Size = New System.Drawing.Size(480, 196)
        Me.gbSubdependencias.TabIndex = 116
        Me.gbSubdependencias.TabStop = False
        Me.gbSubdependencias.Text = "Subdependencias"
        '
        'lstSubdependencias
        '
        Me.lstSubdependencias.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstSubdependencias.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSubdependencias.FormattingEnabled = True
        Me.lstSubdependencias.ItemHeight = 17
        Me.lstSubdependencias.Location = New System.Drawing.Point(8, 15)
        Me.lstSubdependencias.Name = "lstSubdependencias"
        Me.lstSubdependencias.Size = New System.Drawing.Size(466, 174)
        Me.lstSubdependencias.TabIndex = 114
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Location = New System.Drawing.Point(240, 327)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(252, 28)
        Me.cmdAgregar.TabIndex = 118
        Me.cmdAgregar.Text = "Agregar Dependencias / Subdependencias"
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'frmProyectos_Dependencias
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(499, 360)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbSubdependencias)
        Me.Controls.Add(Me.gbDependencias)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Dependencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dependencias / Subdependencias del Proyecto"
        Me.gbDependencias.ResumeLayout(False)
        Me.gbSubdependencias.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstDependencias As JaltaRix.ListBox
    Friend WithEvents gbDependencias As System.Windows.Forms.GroupBox
    Friend WithEvents gbSubdependencias As System.Windows.Forms.GroupBox
    Friend WithEvents lstSubdependencias As JaltaRix.ListBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
End Class
