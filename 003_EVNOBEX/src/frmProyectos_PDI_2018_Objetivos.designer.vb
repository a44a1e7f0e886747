<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_PDI_2018_Objetivos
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbProgramas = New System.Windows.Forms.GroupBox()
        Me.cboAtributos = New JaltaRix.ComboBox(Me.components)
        Me.gbObjetivos = New System.Windows.Forms.GroupBox()
        Me.Grid_Objetivos = New System.Windows.Forms.DataGridView()
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.gbProgramas.SuspendLayout()
        Me.gbObjetivos.SuspendLayout()
        CType(Me.Grid_Objetivos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbProgramas
        '
        Me.gbProgramas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbProgramas.Controls.Add(Me.cboAtributos)
        Me.gbProgramas.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbProgramas.Location = New System.Drawing.Point(12, 6)
        Me.gbProgramas.Name = "gbProgramas"
        Me.gbProgramas.Size = New System.Drawing.Size(772, 47)
        Me.gbProgramas.TabIndex = 115
        Me.gbProgramas.TabStop = False
        Me.gbProgramas.Text = "ATRIBUTOS"
        '
        'cboAtributos
        '
        Me.cboAtributos._Fondo_Activo = System.Drawing.Color.White
        Me.cboAtributos._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboAtributos._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboAtributos._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboAtributos._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboAtributos._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboAtributos._Solo_Lectura = False
        Me.cboAtributos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboAtributos.BackColor = System.Drawing.Color.White
        Me.cboAtributos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAtributos.DropDownWidth = 155
        Me.cboAtributos.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAtributos.ForeColor = System.Drawing.Color.Black
        Me.cboAtributos.FormattingEnabled = True
        Me.cboAtributos.Location = New System.Drawing.Point(6, 15)
        Me.cboAtributos.Name = "cboAtributos"
        Me.cboAtributos.Size = New System.Drawing.Size(758, 28)
        Me.cboAtributos.TabIndex = 3
        '
        'gbObjetivos
        '
        Me.gbObjetivos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbObjetivos.Controls.Add(Me.Grid_Objetivos)
        Me.gbObjetivos.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbObjetivos.Location = New System.Drawing.Point(12, 59)
        Me.gbObjetivos.Name = "gbObjetivos"
        Me.gbObjetivos.Size = New System.Drawing.Size(772, 371)
        Me.gbObjetivos.TabIndex = 116
        Me.gbObjetivos.TabStop = False
        Me.gbObjetivos.Text = "OBJETIVOS"
        '
        'Grid_Objetivos
        '
        Me.Grid_Objetivos.AllowUserToAddRows = False
        Me.Grid_Objetivos.AllowUserToDeleteRows = False
        Me.Grid_Objetivos.AllowUserToResizeColumns = False
        Me.Grid_Objetivos.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Objetivos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Objetivos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Objetivos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Objetivos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Objetivos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Objetivos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Objetivos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Objetivos.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Objetivos.Location = New System.Drawing.Point(6, 15)
        Me.Grid_Objetivos.MultiSelect = False
        Me.Grid_Objetivos.Name = "Grid_Objetivos"
        Me.Grid_Objetivos.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Objetivos.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Objetivos.RowHeadersVisible = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Objetivos.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Objetivos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Objetivos.Size = New System.Drawing.Size(760, 349)
        Me.Grid_Objetivos.TabIndex = 108
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Image = My.Resources.Resources.Guardar_16
        Me.cmdAgregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAgregar.Location = New System.Drawing.Point(660, 436)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(124, 30)
        Me.cmdAgregar.TabIndex = 118
        Me.cmdAgregar.Text = "Guardar Objetivo"
        Me.cmdAgregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'frmProyectos_PDI_2018_Objetivos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(794, 472)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbObjetivos)
        Me.Controls.Add(Me.gbProgramas)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_PDI_2018_Objetivos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alineación con el Proyecto de Desarrollo Institucional 2018 (Objetivos)"
        Me.gbProgramas.ResumeLayout(False)
        Me.gbObjetivos.ResumeLayout(False)
        CType(Me.Grid_Objetivos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbProgramas As System.Windows.Forms.GroupBox
    Friend WithEvents gbObjetivos As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents Grid_Objetivos As System.Windows.Forms.DataGridView
    Friend WithEvents cboAtributos As JaltaRix.ComboBox
End Class
