<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSel_FuncionesProgramasSub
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbProgramas = New System.Windows.Forms.GroupBox()
        Me.lstProgramas = New JaltaRix.ListBox(Me.components)
        Me.gbSubprogramas = New System.Windows.Forms.GroupBox()
        Me.Grid_Subprogramas = New System.Windows.Forms.DataGridView()
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.gbFunciones = New System.Windows.Forms.GroupBox()
        Me.lstFunciones = New JaltaRix.ListBox(Me.components)
        Me.txtSubprograma = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gbProgramas.SuspendLayout()
        Me.gbSubprogramas.SuspendLayout()
        CType(Me.Grid_Subprogramas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFunciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbProgramas
        '
        Me.gbProgramas.Controls.Add(Me.lstProgramas)
        Me.gbProgramas.Location = New System.Drawing.Point(315, 12)
        Me.gbProgramas.Name = "gbProgramas"
        Me.gbProgramas.Size = New System.Drawing.Size(469, 201)
        Me.gbProgramas.TabIndex = 5
        Me.gbProgramas.TabStop = False
        Me.gbProgramas.Text = "PROGRAMAS"
        '
        'lstProgramas
        '
        Me.lstProgramas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstProgramas.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstProgramas.FormattingEnabled = True
        Me.lstProgramas.ItemHeight = 17
        Me.lstProgramas.Location = New System.Drawing.Point(8, 20)
        Me.lstProgramas.Name = "lstProgramas"
        Me.lstProgramas.Size = New System.Drawing.Size(455, 174)
        Me.lstProgramas.TabIndex = 6
        '
        'gbSubprogramas
        '
        Me.gbSubprogramas.Controls.Add(Me.Grid_Subprogramas)
        Me.gbSubprogramas.Location = New System.Drawing.Point(12, 220)
        Me.gbSubprogramas.Name = "gbSubprogramas"
        Me.gbSubprogramas.Size = New System.Drawing.Size(772, 216)
        Me.gbSubprogramas.TabIndex = 7
        Me.gbSubprogramas.TabStop = False
        Me.gbSubprogramas.Text = "SUBPROGRAMAS"
        '
        'Grid_Subprogramas
        '
        Me.Grid_Subprogramas.AllowUserToAddRows = False
        Me.Grid_Subprogramas.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subprogramas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Subprogramas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Subprogramas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Subprogramas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Subprogramas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subprogramas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Subprogramas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subprogramas.Location = New System.Drawing.Point(8, 14)
        Me.Grid_Subprogramas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Subprogramas.MultiSelect = False
        Me.Grid_Subprogramas.Name = "Grid_Subprogramas"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subprogramas.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Subprogramas.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subprogramas.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Subprogramas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Subprogramas.Size = New System.Drawing.Size(758, 197)
        Me.Grid_Subprogramas.TabIndex = 143
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Location = New System.Drawing.Point(547, 442)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(237, 30)
        Me.cmdAgregar.TabIndex = 9
        Me.cmdAgregar.Text = "Agregar Programa y Subprograma"
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'gbFunciones
        '
        Me.gbFunciones.Controls.Add(Me.lstFunciones)
        Me.gbFunciones.Location = New System.Drawing.Point(12, 12)
        Me.gbFunciones.Name = "gbFunciones"
        Me.gbFunciones.Size = New System.Drawing.Size(286, 201)
        Me.gbFunciones.TabIndex = 1
        Me.gbFunciones.TabStop = False
        Me.gbFunciones.Text = "FUNCIONES"
        '
        'lstFunciones
        '
        Me.lstFunciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstFunciones.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFunciones.FormattingEnabled = True
        Me.lstFunciones.ItemHeight = 21
        Me.lstFunciones.Location = New System.Drawing.Point(8, 20)
        Me.lstFunciones.Name = "lstFunciones"
        Me.lstFunciones.Size = New System.Drawing.Size(272, 172)
        Me.lstFunciones.TabIndex = 2
        '
        'txtSubprograma
        '
        Me.txtSubprograma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSubprograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubprograma.Location = New System.Drawing.Point(20, 452)
        Me.txtSubprograma.Name = "txtSubprograma"
        Me.txtSubprograma.Size = New System.Drawing.Size(320, 22)
        Me.txtSubprograma.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 439)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Buscar Subprograma"
        '
        'frmSel_FuncionesProgramasSub
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(794, 477)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSubprograma)
        Me.Controls.Add(Me.gbFunciones)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbSubprogramas)
        Me.Controls.Add(Me.gbProgramas)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSel_FuncionesProgramasSub"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Funciones -> Programas -> Subprogramas"
        Me.gbProgramas.ResumeLayout(False)
        Me.gbSubprogramas.ResumeLayout(False)
        CType(Me.Grid_Subprogramas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFunciones.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbProgramas As System.Windows.Forms.GroupBox
    Friend WithEvents lstProgramas As JaltaRix.ListBox
    Friend WithEvents gbSubprogramas As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents gbFunciones As System.Windows.Forms.GroupBox
    Friend WithEvents lstFunciones As JaltaRix.ListBox
    Friend WithEvents txtSubprograma As System.Windows.Forms.TextBox
    Friend WithEvents Grid_Subprogramas As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
