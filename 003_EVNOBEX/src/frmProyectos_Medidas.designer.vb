<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Medidas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lstClasificaciones = New JaltaRix.ListBox(Me.components)
        Me.gbDependencias = New System.Windows.Forms.GroupBox()
        Me.gbSubdependencias = New System.Windows.Forms.GroupBox()
        Me.lstMedidas = New JaltaRix.ListBox(Me.components)
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.cmdMedida_Agregar = New System.Windows.Forms.Button()
        Me.cmdMedida_Eliminar = New System.Windows.Forms.Button()
        Me.gbDependencias.SuspendLayout()
        Me.gbSubdependencias.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstClasificaciones
        '
        Me.lstClasificaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstClasificaciones.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstClasificaciones.FormattingEnabled = True
        Me.lstClasificaciones.ItemHeight = 17
        Me.lstClasificaciones.Location = New System.Drawing.Point(8, 15)
        Me.lstClasificaciones.Name = "lstClasificaciones"
        Me.lstClasificaciones.Size = New System.Drawing.Size(176, 276)
        Me.lstClasificaciones.TabIndex = 114
        '
        'gbDependencias
        '
        Me.gbDependencias.Controls.Add(Me.lstClasificaciones)
        Me.gbDependencias.Location = New System.Drawing.Point(10, 10)
        Me.gbDependencias.Name = "gbDependencias"
        Me.gbDependencias.Size = New System.Drawing.Size(190, 298)
        Me.gbDependencias.TabIndex = 115
        Me.gbDependencias.TabStop = False
        Me.gbDependencias.Text = "Clasificaciones"
        '
        'gbSubdependencias
        '
        Me.gbSubdependencias.Controls.Add(Me.lstMedidas)
        Me.gbSubdependencias.Location = New System.Drawing.Point(211, 10)
        Me.gbSubdependencias.Name = "gbSubdependencias"
        Me.gbSubdependencias.Size = New System.Drawing.Size(190, 298)
        Me.gbSubdependencias.TabIndex = 116
        Me.gbSubdependencias.TabStop = False
        Me.gbSubdependencias.Text = "Medidas"
        '
        'lstMedidas
        '
        Me.lstMedidas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstMedidas.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMedidas.FormattingEnabled = True
        Me.lstMedidas.ItemHeight = 17
        Me.lstMedidas.Location = New System.Drawing.Point(8, 15)
        Me.lstMedidas.Name = "lstMedidas"
        Me.lstMedidas.Size = New System.Drawing.Size(176, 276)
        Me.lstMedidas.TabIndex = 114
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Location = New System.Drawing.Point(219, 309)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(176, 28)
        Me.cmdAgregar.TabIndex = 118
        Me.cmdAgregar.Text = "Seleccionar medida"
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'cmdMedida_Agregar
        '
        Me.cmdMedida_Agregar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMedida_Agregar.Image = Global.EVNOBEX.My.Resources.Resources.Mas_16
        Me.cmdMedida_Agregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdMedida_Agregar.Location = New System.Drawing.Point(10, 309)
        Me.cmdMedida_Agregar.Name = "cmdMedida_Agregar"
        Me.cmdMedida_Agregar.Size = New System.Drawing.Size(113, 24)
        Me.cmdMedida_Agregar.TabIndex = 119
        Me.cmdMedida_Agregar.Text = "Agregar medida"
        Me.cmdMedida_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdMedida_Agregar.UseVisualStyleBackColor = True
        '
        'cmdMedida_Eliminar
        '
        Me.cmdMedida_Eliminar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMedida_Eliminar.Image = Global.EVNOBEX.My.Resources.Resources.Menos_16
        Me.cmdMedida_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdMedida_Eliminar.Location = New System.Drawing.Point(130, 309)
        Me.cmdMedida_Eliminar.Name = "cmdMedida_Eliminar"
        Me.cmdMedida_Eliminar.Size = New System.Drawing.Size(70, 24)
        Me.cmdMedida_Eliminar.TabIndex = 120
        Me.cmdMedida_Eliminar.Text = "Eliminar"
        Me.cmdMedida_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdMedida_Eliminar.UseVisualStyleBackColor = True
        Me.cmdMedida_Eliminar.Visible = False
        '
        'frmProyectos_Medidas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(411, 338)
        Me.Controls.Add(Me.cmdMedida_Eliminar)
        Me.Controls.Add(Me.cmdMedida_Agregar)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbSubdependencias)
        Me.Controls.Add(Me.gbDependencias)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Medidas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medidas de las actividades"
        Me.gbDependencias.ResumeLayout(False)
        Me.gbSubdependencias.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstClasificaciones As JaltaRix.ListBox
    Friend WithEvents gbDependencias As System.Windows.Forms.GroupBox
    Friend WithEvents gbSubdependencias As System.Windows.Forms.GroupBox
    Friend WithEvents lstMedidas As JaltaRix.ListBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents cmdMedida_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdMedida_Eliminar As System.Windows.Forms.Button
End Class
