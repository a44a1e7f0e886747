<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPresupuestos_Exportacion
    Inherits System.Windows.Forms.Form

    'Descartar invalidaciones de Dispose del formulario para limpiar la lista de componentes.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbProyectos = New System.Windows.Forms.GroupBox()
        Me.Grid_Proyectos = New System.Windows.Forms.DataGridView()
        Me.cmdExportar = New System.Windows.Forms.Button()
        Me.cmdBorrar_Seleccion = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbValidados = New System.Windows.Forms.RadioButton()
        Me.rbTodos = New System.Windows.Forms.RadioButton()
        Me.chkVer_Seleccion = New System.Windows.Forms.CheckBox()
        Me.txtBusqueda = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblRegistros = New System.Windows.Forms.Label()
        Me.cmdSeleccionar_Todos = New System.Windows.Forms.Button()
        Me.gbProyectos.SuspendLayout()
        CType(Me.Grid_Proyectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbProyectos
        '
        Me.gbProyectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbProyectos.Controls.Add(Me.Grid_Proyectos)
        Me.gbProyectos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbProyectos.Location = New System.Drawing.Point(133, 9)
        Me.gbProyectos.Name = "gbProyectos"
        Me.gbProyectos.Size = New System.Drawing.Size(654, 381)
        Me.gbProyectos.TabIndex = 0
        Me.gbProyectos.TabStop = False
        Me.gbProyectos.Text = "Proyectos"
        '
        'Grid_Proyectos
        '
        Me.Grid_Proyectos.AllowUserToAddRows = False
        Me.Grid_Proyectos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Proyectos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Proyectos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Proyectos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Proyectos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Proyectos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Proyectos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Proyectos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Proyectos.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Proyectos.Location = New System.Drawing.Point(7, 20)
        Me.Grid_Proyectos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Proyectos.MultiSelect = False
        Me.Grid_Proyectos.Name = "Grid_Proyectos"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Proyectos.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Proyectos.RowHeadersVisible = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Proyectos.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Proyectos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Proyectos.Size = New System.Drawing.Size(640, 355)
        Me.Grid_Proyectos.TabIndex = 144
        '
        'cmdExportar
        '
        Me.cmdExportar.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportar.Image = My.Resources.Resources.Exportar_16
        Me.cmdExportar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdExportar.Location = New System.Drawing.Point(12, 182)
        Me.cmdExportar.Name = "cmdExportar"
        Me.cmdExportar.Size = New System.Drawing.Size(112, 59)
        Me.cmdExportar.TabIndex = 1
        Me.cmdExportar.Text = "Exportar proyectos"
        Me.cmdExportar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdExportar.UseVisualStyleBackColor = True
        '
        'cmdBorrar_Seleccion
        '
        Me.cmdBorrar_Seleccion.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBorrar_Seleccion.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBorrar_Seleccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdBorrar_Seleccion.Location = New System.Drawing.Point(12, 142)
        Me.cmdBorrar_Seleccion.Name = "cmdBorrar_Seleccion"
        Me.cmdBorrar_Seleccion.Size = New System.Drawing.Size(112, 22)
        Me.cmdBorrar_Seleccion.TabIndex = 9
        Me.cmdBorrar_Seleccion.Tag = ""
        Me.cmdBorrar_Seleccion.Text = "Borrar Selección"
        Me.cmdBorrar_Seleccion.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbValidados)
        Me.GroupBox2.Controls.Add(Me.rbTodos)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(110, 80)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filtrar"
        '
        'rbValidados
        '
        Me.rbValidados.AutoSize = True
        Me.rbValidados.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbValidados.Location = New System.Drawing.Point(15, 20)
        Me.rbValidados.Name = "rbValidados"
        Me.rbValidados.Size = New System.Drawing.Size(81, 20)
        Me.rbValidados.TabIndex = 9
        Me.rbValidados.Text = "Validados"
        Me.rbValidados.UseVisualStyleBackColor = True
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTodos.Location = New System.Drawing.Point(14, 46)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(61, 20)
        Me.rbTodos.TabIndex = 8
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'chkVer_Seleccion
        '
        Me.chkVer_Seleccion.AutoSize = True
        Me.chkVer_Seleccion.Location = New System.Drawing.Point(13, 91)
        Me.chkVer_Seleccion.Name = "chkVer_Seleccion"
        Me.chkVer_Seleccion.Size = New System.Drawing.Size(111, 17)
        Me.chkVer_Seleccion.TabIndex = 11
        Me.chkVer_Seleccion.Text = "Ver seleccionados"
        Me.chkVer_Seleccion.UseVisualStyleBackColor = True
        '
        'txtBusqueda
        '
        Me.txtBusqueda.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBusqueda.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBusqueda.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBusqueda.Location = New System.Drawing.Point(195, 396)
        Me.txtBusqueda.Name = "txtBusqueda"
        Me.txtBusqueda.Size = New System.Drawing.Size(592, 22)
        Me.txtBusqueda.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(137, 399)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Busqueda:"
        '
        'lblRegistros
        '
        Me.lblRegistros.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRegistros.Location = New System.Drawing.Point(9, 381)
        Me.lblRegistros.Name = "lblRegistros"
        Me.lblRegistros.Size = New System.Drawing.Size(112, 31)
        Me.lblRegistros.TabIndex = 14
        Me.lblRegistros.Text = "Registros"
        Me.lblRegistros.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cmdSeleccionar_Todos
        '
        Me.cmdSeleccionar_Todos.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSeleccionar_Todos.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSeleccionar_Todos.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSeleccionar_Todos.Location = New System.Drawing.Point(12, 114)
        Me.cmdSeleccionar_Todos.Name = "cmdSeleccionar_Todos"
        Me.cmdSeleccionar_Todos.Size = New System.Drawing.Size(112, 22)
        Me.cmdSeleccionar_Todos.TabIndex = 15
        Me.cmdSeleccionar_Todos.Tag = ""
        Me.cmdSeleccionar_Todos.Text = "Seleccionar todos"
        Me.cmdSeleccionar_Todos.UseVisualStyleBackColor = True
        '
        'frmPresupuestos_Exportacion
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(794, 422)
        Me.Controls.Add(Me.cmdSeleccionar_Todos)
        Me.Controls.Add(Me.lblRegistros)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBusqueda)
        Me.Controls.Add(Me.chkVer_Seleccion)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.cmdBorrar_Seleccion)
        Me.Controls.Add(Me.cmdExportar)
        Me.Controls.Add(Me.gbProyectos)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPresupuestos_Exportacion"
        Me.Text = "Exportación de códigos presupuestales"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbProyectos.ResumeLayout(False)
        CType(Me.Grid_Proyectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbProyectos As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExportar As System.Windows.Forms.Button
    Friend WithEvents cmdBorrar_Seleccion As System.Windows.Forms.Button
    Friend WithEvents Grid_Proyectos As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbValidados As System.Windows.Forms.RadioButton
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents chkVer_Seleccion As System.Windows.Forms.CheckBox
    Friend WithEvents txtBusqueda As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRegistros As System.Windows.Forms.Label
    Friend WithEvents cmdSeleccionar_Todos As System.Windows.Forms.Button
End Class
