<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_PA_2010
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
        Me.components = New System.ComponentModel.Container
        Me.lstProgramas = New JaltaRix.ListBox(Me.components)
        Me.gbProgramas = New System.Windows.Forms.GroupBox
        Me.gbSubprogramas = New System.Windows.Forms.GroupBox
        Me.lstSubprogramas = New JaltaRix.ListBox(Me.components)
        Me.gbLineas = New System.Windows.Forms.GroupBox
        Me.lstLineas = New JaltaRix.ListBox(Me.components)
        Me.cmdAgregar = New System.Windows.Forms.Button
        Me.gbProgramas.SuspendLayout()
        Me.gbSubprogramas.SuspendLayout()
        Me.gbLineas.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstProgramas
        '
        Me.lstProgramas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstProgramas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstProgramas.FormattingEnabled = True
        Me.lstProgramas.ItemHeight = 17
        Me.lstProgramas.Location = New System.Drawing.Point(8, 15)
        Me.lstProgramas.Name = "lstProgramas"
        Me.lstProgramas.Size = New System.Drawing.Size(272, 174)
        Me.lstProgramas.TabIndex = 114
        '
        'gbProgramas
        '
        Me.gbProgramas.Controls.Add(Me.lstProgramas)
        Me.gbProgramas.Location = New System.Drawing.Point(12, 6)
        Me.gbProgramas.Name = "gbProgramas"
        Me.gbProgramas.Size = New System.Drawing.Size(286, 196)
        Me.gbProgramas.TabIndex = 115
        Me.gbProgramas.TabStop = False
        Me.gbProgramas.Text = "PROGRAMAS"
        '
        'gbSubprogramas
        '
        Me.gbSubprogramas.Controls.Add(Me.lstSubprogramas)
        Me.gbSubprogramas.Location = New System.Drawing.Point(304, 6)
        Me.gbSubprogramas.Name = "gbSubprogramas"
        Me.gbSubprogramas.Size = New System.Drawing.Size(480, 196)
        Me.gbSubprogramas.TabIndex = 116
        Me.gbSubprogramas.TabStop = False
        Me.gbSubprogramas.Text = "SUBPROGRAMAS"
        '
        'lstSubprogramas
        '
        Me.lstSubprogramas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstSubprogramas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSubprogramas.FormattingEnabled = True
        Me.lstSubprogramas.ItemHeight = 17
        Me.lstSubprogramas.Location = New System.Drawing.Point(8, 15)
        Me.lstSubprogramas.Name = "lstSubprogramas"
        Me.lstSubprogramas.Size = New System.Drawing.Size(466, 174)
        Me.lstSubprogramas.TabIndex = 114
        '
        'gbLineas
        '
        Me.gbLineas.Controls.Add(Me.lstLineas)
        Me.gbLineas.Location = New System.Drawing.Point(12, 220)
        Me.gbLineas.Name = "gbLineas"
        Me.gbLineas.Size = New System.Drawing.Size(772, 196)
        Me.gbLineas.TabIndex = 117
        Me.gbLineas.TabStop = False
        Me.gbLineas.Text = "LINEAS DE ACCIÓN ESTRATÉGICAS"
        '
        'lstLineas
        '
        Me.lstLineas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLineas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLineas.FormattingEnabled = True
        Me.lstLineas.ItemHeight = 17
        Me.lstLineas.Location = New System.Drawing.Point(8, 15)
        Me.lstLineas.Name = "lstLineas"
        Me.lstLineas.Size = New System.Drawing.Size(758, 174)
        Me.lstLineas.TabIndex = 114
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Location = New System.Drawing.Point(659, 422)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(125, 48)
        Me.cmdAgregar.TabIndex = 118
        Me.cmdAgregar.Text = "Agregar Linea de acción estratégica"
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'frmProyectos_PA_2010
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(794, 477)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbLineas)
        Me.Controls.Add(Me.gbSubprogramas)
        Me.Controls.Add(Me.gbProgramas)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_PA_2010"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alineación con el Proyecto Académico 2010-2014"
        Me.gbProgramas.ResumeLayout(False)
        Me.gbSubprogramas.ResumeLayout(False)
        Me.gbLineas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstProgramas As JaltaRix.ListBox
    Friend WithEvents gbProgramas As System.Windows.Forms.GroupBox
    Friend WithEvents gbSubprogramas As System.Windows.Forms.GroupBox
    Friend WithEvents lstSubprogramas As JaltaRix.ListBox
    Friend WithEvents gbLineas As System.Windows.Forms.GroupBox
    Friend WithEvents lstLineas As JaltaRix.ListBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
End Class
