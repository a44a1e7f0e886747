<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAyuda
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitPrincipal = New System.Windows.Forms.SplitContainer()
        Me.splitTemas = New System.Windows.Forms.SplitContainer()
        Me.txtTemas = New System.Windows.Forms.TextBox()
        Me.Grid_Temas = New System.Windows.Forms.DataGridView()
        Me.txtSubtemas = New System.Windows.Forms.TextBox()
        Me.Grid_Subtemas = New System.Windows.Forms.DataGridView()
        Me.cmdEliminar = New System.Windows.Forms.Button()
        Me.cmdModificar = New System.Windows.Forms.Button()
        Me.cmdNuevo = New System.Windows.Forms.Button()
        Me.txtDescripciones = New System.Windows.Forms.TextBox()
        Me.Grid_Descripcion = New System.Windows.Forms.DataGridView()
        Me.SplitPrincipal.Panel1.SuspendLayout()
        Me.SplitPrincipal.Panel2.SuspendLayout()
        Me.SplitPrincipal.SuspendLayout()
        Me.splitTemas.Panel1.SuspendLayout()
        Me.splitTemas.Panel2.SuspendLayout()
        Me.splitTemas.SuspendLayout()
        CType(Me.Grid_Temas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Subtemas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Descripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitPrincipal
        '
        Me.SplitPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.SplitPrincipal.Name = "SplitPrincipal"
        '
        'SplitPrincipal.Panel1
        '
        Me.SplitPrincipal.Panel1.Controls.Add(Me.splitTemas)
        '
        'SplitPrincipal.Panel2
        '
        Me.SplitPrincipal.Panel2.Controls.Add(Me.cmdEliminar)
        Me.SplitPrincipal.Panel2.Controls.Add(Me.cmdModificar)
        Me.SplitPrincipal.Panel2.Controls.Add(Me.cmdNuevo)
        Me.SplitPrincipal.Panel2.Controls.Add(Me.txtDescripciones)
        Me.SplitPrincipal.Panel2.Controls.Add(Me.Grid_Descripcion)
        Me.SplitPrincipal.Size = New System.Drawing.Size(679, 426)
        Me.SplitPrincipal.SplitterDistance = 226
        Me.SplitPrincipal.TabIndex = 0
        '
        'splitTemas
        '
        Me.splitTemas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitTemas.Location = New System.Drawing.Point(0, 0)
        Me.splitTemas.Name = "splitTemas"
        Me.splitTemas.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'splitTemas.Panel1
        '
        Me.splitTemas.Panel1.Controls.Add(Me.txtTemas)
        Me.splitTemas.Panel1.Controls.Add(Me.Grid_Temas)
        '
        'splitTemas.Panel2
        '
        Me.splitTemas.Panel2.Controls.Add(Me.txtSubtemas)
        Me.splitTemas.Panel2.Controls.Add(Me.Grid_Subtemas)
        Me.splitTemas.Size = New System.Drawing.Size(224, 424)
        Me.splitTemas.SplitterDistance = 115
        Me.splitTemas.TabIndex = 0
        '
        'txtTemas
        '
        Me.txtTemas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTemas.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemas.Location = New System.Drawing.Point(3, 3)
        Me.txtTemas.Name = "txtTemas"
        Me.txtTemas.Size = New System.Drawing.Size(218, 23)
        Me.txtTemas.TabIndex = 144
        '
        'Grid_Temas
        '
        Me.Grid_Temas.AllowUserToAddRows = False
        Me.Grid_Temas.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Temas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Temas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Temas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Temas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Temas.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Temas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Temas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Temas.Location = New System.Drawing.Point(3, 27)
        Me.Grid_Temas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Temas.MultiSelect = False
        Me.Grid_Temas.Name = "Grid_Temas"
        Me.Grid_Temas.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Temas.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Temas.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Temas.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Temas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Temas.Size = New System.Drawing.Size(218, 85)
        Me.Grid_Temas.TabIndex = 143
        '
        'txtSubtemas
        '
        Me.txtSubtemas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubtemas.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubtemas.Location = New System.Drawing.Point(3, 3)
        Me.txtSubtemas.Name = "txtSubtemas"
        Me.txtSubtemas.Size = New System.Drawing.Size(218, 23)
        Me.txtSubtemas.TabIndex = 145
        '
        'Grid_Subtemas
        '
        Me.Grid_Subtemas.AllowUserToAddRows = False
        Me.Grid_Subtemas.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subtemas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Subtemas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Subtemas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Subtemas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Subtemas.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subtemas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Subtemas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subtemas.Location = New System.Drawing.Point(3, 28)
        Me.Grid_Subtemas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Subtemas.MultiSelect = False
        Me.Grid_Subtemas.Name = "Grid_Subtemas"
        Me.Grid_Subtemas.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subtemas.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Subtemas.RowHeadersVisible = False
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subtemas.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Subtemas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Subtemas.Size = New System.Drawing.Size(218, 274)
        Me.Grid_Subtemas.TabIndex = 144
        '
        'cmdEliminar
        '
        Me.cmdEliminar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEliminar.Image = My.Resources.Resources.Eliminar_16
        Me.cmdEliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEliminar.Location = New System.Drawing.Point(218, 5)
        Me.cmdEliminar.Name = "cmdEliminar"
        Me.cmdEliminar.Size = New System.Drawing.Size(105, 25)
        Me.cmdEliminar.TabIndex = 149
        Me.cmdEliminar.Text = "Eliminar ayuda"
        Me.cmdEliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEliminar.UseVisualStyleBackColor = True
        '
        'cmdModificar
        '
        Me.cmdModificar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdModificar.Image = My.Resources.Resources.Modificar_16
        Me.cmdModificar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdModificar.Location = New System.Drawing.Point(113, 5)
        Me.cmdModificar.Name = "cmdModificar"
        Me.cmdModificar.Size = New System.Drawing.Size(105, 25)
        Me.cmdModificar.TabIndex = 148
        Me.cmdModificar.Text = "Modificar ayuda"
        Me.cmdModificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdModificar.UseVisualStyleBackColor = True
        '
        'cmdNuevo
        '
        Me.cmdNuevo.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNuevo.Image = My.Resources.Resources.Hoja_16
        Me.cmdNuevo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNuevo.Location = New System.Drawing.Point(8, 5)
        Me.cmdNuevo.Name = "cmdNuevo"
        Me.cmdNuevo.Size = New System.Drawing.Size(105, 25)
        Me.cmdNuevo.TabIndex = 147
        Me.cmdNuevo.Text = "       Crear ayuda"
        Me.cmdNuevo.UseVisualStyleBackColor = True
        '
        'txtDescripciones
        '
        Me.txtDescripciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescripciones.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripciones.Location = New System.Drawing.Point(8, 35)
        Me.txtDescripciones.Name = "txtDescripciones"
        Me.txtDescripciones.Size = New System.Drawing.Size(427, 23)
        Me.txtDescripciones.TabIndex = 146
        '
        'Grid_Descripcion
        '
        Me.Grid_Descripcion.AllowUserToAddRows = False
        Me.Grid_Descripcion.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Descripcion.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid_Descripcion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Descripcion.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Descripcion.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Descripcion.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Descripcion.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_Descripcion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Descripcion.Location = New System.Drawing.Point(8, 59)
        Me.Grid_Descripcion.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Descripcion.MultiSelect = False
        Me.Grid_Descripcion.Name = "Grid_Descripcion"
        Me.Grid_Descripcion.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Descripcion.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_Descripcion.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Descripcion.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_Descripcion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Descripcion.Size = New System.Drawing.Size(426, 362)
        Me.Grid_Descripcion.TabIndex = 144
        '
        'frmAyuda
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(679, 426)
        Me.Controls.Add(Me.SplitPrincipal)
        Me.Name = "frmAyuda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ayuda"
        Me.SplitPrincipal.Panel1.ResumeLayout(False)
        Me.SplitPrincipal.Panel2.ResumeLayout(False)
        Me.SplitPrincipal.Panel2.PerformLayout()
        Me.SplitPrincipal.ResumeLayout(False)
        Me.splitTemas.Panel1.ResumeLayout(False)
        Me.splitTemas.Panel1.PerformLayout()
        Me.splitTemas.Panel2.ResumeLayout(False)
        Me.splitTemas.Panel2.PerformLayout()
        Me.splitTemas.ResumeLayout(False)
        CType(Me.Grid_Temas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Subtemas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Descripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitPrincipal As System.Windows.Forms.SplitContainer
    Friend WithEvents splitTemas As System.Windows.Forms.SplitContainer
    Friend WithEvents Grid_Temas As System.Windows.Forms.DataGridView
    Friend WithEvents Grid_Subtemas As System.Windows.Forms.DataGridView
    Friend WithEvents Grid_Descripcion As System.Windows.Forms.DataGridView
    Friend WithEvents txtTemas As System.Windows.Forms.TextBox
    Friend WithEvents txtSubtemas As System.Windows.Forms.TextBox
    Friend WithEvents txtDescripciones As System.Windows.Forms.TextBox
    Friend WithEvents cmdNuevo As System.Windows.Forms.Button
    Friend WithEvents cmdEliminar As System.Windows.Forms.Button
    Friend WithEvents cmdModificar As System.Windows.Forms.Button
End Class
