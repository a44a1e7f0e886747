Partial Class frmProyectos
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProyectos))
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
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Sumas_Crono.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Sumas_Crono.RowHeadersVisible = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Sumas_Crono.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Sumas_Crono.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Sumas_Crono.Size = New System.Drawing.Size(764, 39)
        Me.Grid_Sumas_Crono.TabIndex = 178
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Gainsboro
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Navy
        Me.Label42.Location = New System.Drawing.Point(12, 104)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(329, 19)
        Me.Label42.TabIndex = 177
        Me.Label42.Text = "Cronograma de Actividades y Partidas presupuestales"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Actividad_Crono
        '
        Me.Grid_Actividad_Crono.AllowUserToAddRows = False
        Me.Grid_Actividad_Crono.AllowUserToDeleteRows = False
        Me.Grid_Actividad_Crono.AllowUserToResizeColumns = False
        Me.Grid_Actividad_Crono.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Actividad_Crono.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Actividad_Crono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Actividad_Crono.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Actividad_Crono.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Actividad_Crono.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Actividad_Crono.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid_Actividad_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Grid_Actividad_Crono.Location = New System.Drawing.Point(12, 122)
        Me.Grid_Actividad_Crono.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Actividad_Crono.MultiSelect = False
        Me.Grid_Actividad_Crono.Name = "Grid_Actividad_Crono"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Actividad_Crono.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_Actividad_Crono.RowHeadersVisible = False
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Actividad_Crono.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_Actividad_Crono.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Actividad_Crono.Size = New System.Drawing.Size(764, 60)
        Me.Grid_Actividad_Crono.TabIndex = 176
        '
        'Grid_Partidas_Crono
        '
        Me.Grid_Partidas_Crono.AllowUserToAddRows = False
        Me.Grid_Partidas_Crono.AllowUserToDeleteRows = False
        Me.Grid_Partidas_Crono.AllowUserToResizeColumns = False
        Me.Grid_Partidas_Crono.AllowUserToResizeRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas_Crono.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_Partidas_Crono.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Partidas_Crono.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Partidas_Crono.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Partidas_Crono.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas_Crono.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_Partidas_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Partidas_Crono.ColumnHeadersVisible = False
        Me.Grid_Partidas_Crono.Location = New System.Drawing.Point(12, 182)
        Me.Grid_Partidas_Crono.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Partidas_Crono.MultiSelect = False
        Me.Grid_Partidas_Crono.Name = "Grid_Partidas_Crono"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas_Crono.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_Partidas_Crono.RowHeadersVisible = False
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas_Crono.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_Partidas_Crono.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Partidas_Crono.Size = New System.Drawing.Size(764, 116)
        Me.Grid_Partidas_Crono.TabIndex = 175
        '
        'cmdPartidas_Resumen
        '
        Me.cmdPartidas_Resumen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPartidas_Resumen.Image = CType(resources.GetObject("cmdPartidas_Resumen.Image"), System.Drawing.Image)
        Me.cmdPartidas_Resumen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPartidas_Resumen.Location = New System.Drawing.Point(523, 339)
        Me.cmdPartidas_Resumen.Name = "cmdPartidas_Resumen"
        Me.cmdPartidas_Resumen.Size = New System.Drawing.Size(253, 28)
        Me.cmdPartidas_Resumen.TabIndex = 194
        Me.cmdPartidas_Resumen.Text = "Resumen de partidas, Memorias de cálculo"
        Me.cmdPartidas_Resumen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPartidas_Resumen, "Resumen de partidas, memoria de cálculo y detalle de la memoria")
        Me.cmdPartidas_Resumen.UseVisualStyleBackColor = True
        '
        'cmdPartida_Fuente
        '
        Me.cmdPartida_Fuente.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPartida_Fuente.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdPartida_Fuente.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPartida_Fuente.Image = CType(resources.GetObject("cmdPartida_Fuente.Image"), System.Drawing.Image)
        Me.cmdPartida_Fuente.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPartida_Fuente.Location = New System.Drawing.Point(665, 89)
        Me.cmdPartida_Fuente.Name = "cmdPartida_Fuente"
        Me.cmdPartida_Fuente.Size = New System.Drawing.Size(111, 35)
        Me.cmdPartida_Fuente.TabIndex = 192
        Me.cmdPartida_Fuente.Text = "Fuente de financiamiento"
        Me.cmdPartida_Fuente.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Fuente, "Asignar subfuente de financiamiento")
        Me.cmdPartida_Fuente.UseVisualStyleBackColor = False
        Me.cmdPartida_Fuente.Visible = False
        '
        'cmdPartida_Eliminar
        '
        Me.cmdPartida_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPartida_Eliminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdPartida_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPartida_Eliminar.Image = CType(resources.GetObject("cmdPartida_Eliminar.Image"), System.Drawing.Image)
        Me.cmdPartida_Eliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdPartida_Eliminar.Location = New System.Drawing.Point(597, 89)
        Me.cmdPartida_Eliminar.Name = "cmdPartida_Eliminar"
        Me.cmdPartida_Eliminar.Size = New System.Drawing.Size(65, 36)
        Me.cmdPartida_Eliminar.TabIndex = 193
        Me.cmdPartida_Eliminar.Text = "Eliminar"
        Me.cmdPartida_Eliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Eliminar, "Eliminar partida presupuestal")
        Me.cmdPartida_Eliminar.UseVisualStyleBackColor = False
        Me.cmdPartida_Eliminar.Visible = False
        '
        'cmdPartida_Agregar
        '
        Me.cmdPartida_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPartida_Agregar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdPartida_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPartida_Agregar.Image = CType(resources.GetObject("cmdPartida_Agregar.Image"), System.Drawing.Image)
        Me.cmdPartida_Agregar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdPartida_Agregar.Location = New System.Drawing.Point(533, 89)
        Me.cmdPartida_Agregar.Name = "cmdPartida_Agregar"
        Me.cmdPartida_Agregar.Size = New System.Drawing.Size(65, 36)
        Me.cmdPartida_Agregar.TabIndex = 190
        Me.cmdPartida_Agregar.Text = "Agregar"
        Me.cmdPartida_Agregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Agregar, "Agregar partida presupuestal")
        Me.cmdPartida_Agregar.UseVisualStyleBackColor = False
        Me.cmdPartida_Agregar.Visible = False
        '
        'cmdActualizar
        '
        Me.cmdActualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdActualizar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdActualizar.Image = CType(resources.GetObject("cmdActualizar.Image"), System.Drawing.Image)
        Me.cmdActualizar.Location = New System.Drawing.Point(739, 12)
        Me.cmdActualizar.Name = "cmdActualizar"
        Me.cmdActualizar.Size = New System.Drawing.Size(37, 28)
        Me.cmdActualizar.TabIndex = 198
        Me.cmdActualizar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.cmdActualizar, "Actualizar información del proyecto")
        Me.cmdActualizar.UseVisualStyleBackColor = False
        '
        'tabCuerpo
        '
        Me.tabCuerpo.Controls.Add(Me.cmdAdjunto_Consultar)
        Me.tabCuerpo.Controls.Add(Me.cmdAdjunto_Modificar)
        Me.tabCuerpo.Controls.Add(Me.cmdAdjunto_Eliminar)
        Me.tabCuerpo.Controls.Add(Me.cmdAdjunto_Nuevo)
        Me.tabCuerpo.Controls.Add(Me.Label39)
        Me.tabCuerpo.Controls.Add(Me.Grid_Adjuntos)
        Me.tabCuerpo.Controls.Add(Me.txtLineas_Generacion)
        Me.tabCuerpo.Controls.Add(Me.Label29)
        Me.tabCuerpo.Controls.Add(Me.txtCuerpo_Academico)
        Me.tabCuerpo.Controls.Add(Me.Label27)
        Me.tabCuerpo.Location = New System.Drawing.Point(4, 29)
        Me.tabCuerpo.Name = "tabCuerpo"
        Me.tabCuerpo.Size = New System.Drawing.Size(785, 533)
        Me.tabCuerpo.TabIndex = 4
        Me.tabCuerpo.Text = "INFORMACIÓN COMPLEMENTARIA"
        Me.tabCuerpo.UseVisualStyleBackColor = True
        '
        'cmdAdjunto_Consultar
        '
        Me.cmdAdjunto_Consultar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_Consultar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAdjunto_Consultar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAdjunto_Consultar.Location = New System.Drawing.Point(185, 25)
        Me.cmdAdjunto_Consultar.Name = "cmdAdjunto_Consultar"
        Me.cmdAdjunto_Consultar.Size = New System.Drawing.Size(24, 24)
        Me.cmdAdjunto_Consultar.TabIndex = 148
        Me.cmdAdjunto_Consultar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdAdjunto_Consultar, "Consultar documento adjunto}")
        Me.cmdAdjunto_Consultar.UseVisualStyleBackColor = False
        Me.cmdAdjunto_Consultar.Visible = False
        '
        'cmdAdjunto_Modificar
        '
        Me.cmdAdjunto_Modificar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_Modificar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAdjunto_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAdjunto_Modificar.Location = New System.Drawing.Point(210, 25)
        Me.cmdAdjunto_Modificar.Name = "cmdAdjunto_Modificar"
        Me.cmdAdjunto_Modificar.Size = New System.Drawing.Size(24, 24)
        Me.cmdAdjunto_Modificar.TabIndex = 144
        Me.cmdAdjunto_Modificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdAdjunto_Modificar, "Modificar documento adjunto")
        Me.cmdAdjunto_Modificar.UseVisualStyleBackColor = False
        Me.cmdAdjunto_Modificar.Visible = False
        '
        'cmdAdjunto_Eliminar
        '
        Me.cmdAdjunto_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_Eliminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAdjunto_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAdjunto_Eliminar.Location = New System.Drawing.Point(235, 25)
        Me.cmdAdjunto_Eliminar.Name = "cmdAdjunto_Eliminar"
        Me.cmdAdjunto_Eliminar.Size = New System.Drawing.Size(24, 24)
        Me.cmdAdjunto_Eliminar.TabIndex = 145
        Me.cmdAdjunto_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdAdjunto_Eliminar, "Eliminar documento adjunto")
        Me.cmdAdjunto_Eliminar.UseVisualStyleBackColor = False
        Me.cmdAdjunto_Eliminar.Visible = False
        '
        'cmdAdjunto_Nuevo
        '
        Me.cmdAdjunto_Nuevo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_Nuevo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdAdjunto_Nuevo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAdjunto_Nuevo.Location = New System.Drawing.Point(160, 25)
        Me.cmdAdjunto_Nuevo.Name = "cmdAdjunto_Nuevo"
        Me.cmdAdjunto_Nuevo.Size = New System.Drawing.Size(24, 24)
        Me.cmdAdjunto_Nuevo.TabIndex = 143
        Me.cmdAdjunto_Nuevo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdAdjunto_Nuevo, "Agregar documento adjunto}")
        Me.cmdAdjunto_Nuevo.UseVisualStyleBackColor = False
        Me.cmdAdjunto_Nuevo.Visible = False
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Navy
        Me.Label39.Location = New System.Drawing.Point(22, 23)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(240, 28)
        Me.Label39.TabIndex = 146
        Me.Label39.Text = "Documentos adjuntos"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Adjuntos
        '
        Me.Grid_Adjuntos.AllowUserToAddRows = False
        Me.Grid_Adjuntos.AllowUserToDeleteRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Adjuntos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.Grid_Adjuntos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Adjuntos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Adjuntos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Adjuntos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Adjuntos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Adjuntos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Adjuntos.Location = New System.Drawing.Point(22, 50)
        Me.Grid_Adjuntos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Adjuntos.MultiSelect = False
        Me.Grid_Adjuntos.Name = "Grid_Adjuntos"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Adjuntos.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Adjuntos.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Adjuntos.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Adjuntos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Adjuntos.Size = New System.Drawing.Size(727, 298)
        Me.Grid_Adjuntos.TabIndex = 147
        '
        'txtLineas_Generacion
        '
        Me.txtLineas_Generacion._Fondo_Activo = System.Drawing.Color.White
        Me.txtLineas_Generacion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtLineas_Generacion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtLineas_Generacion._Formato_Numero = ""
        Me.txtLineas_Generacion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtLineas_Generacion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtLineas_Generacion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtLineas_Generacion._Solo_Lectura = False
        Me.txtLineas_Generacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLineas_Generacion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtLineas_Generacion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtLineas_Generacion.BackColor = System.Drawing.Color.White
        Me.txtLineas_Generacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtLineas_Generacion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineas_Generacion.ForeColor = System.Drawing.Color.Black
        Me.txtLineas_Generacion.Location = New System.Drawing.Point(404, 36)
        Me.txtLineas_Generacion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtLineas_Generacion.MaxLength = 500
        Me.txtLineas_Generacion.Multiline = True
        Me.txtLineas_Generacion.Name = "txtLineas_Generacion"
        Me.txtLineas_Generacion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLineas_Generacion.Size = New System.Drawing.Size(345, 95)
        Me.txtLineas_Generacion.TabIndex = 120
        Me.txtLineas_Generacion.Visible = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.LightGray
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Navy
        Me.Label29.Location = New System.Drawing.Point(404, 22)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(345, 14)
        Me.Label29.TabIndex = 121
        Me.Label29.Text = "Lineas de Generación y Aplicación del Conocimiento"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label29.Visible = False
        '
        'txtCuerpo_Academico
        '
        Me.txtCuerpo_Academico._Fondo_Activo = System.Drawing.Color.White
        Me.txtCuerpo_Academico._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCuerpo_Academico._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCuerpo_Academico._Formato_Numero = ""
        Me.txtCuerpo_Academico._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCuerpo_Academico._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCuerpo_Academico._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCuerpo_Academico._Solo_Lectura = False
        Me.txtCuerpo_Academico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCuerpo_Academico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCuerpo_Academico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCuerpo_Academico.BackColor = System.Drawing.Color.White
        Me.txtCuerpo_Academico.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCuerpo_Academico.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCuerpo_Academico.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCuerpo_Academico.Location = New System.Drawing.Point(22, 36)
        Me.txtCuerpo_Academico.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCuerpo_Academico.MaxLength = 500
        Me.txtCuerpo_Academico.Multiline = True
        Me.txtCuerpo_Academico.Name = "txtCuerpo_Academico"
        Me.txtCuerpo_Academico.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCuerpo_Academico.Size = New System.Drawing.Size(345, 95)
        Me.txtCuerpo_Academico.TabIndex = 118
        Me.txtCuerpo_Academico.Visible = False
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightGray
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(22, 22)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(345, 14)
        Me.Label27.TabIndex = 119
        Me.Label27.Text = "Cuerpo Académico"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightGray
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Navy
        Me.Label28.Location = New System.Drawing.Point(16, 27)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(377, 14)
        Me.Label28.TabIndex = 115
        Me.Label28.Text = "Cuerpo Académico atendido"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 20000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmProyectos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(794, 592)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(800, 620)
        Me.Name = "frmProyectos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Programación Operativa de Proyectos"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.gbIdentificacion_2.ResumeLayout(False)
        Me.gbIdentificacion_2.PerformLayout()
        CType(Me.Grid_Subfuentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbIdentificacion_1.ResumeLayout(False)
        Me.gbIdentificacion_1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabIdentificacion.ResumeLayout(False)
        Me.tabIdentificacion.PerformLayout()
        Me.tabAlineaciones.ResumeLayout(False)
        Me.tabAlineaciones.PerformLayout()
        Me.gbAlineacion_3.ResumeLayout(False)
        CType(Me.Grid_PDI2018_Politicas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAlineacion_5.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAlineacion_2.ResumeLayout(False)
        CType(Me.Grid_PDI2018_Objetivos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAlineacion_1.ResumeLayout(False)
        CType(Me.Grid_PA_2010, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAlineacion_4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabJustificacion.ResumeLayout(False)
        Me.tabJustificacion.PerformLayout()
        CType(Me.Grid_Regiones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Beneficiarios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProgramacion_Tecnica.ResumeLayout(False)
        Me.tabProgramacion_Tecnica.PerformLayout()
        CType(Me.Grid_Actividades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_ObjetivosEspecificos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Metas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProgramacion_Presupuestal.ResumeLayout(False)
        Me.tabProgramacion_Presupuestal.PerformLayout()
        CType(Me.Grid_Fuentes_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Sumas_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Actividad_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Partidas_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCuerpo.ResumeLayout(False)
        Me.tabCuerpo.PerformLayout()
        CType(Me.Grid_Adjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
