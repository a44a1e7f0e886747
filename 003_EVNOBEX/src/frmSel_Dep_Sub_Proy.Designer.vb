<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSel_Dep_Sub_Proy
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbProgramas = New System.Windows.Forms.GroupBox()
        Me.lstSubdependencias = New JaltaRix.ListBox(Me.components)
        Me.gbSubprogramas = New System.Windows.Forms.GroupBox()
        Me.GridProyectos = New System.Windows.Forms.DataGridView()
        Me.gbFunciones = New System.Windows.Forms.GroupBox()
        Me.lstDependencias = New JaltaRix.ListBox(Me.components)
        Me.txtProyectos = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.lblReporte = New System.Windows.Forms.Label()
        Me.gbProgramas.SuspendLayout()
        Me.gbSubprogramas.SuspendLayout()
        CType(Me.GridProyectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFunciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbProgramas
        '
        Me.gbProgramas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbProgramas.Controls.Add(Me.lstSubdependencias)
        Me.gbProgramas.Location = New System.Drawing.Point(374, 13)
        Me.gbProgramas.Name = "gbProgramas"
        Me.gbProgramas.Size = New System.Drawing.Size(360, 201)
        Me.gbProgramas.TabIndex = 5
        Me.gbProgramas.TabStop = False
        Me.gbProgramas.Text = "SUBDEPENDENCIAS"
        '
        'lstSubdependencias
        '
        Me.lstSubdependencias.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstSubdependencias.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSubdependencias.FormattingEnabled = True
        Me.lstSubdependencias.ItemHeight = 17
        Me.lstSubdependencias.Location = New System.Drawing.Point(8, 20)
        Me.lstSubdependencias.Name = "lstSubdependencias"
        Me.lstSubdependencias.Size = New System.Drawing.Size(346, 174)
        Me.lstSubdependencias.TabIndex = 6
        '
        'gbSubprogramas
        '
        Me.gbSubprogramas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbSubprogramas.Controls.Add(Me.GridProyectos)
        Me.gbSubprogramas.Location = New System.Drawing.Point(12, 220)
        Me.gbSubprogramas.Name = "gbSubprogramas"
        Me.gbSubprogramas.Size = New System.Drawing.Size(722, 253)
        Me.gbSubprogramas.TabIndex = 7
        Me.gbSubprogramas.TabStop = False
        Me.gbSubprogramas.Text = "PROYECTOS"
        '
        'GridProyectos
        '
        Me.GridProyectos.AllowUserToAddRows = False
        Me.GridProyectos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.GridProyectos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GridProyectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridProyectos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.GridProyectos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.GridProyectos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridProyectos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridProyectos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridProyectos.Location = New System.Drawing.Point(8, 14)
        Me.GridProyectos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GridProyectos.MultiSelect = False
        Me.GridProyectos.Name = "GridProyectos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridProyectos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridProyectos.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.GridProyectos.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.GridProyectos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridProyectos.Size = New System.Drawing.Size(708, 234)
        Me.GridProyectos.TabIndex = 143
        '
        'gbFunciones
        '
        Me.gbFunciones.Controls.Add(Me.lstDependencias)
        Me.gbFunciones.Location = New System.Drawing.Point(12, 12)
        Me.gbFunciones.Name = "gbFunciones"
        Me.gbFunciones.Size = New System.Drawing.Size(350, 201)
        Me.gbFunciones.TabIndex = 1
        Me.gbFunciones.TabStop = False
        Me.gbFunciones.Text = "DEPENDENCIAS"
        '
        'lstDependencias
        '
        Me.lstDependencias.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstDependencias.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstDependencias.FormattingEnabled = True
        Me.lstDependencias.ItemHeight = 17
        Me.lstDependencias.Location = New System.Drawing.Point(8, 20)
        Me.lstDependencias.Name = "lstDependencias"
        Me.lstDependencias.Size = New System.Drawing.Size(336, 174)
        Me.lstDependencias.TabIndex = 2
        '
        'txtProyectos
        '
        Me.txtProyectos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProyectos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProyectos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProyectos.Location = New System.Drawing.Point(20, 497)
        Me.txtProyectos.Name = "txtProyectos"
        Me.txtProyectos.Size = New System.Drawing.Size(264, 22)
        Me.txtProyectos.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 484)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Buscar proyecto"
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Image = My.Resources.Resources.Imprimir_16
        Me.cmdImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdImprimir.Location = New System.Drawing.Point(657, 487)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(73, 28)
        Me.cmdImprimir.TabIndex = 197
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdImprimir.UseVisualStyleBackColor = True
        '
        'lblReporte
        '
        Me.lblReporte.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReporte.BackColor = System.Drawing.Color.Gainsboro
        Me.lblReporte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReporte.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReporte.ForeColor = System.Drawing.Color.Navy
        Me.lblReporte.Location = New System.Drawing.Point(405, 482)
        Me.lblReporte.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblReporte.Name = "lblReporte"
        Me.lblReporte.Size = New System.Drawing.Size(328, 38)
        Me.lblReporte.TabIndex = 199
        Me.lblReporte.Text = "Reportes"
        Me.lblReporte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSel_Dep_Sub_Proy
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(744, 522)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.lblReporte)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtProyectos)
        Me.Controls.Add(Me.gbFunciones)
        Me.Controls.Add(Me.gbSubprogramas)
        Me.Controls.Add(Me.gbProgramas)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmSel_Dep_Sub_Proy"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dependencia -> Subdependencia -> Proyectos"
        Me.gbProgramas.ResumeLayout(False)
        Me.gbSubprogramas.ResumeLayout(False)
        CType(Me.GridProyectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFunciones.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbProgramas As System.Windows.Forms.GroupBox
    Friend WithEvents lstSubdependencias As JaltaRix.ListBox
    Friend WithEvents gbSubprogramas As System.Windows.Forms.GroupBox
    Friend WithEvents gbFunciones As System.Windows.Forms.GroupBox
    Friend WithEvents lstDependencias As JaltaRix.ListBox
    Friend WithEvents txtProyectos As System.Windows.Forms.TextBox
    Friend WithEvents GridProyectos As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents lblReporte As System.Windows.Forms.Label
End Class
