<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSel_Proyecto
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbSubprogramas = New System.Windows.Forms.GroupBox()
        Me.GridProyectos = New System.Windows.Forms.DataGridView()
        Me.txtProyectos = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdBorrar = New System.Windows.Forms.Button()
        Me.cmdRecuperar = New System.Windows.Forms.Button()
        Me.gbSubprogramas.SuspendLayout()
        CType(Me.GridProyectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbSubprogramas
        '
        Me.gbSubprogramas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbSubprogramas.Controls.Add(Me.GridProyectos)
        Me.gbSubprogramas.Location = New System.Drawing.Point(12, 12)
        Me.gbSubprogramas.Name = "gbSubprogramas"
        Me.gbSubprogramas.Size = New System.Drawing.Size(572, 419)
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
        Me.GridProyectos.Size = New System.Drawing.Size(558, 400)
        Me.GridProyectos.TabIndex = 143
        '
        'txtProyectos
        '
        Me.txtProyectos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtProyectos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProyectos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProyectos.Location = New System.Drawing.Point(20, 447)
        Me.txtProyectos.Name = "txtProyectos"
        Me.txtProyectos.Size = New System.Drawing.Size(320, 22)
        Me.txtProyectos.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 434)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Buscar proyecto"
        '
        'cmdBorrar
        '
        Me.cmdBorrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdBorrar.Image = Global.EVNOBEX.My.Resources.Resources.Eliminar_16
        Me.cmdBorrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdBorrar.Location = New System.Drawing.Point(507, 437)
        Me.cmdBorrar.Name = "cmdBorrar"
        Me.cmdBorrar.Size = New System.Drawing.Size(73, 28)
        Me.cmdBorrar.TabIndex = 197
        Me.cmdBorrar.Text = "Eliminar"
        Me.cmdBorrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdBorrar.UseVisualStyleBackColor = True
        '
        'cmdRecuperar
        '
        Me.cmdRecuperar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRecuperar.Image = Global.EVNOBEX.My.Resources.Resources.Autorizar_16
        Me.cmdRecuperar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdRecuperar.Location = New System.Drawing.Point(419, 437)
        Me.cmdRecuperar.Name = "cmdRecuperar"
        Me.cmdRecuperar.Size = New System.Drawing.Size(82, 28)
        Me.cmdRecuperar.TabIndex = 198
        Me.cmdRecuperar.Text = "Recuperar"
        Me.cmdRecuperar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdRecuperar.UseVisualStyleBackColor = True
        '
        'frmSel_Proyecto
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(594, 472)
        Me.Controls.Add(Me.cmdRecuperar)
        Me.Controls.Add(Me.cmdBorrar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtProyectos)
        Me.Controls.Add(Me.gbSubprogramas)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmSel_Proyecto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Proyectos eliminados"
        Me.gbSubprogramas.ResumeLayout(False)
        CType(Me.GridProyectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbSubprogramas As System.Windows.Forms.GroupBox
    Friend WithEvents txtProyectos As System.Windows.Forms.TextBox
    Friend WithEvents GridProyectos As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdBorrar As System.Windows.Forms.Button
    Friend WithEvents cmdRecuperar As System.Windows.Forms.Button
End Class
