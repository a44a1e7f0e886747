<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_PDI_2018_Politicas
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbPoliticas = New System.Windows.Forms.GroupBox()
        Me.Grid_Politicas = New System.Windows.Forms.DataGridView()
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.cboFunciones = New JaltaRix.ComboBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.gbPoliticas.SuspendLayout()
        CType(Me.Grid_Politicas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbPoliticas
        '
        Me.gbPoliticas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbPoliticas.Controls.Add(Me.Grid_Politicas)
        Me.gbPoliticas.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPoliticas.Location = New System.Drawing.Point(12, 63)
        Me.gbPoliticas.Name = "gbPoliticas"
        Me.gbPoliticas.Size = New System.Drawing.Size(772, 367)
        Me.gbPoliticas.TabIndex = 117
        Me.gbPoliticas.TabStop = False
        Me.gbPoliticas.Text = "POLÍTICAS"
        '
        'Grid_Politicas
        '
        Me.Grid_Politicas.AllowUserToAddRows = False
        Me.Grid_Politicas.AllowUserToDeleteRows = False
        Me.Grid_Politicas.AllowUserToResizeColumns = False
        Me.Grid_Politicas.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Politicas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Politicas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Politicas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Politicas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Politicas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Politicas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Politicas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Politicas.Location = New System.Drawing.Point(6, 15)
        Me.Grid_Politicas.MultiSelect = False
        Me.Grid_Politicas.Name = "Grid_Politicas"
        Me.Grid_Politicas.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Politicas.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Politicas.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Politicas.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Politicas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Politicas.Size = New System.Drawing.Size(760, 347)
        Me.Grid_Politicas.TabIndex = 108
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Image = Global.EVNOBEX.My.Resources.Resources.Guardar_16
        Me.cmdAgregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAgregar.Location = New System.Drawing.Point(667, 436)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(117, 30)
        Me.cmdAgregar.TabIndex = 118
        Me.cmdAgregar.Text = "Guardar Política"
        Me.cmdAgregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'cboFunciones
        '
        Me.cboFunciones._Fondo_Activo = System.Drawing.Color.White
        Me.cboFunciones._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboFunciones._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboFunciones._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFunciones._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFunciones._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboFunciones._Solo_Lectura = False
        Me.cboFunciones.BackColor = System.Drawing.Color.White
        Me.cboFunciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunciones.DropDownWidth = 155
        Me.cboFunciones.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFunciones.ForeColor = System.Drawing.Color.Black
        Me.cboFunciones.FormattingEnabled = True
        Me.cboFunciones.Location = New System.Drawing.Point(18, 22)
        Me.cboFunciones.Name = "cboFunciones"
        Me.cboFunciones.Size = New System.Drawing.Size(384, 26)
        Me.cboFunciones.TabIndex = 119
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(16, 9)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 12)
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "Funciones"
        '
        'frmProyectos_PDI_2018_Politicas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(794, 472)
        Me.Controls.Add(Me.cboFunciones)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbPoliticas)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_PDI_2018_Politicas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alineación con el Proyecto de Desarrollo Institucional 2018 (Objetivos)"
        Me.gbPoliticas.ResumeLayout(False)
        CType(Me.Grid_Politicas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbPoliticas As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents Grid_Politicas As System.Windows.Forms.DataGridView
    Friend WithEvents cboFunciones As JaltaRix.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
