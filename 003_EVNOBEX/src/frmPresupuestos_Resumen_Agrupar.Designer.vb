<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPresupuestos_Resumen_Agrupar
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmdAceptar = New System.Windows.Forms.Button()
        Me.Grid_Proyectos = New System.Windows.Forms.DataGridView()
        Me.rbOpciones = New System.Windows.Forms.GroupBox()
        Me.cmdSeleccionar_Todos = New System.Windows.Forms.Button()
        Me.chkVer_Seleccion = New System.Windows.Forms.CheckBox()
        Me.cmdBorrar_Seleccion = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFiltro = New System.Windows.Forms.TextBox()
        CType(Me.Grid_Proyectos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rbOpciones.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdAceptar
        '
        Me.cmdAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAceptar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.Image = My.Resources.Resources.Autorizar_16
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAceptar.Location = New System.Drawing.Point(464, 414)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(68, 52)
        Me.cmdAceptar.TabIndex = 16
        Me.cmdAceptar.Tag = ""
        Me.cmdAceptar.Text = "Aceptar"
        Me.cmdAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAceptar.UseVisualStyleBackColor = True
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
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Proyectos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Proyectos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Proyectos.Location = New System.Drawing.Point(13, 12)
        Me.Grid_Proyectos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Proyectos.Name = "Grid_Proyectos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Proyectos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Proyectos.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Proyectos.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Proyectos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Proyectos.Size = New System.Drawing.Size(518, 396)
        Me.Grid_Proyectos.TabIndex = 144
        '
        'rbOpciones
        '
        Me.rbOpciones.Controls.Add(Me.cmdSeleccionar_Todos)
        Me.rbOpciones.Controls.Add(Me.chkVer_Seleccion)
        Me.rbOpciones.Controls.Add(Me.cmdBorrar_Seleccion)
        Me.rbOpciones.Location = New System.Drawing.Point(13, 430)
        Me.rbOpciones.Name = "rbOpciones"
        Me.rbOpciones.Size = New System.Drawing.Size(375, 40)
        Me.rbOpciones.TabIndex = 145
        Me.rbOpciones.TabStop = False
        '
        'cmdSeleccionar_Todos
        '
        Me.cmdSeleccionar_Todos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSeleccionar_Todos.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSeleccionar_Todos.Location = New System.Drawing.Point(8, 11)
        Me.cmdSeleccionar_Todos.Name = "cmdSeleccionar_Todos"
        Me.cmdSeleccionar_Todos.Size = New System.Drawing.Size(112, 26)
        Me.cmdSeleccionar_Todos.TabIndex = 15
        Me.cmdSeleccionar_Todos.Tag = ""
        Me.cmdSeleccionar_Todos.Text = "Seleccionar todos"
        Me.cmdSeleccionar_Todos.UseVisualStyleBackColor = True
        '
        'chkVer_Seleccion
        '
        Me.chkVer_Seleccion.AutoSize = True
        Me.chkVer_Seleccion.Location = New System.Drawing.Point(244, 17)
        Me.chkVer_Seleccion.Name = "chkVer_Seleccion"
        Me.chkVer_Seleccion.Size = New System.Drawing.Size(118, 17)
        Me.chkVer_Seleccion.TabIndex = 11
        Me.chkVer_Seleccion.Text = "Ver seleccionados"
        Me.chkVer_Seleccion.UseVisualStyleBackColor = True
        '
        'cmdBorrar_Seleccion
        '
        Me.cmdBorrar_Seleccion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBorrar_Seleccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdBorrar_Seleccion.Location = New System.Drawing.Point(126, 11)
        Me.cmdBorrar_Seleccion.Name = "cmdBorrar_Seleccion"
        Me.cmdBorrar_Seleccion.Size = New System.Drawing.Size(112, 26)
        Me.cmdBorrar_Seleccion.TabIndex = 9
        Me.cmdBorrar_Seleccion.Tag = ""
        Me.cmdBorrar_Seleccion.Text = "Borrar Selección"
        Me.cmdBorrar_Seleccion.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 414)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 146
        Me.Label1.Text = "Filtrar por :"
        '
        'txtFiltro
        '
        Me.txtFiltro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFiltro.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFiltro.Location = New System.Drawing.Point(82, 414)
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Size = New System.Drawing.Size(306, 22)
        Me.txtFiltro.TabIndex = 147
        '
        'frmPresupuestos_Resumen_Agrupar
        '
        Me.AcceptButton = Me.cmdAceptar
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(544, 472)
        Me.Controls.Add(Me.txtFiltro)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.Grid_Proyectos)
        Me.Controls.Add(Me.rbOpciones)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimizeBox = False
        Me.Name = "frmPresupuestos_Resumen_Agrupar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DEP-SUB-PROY"
        CType(Me.Grid_Proyectos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rbOpciones.ResumeLayout(False)
        Me.rbOpciones.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents Grid_Proyectos As System.Windows.Forms.DataGridView
    Friend WithEvents rbOpciones As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSeleccionar_Todos As System.Windows.Forms.Button
    Friend WithEvents chkVer_Seleccion As System.Windows.Forms.CheckBox
    Friend WithEvents cmdBorrar_Seleccion As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFiltro As System.Windows.Forms.TextBox
End Class
