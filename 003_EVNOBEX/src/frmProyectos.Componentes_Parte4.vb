Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(376, 13)
        Me.Label36.TabIndex = 141
        Me.Label36.Text = "Estrategia general del proyecto (Metodología)"
        '
        'chkTecnica
        '
        Me.chkTecnica.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkTecnica.AutoSize = True
        Me.chkTecnica.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTecnica.Enabled = False
        Me.chkTecnica.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTecnica.ForeColor = System.Drawing.Color.Red
        Me.chkTecnica.Location = New System.Drawing.Point(671, 515)
        Me.chkTecnica.Name = "chkTecnica"
        Me.chkTecnica.Size = New System.Drawing.Size(103, 19)
        Me.chkTecnica.TabIndex = 157
        Me.chkTecnica.Text = "POR VALIDAR"
        Me.chkTecnica.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Gainsboro
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Navy
        Me.Label24.Location = New System.Drawing.Point(10, 17)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(369, 13)
        Me.Label24.TabIndex = 129
        Me.Label24.Text = "Objetivo general del proyecto"
        '
        'Grid_Actividades
        '
        Me.Grid_Actividades.AllowUserToAddRows = False
        Me.Grid_Actividades.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Actividades.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Actividades.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Actividades.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Actividades.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Actividades.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Actividades.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Actividades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Actividades.Location = New System.Drawing.Point(10, 404)
        Me.Grid_Actividades.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Actividades.MultiSelect = False
        Me.Grid_Actividades.Name = "Grid_Actividades"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Actividades.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Actividades.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Actividades.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Actividades.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Actividades.Size = New System.Drawing.Size(767, 102)
        Me.Grid_Actividades.TabIndex = 152
        '
        'txtObjetivo_General
        '
        Me.txtObjetivo_General._Fondo_Activo = System.Drawing.Color.White
        Me.txtObjetivo_General._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtObjetivo_General._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtObjetivo_General._Formato_Numero = ""
        Me.txtObjetivo_General._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObjetivo_General._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObjetivo_General._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtObjetivo_General._Solo_Lectura = False
        Me.txtObjetivo_General.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtObjetivo_General.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtObjetivo_General.BackColor = System.Drawing.Color.White
        Me.txtObjetivo_General.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObjetivo_General.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObjetivo_General.Location = New System.Drawing.Point(10, 30)
        Me.txtObjetivo_General.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtObjetivo_General.MaxLength = 500
        Me.txtObjetivo_General.Multiline = True
        Me.txtObjetivo_General.Name = "txtObjetivo_General"
        Me.txtObjetivo_General.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObjetivo_General.Size = New System.Drawing.Size(369, 60)
        Me.txtObjetivo_General.TabIndex = 100
        '
        'Grid_ObjetivosEspecificos
        '
        Me.Grid_ObjetivosEspecificos.AllowUserToAddRows = False
        Me.Grid_ObjetivosEspecificos.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        Me.Grid_ObjetivosEspecificos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_ObjetivosEspecificos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_ObjetivosEspecificos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_ObjetivosEspecificos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_ObjetivosEspecificos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_ObjetivosEspecificos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_ObjetivosEspecificos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_ObjetivosEspecificos.Location = New System.Drawing.Point(10, 126)
        Me.Grid_ObjetivosEspecificos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_ObjetivosEspecificos.MultiSelect = False
        Me.Grid_ObjetivosEspecificos.Name = "Grid_ObjetivosEspecificos"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_ObjetivosEspecificos.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_ObjetivosEspecificos.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        Me.Grid_ObjetivosEspecificos.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_ObjetivosEspecificos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_ObjetivosEspecificos.Size = New System.Drawing.Size(767, 101)
        Me.Grid_ObjetivosEspecificos.TabIndex = 142
        '
        'Grid_Metas
        '
        Me.Grid_Metas.AllowUserToAddRows = False
        Me.Grid_Metas.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Metas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.Grid_Metas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Metas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Metas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Metas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Metas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.Grid_Metas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Metas.Location = New System.Drawing.Point(10, 268)
        Me.Grid_Metas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Metas.MultiSelect = False
        Me.Grid_Metas.Name = "Grid_Metas"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Metas.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.Grid_Metas.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Metas.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_Metas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Metas.Size = New System.Drawing.Size(767, 101)
        Me.Grid_Metas.TabIndex = 147
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Navy
        Me.Label26.Location = New System.Drawing.Point(10, 110)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(176, 17)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "Objetivos específicos"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(10, 252)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(174, 17)
        Me.Label20.TabIndex = 146
        Me.Label20.Text = "Metas"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(10, 388)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(174, 17)
        Me.Label17.TabIndex = 151
        Me.Label17.Text = "Actividades"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdActividad_Modificar
        '
        Me.cmdActividad_Modificar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdActividad_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdActividad_Modificar.Image = CType(resources.GetObject("cmdActividad_Modificar.Image"), System.Drawing.Image)
        Me.cmdActividad_Modificar.Location = New System.Drawing.Point(227, 385)
        Me.cmdActividad_Modificar.Name = "cmdActividad_Modificar"
        Me.cmdActividad_Modificar.Size = New System.Drawing.Size(23, 21)
        Me.cmdActividad_Modificar.TabIndex = 112
        Me.cmdActividad_Modificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdActividad_Modificar, "Consultar/Modificar Actividad")
        Me.cmdActividad_Modificar.UseVisualStyleBackColor = False
        Me.cmdActividad_Modificar.Visible = False
        '
        'cmdActividad_Eliminar
        '
        Me.cmdActividad_Eliminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdActividad_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdActividad_Eliminar.Image = CType(resources.GetObject("cmdActividad_Eliminar.Image"), System.Drawing.Image)
        Me.cmdActividad_Eliminar.Location = New System.Drawing.Point(249, 385)
        Me.cmdActividad_Eliminar.Name = "cmdActividad_Eliminar"
        Me.cmdActividad_Eliminar.Size = New System.Drawing.Size(23, 21)
        Me.cmdActividad_Eliminar.TabIndex = 113
        Me.cmdActividad_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdActividad_Eliminar, "Eliminar Actividad")
        Me.cmdActividad_Eliminar.UseVisualStyleBackColor = False
        Me.cmdActividad_Eliminar.Visible = False
        '
        'cmdMeta_Consultar
        '
        Me.cmdMeta_Consultar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdMeta_Consultar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMeta_Consultar.Image = CType(resources.GetObject("cmdMeta_Consultar.Image"), System.Drawing.Image)
        Me.cmdMeta_Consultar.Location = New System.Drawing.Point(205, 249)
        Me.cmdMeta_Consultar.Name = "cmdMeta_Consultar"
        Me.cmdMeta_Consultar.Size = New System.Drawing.Size(23, 21)
        Me.cmdMeta_Consultar.TabIndex = 107
        Me.cmdMeta_Consultar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdMeta_Consultar, "Consultar Objetivo especifico")
        Me.cmdMeta_Consultar.UseVisualStyleBackColor = False
        Me.cmdMeta_Consultar.Visible = False
        '
        'cmdActividad_Agregar
        '
        Me.cmdActividad_Agregar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdActividad_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdActividad_Agregar.Image = CType(resources.GetObject("cmdActividad_Agregar.Image"), System.Drawing.Image)
        Me.cmdActividad_Agregar.Location = New System.Drawing.Point(183, 385)
        Me.cmdActividad_Agregar.Name = "cmdActividad_Agregar"
        Me.cmdActividad_Agregar.Size = New System.Drawing.Size(23, 21)
        Me.cmdActividad_Agregar.TabIndex = 110
        Me.cmdActividad_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdActividad_Agregar, "Agregar Actividad")
        Me.cmdActividad_Agregar.UseVisualStyleBackColor = False
        Me.cmdActividad_Agregar.Visible = False
        '
        'cmdActividad_Consultar
        '
        Me.cmdActividad_Consultar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdActividad_Consultar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdActividad_Consultar.Image = CType(resources.GetObject("cmdActividad_Consultar.Image"), System.Drawing.Image)
        Me.cmdActividad_Consultar.Location = New System.Drawing.Point(205, 385)
        Me.cmdActividad_Consultar.Name = "cmdActividad_Consultar"
        Me.cmdActividad_Consultar.Size = New System.Drawing.Size(23, 21)
        Me.cmdActividad_Consultar.TabIndex = 111
        Me.cmdActividad_Consultar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdActividad_Consultar, "Consultar Objetivo especifico")
        Me.cmdActividad_Consultar.UseVisualStyleBackColor = False
        '
        'cmdMeta_Modificar
        '
        Me.cmdMeta_Modificar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdMeta_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMeta_Modificar.Image = CType(resources.GetObject("cmdMeta_Modificar.Image"), System.Drawing.Image)
        Me.cmdMeta_Modificar.Location = New System.Drawing.Point(227, 249)
        Me.cmdMeta_Modificar.Name = "cmdMeta_Modificar"
        Me.cmdMeta_Modificar.Size = New System.Drawing.Size(23, 21)
        Me.cmdMeta_Modificar.TabIndex = 108
        Me.cmdMeta_Modificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdMeta_Modificar, "Modificar Meta")
        Me.cmdMeta_Modificar.UseVisualStyleBackColor = False
        Me.cmdMeta_Modificar.Visible = False
        '
        'cmdMeta_Eliminar
        '
        Me.cmdMeta_Eliminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdMeta_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMeta_Eliminar.Image = CType(resources.GetObject("cmdMeta_Eliminar.Image"), System.Drawing.Image)
        Me.cmdMeta_Eliminar.Location = New System.Drawing.Point(249, 249)
        Me.cmdMeta_Eliminar.Name = "cmdMeta_Eliminar"
        Me.cmdMeta_Eliminar.Size = New System.Drawing.Size(23, 21)
        Me.cmdMeta_Eliminar.TabIndex = 109
        Me.cmdMeta_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdMeta_Eliminar, "Eliminar Meta")
        Me.cmdMeta_Eliminar.UseVisualStyleBackColor = False
        Me.cmdMeta_Eliminar.Visible = False
        '
        'cmdMeta_Agregar
        '
        Me.cmdMeta_Agregar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdMeta_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMeta_Agregar.Image = CType(resources.GetObject("cmdMeta_Agregar.Image"), System.Drawing.Image)
        Me.cmdMeta_Agregar.Location = New System.Drawing.Point(183, 249)
        Me.cmdMeta_Agregar.Name = "cmdMeta_Agregar"
        Me.cmdMeta_Agregar.Size = New System.Drawing.Size(23, 21)
        Me.cmdMeta_Agregar.TabIndex = 106
        Me.cmdMeta_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdMeta_Agregar, "Agregar Meta")
        Me.cmdMeta_Agregar.UseVisualStyleBackColor = False
        Me.cmdMeta_Agregar.Visible = False
        '
        'cmdObjetivoEsp_Eliminar
        '
        Me.cmdObjetivoEsp_Eliminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdObjetivoEsp_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdObjetivoEsp_Eliminar.Image = CType(resources.GetObject("cmdObjetivoEsp_Eliminar.Image"), System.Drawing.Image)
        Me.cmdObjetivoEsp_Eliminar.Location = New System.Drawing.Point(249, 107)
        Me.cmdObjetivoEsp_Eliminar.Name = "cmdObjetivoEsp_Eliminar"
        Me.cmdObjetivoEsp_Eliminar.Size = New System.Drawing.Size(23, 21)
        Me.cmdObjetivoEsp_Eliminar.TabIndex = 105
        Me.cmdObjetivoEsp_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdObjetivoEsp_Eliminar, "Eliminar Objetivo especifico")
        Me.cmdObjetivoEsp_Eliminar.UseVisualStyleBackColor = False
        Me.cmdObjetivoEsp_Eliminar.Visible = False
        '
        'cmdObjetivoEsp_Agregar
        '
        Me.cmdObjetivoEsp_Agregar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdObjetivoEsp_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdObjetivoEsp_Agregar.Image = CType(resources.GetObject("cmdObjetivoEsp_Agregar.Image"), System.Drawing.Image)
        Me.cmdObjetivoEsp_Agregar.Location = New System.Drawing.Point(185, 107)
        Me.cmdObjetivoEsp_Agregar.Name = "cmdObjetivoEsp_Agregar"
        Me.cmdObjetivoEsp_Agregar.Size = New System.Drawing.Size(23, 21)
        Me.cmdObjetivoEsp_Agregar.TabIndex = 102
        Me.cmdObjetivoEsp_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdObjetivoEsp_Agregar, "Agregar Objetivo especifico")
        Me.cmdObjetivoEsp_Agregar.UseVisualStyleBackColor = False
        Me.cmdObjetivoEsp_Agregar.Visible = False
        '
        'cmdObjetivoEsp_Modificar
        '
        Me.cmdObjetivoEsp_Modificar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdObjetivoEsp_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdObjetivoEsp_Modificar.Image = CType(resources.GetObject("cmdObjetivoEsp_Modificar.Image"), System.Drawing.Image)
        Me.cmdObjetivoEsp_Modificar.Location = New System.Drawing.Point(227, 107)
        Me.cmdObjetivoEsp_Modificar.Name = "cmdObjetivoEsp_Modificar"
        Me.cmdObjetivoEsp_Modificar.Size = New System.Drawing.Size(23, 21)
        Me.cmdObjetivoEsp_Modificar.TabIndex = 104
        Me.cmdObjetivoEsp_Modificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdObjetivoEsp_Modificar, "Modificar Objetivo especifico")
        Me.cmdObjetivoEsp_Modificar.UseVisualStyleBackColor = False
        Me.cmdObjetivoEsp_Modificar.Visible = False
        '
        'cmdObjetivoEsp_Consultar
        '
        Me.cmdObjetivoEsp_Consultar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdObjetivoEsp_Consultar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdObjetivoEsp_Consultar.Image = CType(resources.GetObject("cmdObjetivoEsp_Consultar.Image"), System.Drawing.Image)
        Me.cmdObjetivoEsp_Consultar.Location = New System.Drawing.Point(207, 107)
        Me.cmdObjetivoEsp_Consultar.Name = "cmdObjetivoEsp_Consultar"
        Me.cmdObjetivoEsp_Consultar.Size = New System.Drawing.Size(23, 21)
        Me.cmdObjetivoEsp_Consultar.TabIndex = 103
        Me.cmdObjetivoEsp_Consultar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdObjetivoEsp_Consultar, "Consultar Objetivo especifico")
        Me.cmdObjetivoEsp_Consultar.UseVisualStyleBackColor = False
        Me.cmdObjetivoEsp_Consultar.Visible = False
        '
        'tabProgramacion_Presupuestal
        '
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.chkPresupuestal)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cboActividades)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cboMetas)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cboObjetivos_Especificos)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label45)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label44)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label43)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label7)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.txtPor_Programar)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label34)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.txtProgramado)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label40)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.txtCosto_Total)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label41)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Grid_Fuentes_Crono)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Grid_Sumas_Crono)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Label42)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Grid_Actividad_Crono)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.Grid_Partidas_Crono)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cmdPartidas_Resumen)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cmdPartida_Fuente)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cmdPartida_Eliminar)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cmdPartida_Agregar)
        Me.tabProgramacion_Presupuestal.Controls.Add(Me.cmdActualizar)
        Me.tabProgramacion_Presupuestal.Location = New System.Drawing.Point(4, 29)
        Me.tabProgramacion_Presupuestal.Name = "tabProgramacion_Presupuestal"
        Me.tabProgramacion_Presupuestal.Size = New System.Drawing.Size(785, 533)
        Me.tabProgramacion_Presupuestal.TabIndex = 5
        Me.tabProgramacion_Presupuestal.Text = "PROGRAMACIÓN PRESUPUESTAL"
        Me.tabProgramacion_Presupuestal.UseVisualStyleBackColor = True
        '
        'chkPresupuestal
        '
        Me.chkPresupuestal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPresupuestal.AutoSize = True
        Me.chkPresupuestal.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPresupuestal.Enabled = False
        Me.chkPresupuestal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPresupuestal.ForeColor = System.Drawing.Color.Red
        Me.chkPresupuestal.Location = New System.Drawing.Point(673, 497)
        Me.chkPresupuestal.Name = "chkPresupuestal"
        Me.chkPresupuestal.Size = New System.Drawing.Size(103, 19)
        Me.chkPresupuestal.TabIndex = 199
        Me.chkPresupuestal.Text = "POR VALIDAR"
        Me.chkPresupuestal.UseVisualStyleBackColor = True
        '
        'cboActividades
        '
        Me.cboActividades._Fondo_Activo = System.Drawing.Color.White
        Me.cboActividades._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboActividades._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboActividades._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboActividades._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboActividades._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboActividades._Solo_Lectura = False
        Me.cboActividades.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboActividades.BackColor = System.Drawing.Color.White
        Me.cboActividades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboActividades.DropDownWidth = 155
        Me.cboActividades.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboActividades.ForeColor = System.Drawing.Color.Black
        Me.cboActividades.FormattingEnabled = True
        Me.cboActividades.Location = New System.Drawing.Point(136, 62)
        Me.cboActividades.Name = "cboActividades"
        Me.cboActividades.Size = New System.Drawing.Size(640, 23)
        Me.cboActividades.TabIndex = 197
        '
        'cboMetas
        '
        Me.cboMetas._Fondo_Activo = System.Drawing.Color.White
        Me.cboMetas._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboMetas._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboMetas._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboMetas._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboMetas._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboMetas._Solo_Lectura = False
        Me.cboMetas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboMetas.BackColor = System.Drawing.Color.White
        Me.cboMetas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMetas.DropDownWidth = 155
        Me.cboMetas.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMetas.ForeColor = System.Drawing.Color.Black
        Me.cboMetas.FormattingEnabled = True
        Me.cboMetas.Location = New System.Drawing.Point(136, 40)
        Me.cboMetas.Name = "cboMetas"
        Me.cboMetas.Size = New System.Drawing.Size(640, 23)
        Me.cboMetas.TabIndex = 196
        '
        'cboObjetivos_Especificos
        '
        Me.cboObjetivos_Especificos._Fondo_Activo = System.Drawing.Color.White
        Me.cboObjetivos_Especificos._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboObjetivos_Especificos._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboObjetivos_Especificos._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboObjetivos_Especificos._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboObjetivos_Especificos._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboObjetivos_Especificos._Solo_Lectura = False
        Me.cboObjetivos_Especificos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboObjetivos_Especificos.BackColor = System.Drawing.Color.White
        Me.cboObjetivos_Especificos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboObjetivos_Especificos.DropDownWidth = 155
        Me.cboObjetivos_Especificos.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboObjetivos_Especificos.ForeColor = System.Drawing.Color.Black
        Me.cboObjetivos_Especificos.FormattingEnabled = True
        Me.cboObjetivos_Especificos.Location = New System.Drawing.Point(136, 18)
        Me.cboObjetivos_Especificos.Name = "cboObjetivos_Especificos"
        Me.cboObjetivos_Especificos.Size = New System.Drawing.Size(602, 23)
        Me.cboObjetivos_Especificos.TabIndex = 195
        '
        'Label45
        '
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(12, 62)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(124, 23)
        Me.Label45.TabIndex = 189
        Me.Label45.Text = "Actividad.-"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(12, 40)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(124, 23)
        Me.Label44.TabIndex = 188
        Me.Label44.Text = "Meta.-"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(12, 18)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(124, 23)
        Me.Label43.TabIndex = 187
        Me.Label43.Text = "Objetivo específico.-"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(12, 366)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(329, 19)
        Me.Label7.TabIndex = 186
        Me.Label7.Text = "Fuentes de financiamiento"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPor_Programar
        '
        Me.txtPor_Programar._Fondo_Activo = System.Drawing.Color.White
        Me.txtPor_Programar._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtPor_Programar._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtPor_Programar._Formato_Numero = "$###,##0.#0"
        Me.txtPor_Programar._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPor_Programar._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPor_Programar._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtPor_Programar._Solo_Lectura = False
        Me.txtPor_Programar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPor_Programar.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtPor_Programar.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtPor_Programar.BackColor = System.Drawing.Color.White
        Me.txtPor_Programar.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPor_Programar.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPor_Programar.ForeColor = System.Drawing.Color.Black
        Me.txtPor_Programar.Location = New System.Drawing.Point(243, 497)
        Me.txtPor_Programar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPor_Programar.MaxLength = 12
        Me.txtPor_Programar.Name = "txtPor_Programar"
        Me.txtPor_Programar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPor_Programar.Size = New System.Drawing.Size(105, 23)
        Me.txtPor_Programar.TabIndex = 184
        Me.txtPor_Programar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(240, 484)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(103, 13)
        Me.Label34.TabIndex = 185
        Me.Label34.Text = "Por programar   ($)"
        '
        'txtProgramado
        '
        Me.txtProgramado._Fondo_Activo = System.Drawing.Color.White
        Me.txtProgramado._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtProgramado._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtProgramado._Formato_Numero = "$###,##0.#0"
        Me.txtProgramado._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProgramado._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtProgramado._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtProgramado._Solo_Lectura = False
        Me.txtProgramado.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtProgramado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtProgramado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtProgramado.BackColor = System.Drawing.Color.White
        Me.txtProgramado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProgramado.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgramado.ForeColor = System.Drawing.Color.Black
        Me.txtProgramado.Location = New System.Drawing.Point(127, 497)
        Me.txtProgramado.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtProgramado.MaxLength = 12
        Me.txtProgramado.Name = "txtProgramado"
        Me.txtProgramado.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProgramado.Size = New System.Drawing.Size(105, 23)
        Me.txtProgramado.TabIndex = 182
        Me.txtProgramado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Navy
        Me.Label40.Location = New System.Drawing.Point(124, 484)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(93, 13)
        Me.Label40.TabIndex = 183
        Me.Label40.Text = "Programado   ($)"
        '
        'txtCosto_Total
        '
        Me.txtCosto_Total._Fondo_Activo = System.Drawing.Color.White
        Me.txtCosto_Total._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCosto_Total._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCosto_Total._Formato_Numero = "$###,##0.#0"
        Me.txtCosto_Total._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto_Total._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCosto_Total._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCosto_Total._Solo_Lectura = False
        Me.txtCosto_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCosto_Total.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtCosto_Total.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtCosto_Total.BackColor = System.Drawing.Color.White
        Me.txtCosto_Total.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCosto_Total.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCosto_Total.ForeColor = System.Drawing.Color.Black
        Me.txtCosto_Total.Location = New System.Drawing.Point(12, 497)
        Me.txtCosto_Total.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCosto_Total.MaxLength = 12
        Me.txtCosto_Total.Name = "txtCosto_Total"
        Me.txtCosto_Total.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCosto_Total.Size = New System.Drawing.Size(105, 23)
        Me.txtCosto_Total.TabIndex = 180
        Me.txtCosto_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Navy
        Me.Label41.Location = New System.Drawing.Point(9, 484)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(97, 13)
        Me.Label41.TabIndex = 181
        Me.Label41.Text = "Costo autorizado"
        '
        'Grid_Fuentes_Crono
        '
        Me.Grid_Fuentes_Crono.AllowUserToAddRows = False
        Me.Grid_Fuentes_Crono.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Fuentes_Crono.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_Fuentes_Crono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Fuentes_Crono.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Fuentes_Crono.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Fuentes_Crono.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fuentes_Crono.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_Fuentes_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Fuentes_Crono.Location = New System.Drawing.Point(12, 384)
        Me.Grid_Fuentes_Crono.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Fuentes_Crono.MultiSelect = False
        Me.Grid_Fuentes_Crono.Name = "Grid_Fuentes_Crono"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fuentes_Crono.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_Fuentes_Crono.RowHeadersVisible = False
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Fuentes_Crono.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.Grid_Fuentes_Crono.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Fuentes_Crono.Size = New System.Drawing.Size(764, 80)
        Me.Grid_Fuentes_Crono.TabIndex = 179
        '
        'Grid_Sumas_Crono
        '
        Me.Grid_Sumas_Crono.AllowUserToAddRows = False
        Me.Grid_Sumas_Crono.AllowUserToDeleteRows = False
        Me.Grid_Sumas_Crono.AllowUserToResizeColumns = False
        Me.Grid_Sumas_Crono.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Sumas_Crono.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.Grid_Sumas_Crono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Sumas_Crono.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Sumas_Crono.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_Sumas_Crono.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Sumas_Crono.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.Grid_Sumas_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Sumas_Crono.ColumnHeadersVisible = False
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Sumas_Crono.DefaultCellStyle = DataGridViewCellStyle24
        Me.Grid_Sumas_Crono.Location = New System.Drawing.Point(12, 298)
        Me.Grid_Sumas_Crono.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Sumas_Crono.MultiSelect = False
        Me.Grid_Sumas_Crono.Name = "Grid_Sumas_Crono"
    End Sub
End Class
