Partial Class frmProyectos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProyectos))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Grid_PDI2018_Politicas.RowHeadersVisible = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Grid_PDI2018_Politicas.RowsDefaultCellStyle = DataGridViewCellStyle1
        Grid_PDI2018_Politicas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Grid_PDI2018_Politicas.Size = New System.Drawing.Size(300, 200)
        Grid_PDI2018_Politicas.TabIndex = 8
        '
        'gbAlineacion_5
        '
        Me.gbAlineacion_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAlineacion_5.Controls.Add(Me.DataGridView2)
        Me.gbAlineacion_5.Location = New System.Drawing.Point(567, 447)
        Me.gbAlineacion_5.Name = "gbAlineacion_5"
        Me.gbAlineacion_5.Size = New System.Drawing.Size(210, 55)
        Me.gbAlineacion_5.TabIndex = 6
        Me.gbAlineacion_5.TabStop = False
        Me.gbAlineacion_5.Tag = "Alineación con el Plan Indicativo de Desarrollo (Solo en caso de DES)"
        Me.gbAlineacion_5.Text = "Elementos de alineación específicos de la DES o DAC."
        Me.gbAlineacion_5.Visible = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(7, 15)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.RowHeadersVisible = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2.Size = New System.Drawing.Size(196, 34)
        Me.DataGridView2.TabIndex = 3
        '
        'gbAlineacion_2
        '
        Me.gbAlineacion_2.Controls.Add(Me.cmdPDI2018_Objetivo_Eliminar)
        Me.gbAlineacion_2.Controls.Add(Me.cmdPDI2018_Objetivo_Agregar)
        Me.gbAlineacion_2.Controls.Add(Me.Grid_PDI2018_Objetivos)
        Me.gbAlineacion_2.Location = New System.Drawing.Point(7, 292)
        Me.gbAlineacion_2.Name = "gbAlineacion_2"
        Me.gbAlineacion_2.Size = New System.Drawing.Size(446, 221)
        Me.gbAlineacion_2.TabIndex = 5
        Me.gbAlineacion_2.TabStop = False
        Me.gbAlineacion_2.Text = "Alineación con PDI 2018 (Objetivos)"
        '
        'cmdPDI2018_Objetivo_Eliminar
        '
        Me.cmdPDI2018_Objetivo_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPDI2018_Objetivo_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPDI2018_Objetivo_Eliminar.Image = CType(resources.GetObject("cmdPDI2018_Objetivo_Eliminar.Image"), System.Drawing.Image)
        Me.cmdPDI2018_Objetivo_Eliminar.Location = New System.Drawing.Point(408, 7)
        Me.cmdPDI2018_Objetivo_Eliminar.Name = "cmdPDI2018_Objetivo_Eliminar"
        Me.cmdPDI2018_Objetivo_Eliminar.Size = New System.Drawing.Size(26, 24)
        Me.cmdPDI2018_Objetivo_Eliminar.TabIndex = 7
        Me.cmdPDI2018_Objetivo_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPDI2018_Objetivo_Eliminar, "Eliminar atributo y política institucional")
        Me.cmdPDI2018_Objetivo_Eliminar.UseVisualStyleBackColor = True
        Me.cmdPDI2018_Objetivo_Eliminar.Visible = False
        '
        'cmdPDI2018_Objetivo_Agregar
        '
        Me.cmdPDI2018_Objetivo_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPDI2018_Objetivo_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPDI2018_Objetivo_Agregar.Image = CType(resources.GetObject("cmdPDI2018_Objetivo_Agregar.Image"), System.Drawing.Image)
        Me.cmdPDI2018_Objetivo_Agregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPDI2018_Objetivo_Agregar.Location = New System.Drawing.Point(290, 7)
        Me.cmdPDI2018_Objetivo_Agregar.Name = "cmdPDI2018_Objetivo_Agregar"
        Me.cmdPDI2018_Objetivo_Agregar.Size = New System.Drawing.Size(117, 24)
        Me.cmdPDI2018_Objetivo_Agregar.TabIndex = 6
        Me.cmdPDI2018_Objetivo_Agregar.Text = "Agregar Objetivo"
        Me.cmdPDI2018_Objetivo_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPDI2018_Objetivo_Agregar, "Agregar Objetivo")
        Me.cmdPDI2018_Objetivo_Agregar.UseVisualStyleBackColor = True
        Me.cmdPDI2018_Objetivo_Agregar.Visible = False
        '
        'Grid_PDI2018_Objetivos
        '
        Me.Grid_PDI2018_Objetivos.AllowUserToAddRows = False
        Me.Grid_PDI2018_Objetivos.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        Me.Grid_PDI2018_Objetivos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_PDI2018_Objetivos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_PDI2018_Objetivos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_PDI2018_Objetivos.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_PDI2018_Objetivos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_PDI2018_Objetivos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_PDI2018_Objetivos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_PDI2018_Objetivos.Location = New System.Drawing.Point(7, 15)
        Me.Grid_PDI2018_Objetivos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_PDI2018_Objetivos.MultiSelect = False
        Me.Grid_PDI2018_Objetivos.Name = "Grid_PDI2018_Objetivos"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_PDI2018_Objetivos.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_PDI2018_Objetivos.RowHeadersVisible = False
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Navy
        Me.Grid_PDI2018_Objetivos.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid_PDI2018_Objetivos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_PDI2018_Objetivos.Size = New System.Drawing.Size(432, 200)
        Me.Grid_PDI2018_Objetivos.TabIndex = 8
        '
        'gbAlineacion_1
        '
        Me.gbAlineacion_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAlineacion_1.Controls.Add(Me.cmdPA_2010_Eliminar)
        Me.gbAlineacion_1.Controls.Add(Me.cmdPA_2010_Crear)
        Me.gbAlineacion_1.Controls.Add(Me.Grid_PA_2010)
        Me.gbAlineacion_1.Location = New System.Drawing.Point(7, 6)
        Me.gbAlineacion_1.Name = "gbAlineacion_1"
        Me.gbAlineacion_1.Size = New System.Drawing.Size(770, 280)
        Me.gbAlineacion_1.TabIndex = 4
        Me.gbAlineacion_1.TabStop = False
        Me.gbAlineacion_1.Text = "Alineación con el Proyecto Académico 2010-2014"
        '
        'cmdPA_2010_Eliminar
        '
        Me.cmdPA_2010_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPA_2010_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPA_2010_Eliminar.Image = CType(resources.GetObject("cmdPA_2010_Eliminar.Image"), System.Drawing.Image)
        Me.cmdPA_2010_Eliminar.Location = New System.Drawing.Point(732, 20)
        Me.cmdPA_2010_Eliminar.Name = "cmdPA_2010_Eliminar"
        Me.cmdPA_2010_Eliminar.Size = New System.Drawing.Size(26, 24)
        Me.cmdPA_2010_Eliminar.TabIndex = 5
        Me.cmdPA_2010_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPA_2010_Eliminar, "Eliminar línea de acción estratégica")
        Me.cmdPA_2010_Eliminar.UseVisualStyleBackColor = True
        Me.cmdPA_2010_Eliminar.Visible = False
        '
        'cmdPA_2010_Crear
        '
        Me.cmdPA_2010_Crear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPA_2010_Crear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPA_2010_Crear.Image = CType(resources.GetObject("cmdPA_2010_Crear.Image"), System.Drawing.Image)
        Me.cmdPA_2010_Crear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPA_2010_Crear.Location = New System.Drawing.Point(477, 20)
        Me.cmdPA_2010_Crear.Name = "cmdPA_2010_Crear"
        Me.cmdPA_2010_Crear.Size = New System.Drawing.Size(254, 24)
        Me.cmdPA_2010_Crear.TabIndex = 4
        Me.cmdPA_2010_Crear.Text = "Agregar línea de acción estratégica y/o reto"
        Me.cmdPA_2010_Crear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPA_2010_Crear, "Agregar línea de acción estratégica y/o reto")
        Me.cmdPA_2010_Crear.UseVisualStyleBackColor = True
        Me.cmdPA_2010_Crear.Visible = False
        '
        'Grid_PA_2010
        '
        Me.Grid_PA_2010.AllowUserToAddRows = False
        Me.Grid_PA_2010.AllowUserToDeleteRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Navy
        Me.Grid_PA_2010.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_PA_2010.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_PA_2010.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_PA_2010.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_PA_2010.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_PA_2010.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_PA_2010.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_PA_2010.Location = New System.Drawing.Point(7, 15)
        Me.Grid_PA_2010.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_PA_2010.MultiSelect = False
        Me.Grid_PA_2010.Name = "Grid_PA_2010"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_PA_2010.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_PA_2010.RowHeadersVisible = False
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Navy
        Me.Grid_PA_2010.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_PA_2010.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_PA_2010.Size = New System.Drawing.Size(756, 259)
        Me.Grid_PA_2010.TabIndex = 3
        '
        'gbAlineacion_4
        '
        Me.gbAlineacion_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbAlineacion_4.Controls.Add(Me.DataGridView1)
        Me.gbAlineacion_4.Location = New System.Drawing.Point(250, 457)
        Me.gbAlineacion_4.Name = "gbAlineacion_4"
        Me.gbAlineacion_4.Size = New System.Drawing.Size(227, 56)
        Me.gbAlineacion_4.TabIndex = 8
        Me.gbAlineacion_4.TabStop = False
        Me.gbAlineacion_4.Text = "Indicadores institucionales"
        Me.gbAlineacion_4.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Navy
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(7, 15)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Navy
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(213, 35)
        Me.DataGridView1.TabIndex = 3
        '
        'tabJustificacion
        '
        Me.tabJustificacion.Controls.Add(Me.cmdRegion_Nuevo)
        Me.tabJustificacion.Controls.Add(Me.cmdRegion_Eliminar)
        Me.tabJustificacion.Controls.Add(Me.cmdBeneficiario_Eliminar)
        Me.tabJustificacion.Controls.Add(Me.Grid_Regiones)
        Me.tabJustificacion.Controls.Add(Me.Label37)
        Me.tabJustificacion.Controls.Add(Me.chkJustificacion)
        Me.tabJustificacion.Controls.Add(Me.txtAntecedentes)
        Me.tabJustificacion.Controls.Add(Me.Label33)
        Me.tabJustificacion.Controls.Add(Me.txtSituacion_Actual)
        Me.tabJustificacion.Controls.Add(Me.Label31)
        Me.tabJustificacion.Controls.Add(Me.Label30)
        Me.tabJustificacion.Controls.Add(Me.Grid_Beneficiarios)
        Me.tabJustificacion.Controls.Add(Me.txtObservaciones)
        Me.tabJustificacion.Controls.Add(Me.txtSituacion_Esperada)
        Me.tabJustificacion.Controls.Add(Me.Label32)
        Me.tabJustificacion.Controls.Add(Me.cmdBeneficiario_Modificar)
        Me.tabJustificacion.Controls.Add(Me.Label35)
        Me.tabJustificacion.Controls.Add(Me.cmdBeneficiario_Nuevo)
        Me.tabJustificacion.Location = New System.Drawing.Point(4, 29)
        Me.tabJustificacion.Name = "tabJustificacion"
        Me.tabJustificacion.Size = New System.Drawing.Size(785, 533)
        Me.tabJustificacion.TabIndex = 2
        Me.tabJustificacion.Text = "JUSTIFICACIÓN"
        Me.tabJustificacion.UseVisualStyleBackColor = True
        '
        'cmdRegion_Nuevo
        '
        Me.cmdRegion_Nuevo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRegion_Nuevo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRegion_Nuevo.Image = CType(resources.GetObject("cmdRegion_Nuevo.Image"), System.Drawing.Image)
        Me.cmdRegion_Nuevo.Location = New System.Drawing.Point(367, 433)
        Me.cmdRegion_Nuevo.Name = "cmdRegion_Nuevo"
        Me.cmdRegion_Nuevo.Size = New System.Drawing.Size(23, 21)
        Me.cmdRegion_Nuevo.TabIndex = 149
        Me.cmdRegion_Nuevo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdRegion_Nuevo, "Agregar región, municipio o localidad")
        Me.cmdRegion_Nuevo.UseVisualStyleBackColor = False
        Me.cmdRegion_Nuevo.Visible = False
        '
        'cmdRegion_Eliminar
        '
        Me.cmdRegion_Eliminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRegion_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRegion_Eliminar.Image = CType(resources.GetObject("cmdRegion_Eliminar.Image"), System.Drawing.Image)
        Me.cmdRegion_Eliminar.Location = New System.Drawing.Point(389, 433)
        Me.cmdRegion_Eliminar.Name = "cmdRegion_Eliminar"
        Me.cmdRegion_Eliminar.Size = New System.Drawing.Size(23, 21)
        Me.cmdRegion_Eliminar.TabIndex = 151
        Me.cmdRegion_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdRegion_Eliminar, "Eliminar región, municipio o localidad")
        Me.cmdRegion_Eliminar.UseVisualStyleBackColor = False
        Me.cmdRegion_Eliminar.Visible = False
        '
        'cmdBeneficiario_Eliminar
        '
        Me.cmdBeneficiario_Eliminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdBeneficiario_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBeneficiario_Eliminar.Image = CType(resources.GetObject("cmdBeneficiario_Eliminar.Image"), System.Drawing.Image)
        Me.cmdBeneficiario_Eliminar.Location = New System.Drawing.Point(389, 299)
        Me.cmdBeneficiario_Eliminar.Name = "cmdBeneficiario_Eliminar"
        Me.cmdBeneficiario_Eliminar.Size = New System.Drawing.Size(23, 21)
        Me.cmdBeneficiario_Eliminar.TabIndex = 146
        Me.cmdBeneficiario_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdBeneficiario_Eliminar, "Eliminar beneficiario")
        Me.cmdBeneficiario_Eliminar.UseVisualStyleBackColor = False
        Me.cmdBeneficiario_Eliminar.Visible = False
        '
        'Grid_Regiones
        '
        Me.Grid_Regiones.AllowUserToAddRows = False
        Me.Grid_Regiones.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Regiones.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.Grid_Regiones.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Regiones.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Regiones.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Regiones.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.Grid_Regiones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Regiones.Location = New System.Drawing.Point(18, 452)
        Me.Grid_Regiones.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Regiones.MultiSelect = False
        Me.Grid_Regiones.Name = "Grid_Regiones"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Regiones.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Grid_Regiones.RowHeadersVisible = False
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Regiones.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.Grid_Regiones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Regiones.Size = New System.Drawing.Size(394, 68)
        Me.Grid_Regiones.TabIndex = 153
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.LightGray
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Navy
        Me.Label37.Location = New System.Drawing.Point(18, 436)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(350, 17)
        Me.Label37.TabIndex = 152
        Me.Label37.Text = "Alcance regional del proyecto"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkJustificacion
        '
        Me.chkJustificacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkJustificacion.AutoSize = True
        Me.chkJustificacion.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkJustificacion.Enabled = False
        Me.chkJustificacion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJustificacion.ForeColor = System.Drawing.Color.Red
        Me.chkJustificacion.Location = New System.Drawing.Point(671, 505)
        Me.chkJustificacion.Name = "chkJustificacion"
        Me.chkJustificacion.Size = New System.Drawing.Size(103, 19)
        Me.chkJustificacion.TabIndex = 157
        Me.chkJustificacion.Text = "POR VALIDAR"
        Me.chkJustificacion.UseVisualStyleBackColor = True
        '
        'txtAntecedentes
        '
        Me.txtAntecedentes._Fondo_Activo = System.Drawing.Color.White
        Me.txtAntecedentes._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtAntecedentes._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtAntecedentes._Formato_Numero = ""
        Me.txtAntecedentes._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAntecedentes._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAntecedentes._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtAntecedentes._Solo_Lectura = False
        Me.txtAntecedentes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAntecedentes.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAntecedentes.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtAntecedentes.BackColor = System.Drawing.Color.White
        Me.txtAntecedentes.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAntecedentes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAntecedentes.Location = New System.Drawing.Point(18, 30)
        Me.txtAntecedentes.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAntecedentes.MaxLength = 2000
        Me.txtAntecedentes.Multiline = True
        Me.txtAntecedentes.Name = "txtAntecedentes"
        Me.txtAntecedentes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAntecedentes.Size = New System.Drawing.Size(746, 125)
        Me.txtAntecedentes.TabIndex = 117
        '
        'Label33
        '
        Me.Label33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.BackColor = System.Drawing.Color.LightGray
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Navy
        Me.Label33.Location = New System.Drawing.Point(18, 14)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(746, 17)
        Me.Label33.TabIndex = 127
        Me.Label33.Text = "Antecedentes del Proyecto"
        '
        'txtSituacion_Actual
        '
        Me.txtSituacion_Actual._Fondo_Activo = System.Drawing.Color.White
        Me.txtSituacion_Actual._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtSituacion_Actual._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtSituacion_Actual._Formato_Numero = ""
        Me.txtSituacion_Actual._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSituacion_Actual._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSituacion_Actual._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtSituacion_Actual._Solo_Lectura = False
        Me.txtSituacion_Actual.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSituacion_Actual.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSituacion_Actual.BackColor = System.Drawing.Color.White
        Me.txtSituacion_Actual.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSituacion_Actual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSituacion_Actual.Location = New System.Drawing.Point(18, 185)
        Me.txtSituacion_Actual.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSituacion_Actual.MaxLength = 500
        Me.txtSituacion_Actual.Multiline = True
        Me.txtSituacion_Actual.Name = "txtSituacion_Actual"
        Me.txtSituacion_Actual.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSituacion_Actual.Size = New System.Drawing.Size(394, 100)
        Me.txtSituacion_Actual.TabIndex = 118
        Me.ToolTip1.SetToolTip(Me.txtSituacion_Actual, "Situación que justifica la asiganción de recursos para la realización de este proy" & _
        "ecto.")
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightGray
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Navy
        Me.Label31.Location = New System.Drawing.Point(18, 169)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(394, 17)
        Me.Label31.TabIndex = 119
        Me.Label31.Text = "Situación Actual"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BackColor = System.Drawing.Color.LightGray
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Navy
        Me.Label30.Location = New System.Drawing.Point(450, 169)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(314, 17)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "Situación Esperada"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Grid_Beneficiarios
        '
        Me.Grid_Beneficiarios.AllowUserToAddRows = False
        Me.Grid_Beneficiarios.AllowUserToDeleteRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Beneficiarios.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.Grid_Beneficiarios.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Beneficiarios.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Beneficiarios.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Beneficiarios.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.Grid_Beneficiarios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Beneficiarios.Location = New System.Drawing.Point(18, 318)
        Me.Grid_Beneficiarios.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Beneficiarios.MultiSelect = False
        Me.Grid_Beneficiarios.Name = "Grid_Beneficiarios"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Beneficiarios.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Grid_Beneficiarios.RowHeadersVisible = False
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Beneficiarios.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.Grid_Beneficiarios.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Beneficiarios.Size = New System.Drawing.Size(394, 99)
        Me.Grid_Beneficiarios.TabIndex = 148
        '
        'txtObservaciones
        '
        Me.txtObservaciones._Fondo_Activo = System.Drawing.Color.White
        Me.txtObservaciones._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtObservaciones._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtObservaciones._Formato_Numero = ""
        Me.txtObservaciones._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObservaciones._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObservaciones._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtObservaciones._Solo_Lectura = False
        Me.txtObservaciones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservaciones.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtObservaciones.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtObservaciones.BackColor = System.Drawing.Color.White
        Me.txtObservaciones.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservaciones.ForeColor = System.Drawing.Color.Black
        Me.txtObservaciones.Location = New System.Drawing.Point(450, 318)
        Me.txtObservaciones.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtObservaciones.MaxLength = 500
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservaciones.Size = New System.Drawing.Size(314, 168)
        Me.txtObservaciones.TabIndex = 122
        '
        'txtSituacion_Esperada
        '
        Me.txtSituacion_Esperada._Fondo_Activo = System.Drawing.Color.White
        Me.txtSituacion_Esperada._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtSituacion_Esperada._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtSituacion_Esperada._Formato_Numero = ""
        Me.txtSituacion_Esperada._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSituacion_Esperada._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSituacion_Esperada._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtSituacion_Esperada._Solo_Lectura = False
        Me.txtSituacion_Esperada.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSituacion_Esperada.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSituacion_Esperada.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSituacion_Esperada.BackColor = System.Drawing.Color.White
        Me.txtSituacion_Esperada.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSituacion_Esperada.ForeColor = System.Drawing.Color.Black
        Me.txtSituacion_Esperada.Location = New System.Drawing.Point(450, 185)
        Me.txtSituacion_Esperada.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSituacion_Esperada.MaxLength = 500
        Me.txtSituacion_Esperada.Multiline = True
        Me.txtSituacion_Esperada.Name = "txtSituacion_Esperada"
        Me.txtSituacion_Esperada.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSituacion_Esperada.Size = New System.Drawing.Size(314, 100)
        Me.txtSituacion_Esperada.TabIndex = 120
        Me.ToolTip1.SetToolTip(Me.txtSituacion_Esperada, "Lo que se quiere lograr con el recurso programado")
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.Color.LightGray
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Navy
        Me.Label32.Location = New System.Drawing.Point(450, 302)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(314, 17)
        Me.Label32.TabIndex = 123
        Me.Label32.Text = "Observaciones"
        '
        'cmdBeneficiario_Modificar
        '
        Me.cmdBeneficiario_Modificar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdBeneficiario_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBeneficiario_Modificar.Image = CType(resources.GetObject("cmdBeneficiario_Modificar.Image"), System.Drawing.Image)
        Me.cmdBeneficiario_Modificar.Location = New System.Drawing.Point(367, 299)
        Me.cmdBeneficiario_Modificar.Name = "cmdBeneficiario_Modificar"
        Me.cmdBeneficiario_Modificar.Size = New System.Drawing.Size(23, 21)
        Me.cmdBeneficiario_Modificar.TabIndex = 145
        Me.cmdBeneficiario_Modificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdBeneficiario_Modificar, "Modificar beneficiario")
        Me.cmdBeneficiario_Modificar.UseVisualStyleBackColor = False
        Me.cmdBeneficiario_Modificar.Visible = False
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.LightGray
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Navy
        Me.Label35.Location = New System.Drawing.Point(18, 302)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(328, 17)
        Me.Label35.TabIndex = 147
        Me.Label35.Text = "Beneficiarios"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdBeneficiario_Nuevo
        '
        Me.cmdBeneficiario_Nuevo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdBeneficiario_Nuevo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdBeneficiario_Nuevo.Image = CType(resources.GetObject("cmdBeneficiario_Nuevo.Image"), System.Drawing.Image)
        Me.cmdBeneficiario_Nuevo.Location = New System.Drawing.Point(345, 299)
        Me.cmdBeneficiario_Nuevo.Name = "cmdBeneficiario_Nuevo"
        Me.cmdBeneficiario_Nuevo.Size = New System.Drawing.Size(23, 21)
        Me.cmdBeneficiario_Nuevo.TabIndex = 143
        Me.cmdBeneficiario_Nuevo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdBeneficiario_Nuevo, "Agregar beneficiario")
        Me.cmdBeneficiario_Nuevo.UseVisualStyleBackColor = False
        Me.cmdBeneficiario_Nuevo.Visible = False
        '
        'tabProgramacion_Tecnica
        '
        Me.tabProgramacion_Tecnica.Controls.Add(Me.txtMetodologia)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Label36)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.chkTecnica)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Label24)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Grid_Actividades)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.txtObjetivo_General)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Grid_ObjetivosEspecificos)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Grid_Metas)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Label26)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Label20)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.Label17)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdActividad_Modificar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdActividad_Eliminar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdMeta_Consultar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdActividad_Agregar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdActividad_Consultar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdMeta_Modificar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdMeta_Eliminar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdMeta_Agregar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdObjetivoEsp_Eliminar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdObjetivoEsp_Agregar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdObjetivoEsp_Modificar)
        Me.tabProgramacion_Tecnica.Controls.Add(Me.cmdObjetivoEsp_Consultar)
        Me.tabProgramacion_Tecnica.Location = New System.Drawing.Point(4, 29)
        Me.tabProgramacion_Tecnica.Name = "tabProgramacion_Tecnica"
        Me.tabProgramacion_Tecnica.Size = New System.Drawing.Size(785, 533)
        Me.tabProgramacion_Tecnica.TabIndex = 3
        Me.tabProgramacion_Tecnica.Text = "PROGRAMACIÓN TÉCNICA"
        Me.tabProgramacion_Tecnica.UseVisualStyleBackColor = True
        '
        'txtMetodologia
        '
        Me.txtMetodologia._Fondo_Activo = System.Drawing.Color.White
        Me.txtMetodologia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtMetodologia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtMetodologia._Formato_Numero = ""
        Me.txtMetodologia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMetodologia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMetodologia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtMetodologia._Solo_Lectura = False
        Me.txtMetodologia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetodologia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMetodologia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtMetodologia.BackColor = System.Drawing.Color.White
        Me.txtMetodologia.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMetodologia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMetodologia.Location = New System.Drawing.Point(401, 30)
        Me.txtMetodologia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMetodologia.MaxLength = 2000
        Me.txtMetodologia.Multiline = True
        Me.txtMetodologia.Name = "txtMetodologia"
        Me.txtMetodologia.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMetodologia.Size = New System.Drawing.Size(376, 60)
        Me.txtMetodologia.TabIndex = 101
        '
        'Label36
        '
        Me.Label36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.BackColor = System.Drawing.Color.Gainsboro
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Navy
        Me.Label36.Location = New System.Drawing.Point(401, 17)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    End Sub

End Class
