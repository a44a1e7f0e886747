<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Cronograma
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmdPartidas_Resumen = New System.Windows.Forms.Button()
        Me.Grid_Partidas_Crono = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCerrar = New System.Windows.Forms.Button()
        Me.Grid_Actividad_Crono = New System.Windows.Forms.DataGridView()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Grid_Actividades = New System.Windows.Forms.DataGridView()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Grid_Metas = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Grid_ObjetivosEspecificos = New System.Windows.Forms.DataGridView()
        Me.Grid_Sumas_Crono = New System.Windows.Forms.DataGridView()
        Me.Grid_Fuentes_Crono = New System.Windows.Forms.DataGridView()
        Me.txtCosto_Total = New JaltaRix.TextBox(Me.components)
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtProgramado = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPor_Programar = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblProyecto = New System.Windows.Forms.Label()
        CType(Me.Grid_Partidas_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Actividad_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Actividades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Metas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_ObjetivosEspecificos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Sumas_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Fuentes_Crono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPartidas_Resumen
        '
        Me.cmdPartidas_Resumen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPartidas_Resumen.Image = My.Resources.Resources.Vista_Preliminar_16
        Me.cmdPartidas_Resumen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPartidas_Resumen.Location = New System.Drawing.Point(634, 631)
        Me.cmdPartidas_Resumen.Name = "cmdPartidas_Resumen"
        Me.cmdPartidas_Resumen.Size = New System.Drawing.Size(144, 26)
        Me.cmdPartidas_Resumen.TabIndex = 8
        Me.cmdPartidas_Resumen.Text = "Resumen de partidas"
        Me.cmdPartidas_Resumen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdPartidas_Resumen, "Resumen de partidas")
        Me.cmdPartidas_Resumen.UseVisualStyleBackColor = True
        '
        'Grid_Partidas_Crono
        '
        Me.Grid_Partidas_Crono.AllowUserToAddRows = False
        Me.Grid_Partidas_Crono.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas_Crono.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Partidas_Crono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Partidas_Crono.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Partidas_Crono.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Partidas_Crono.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas_Crono.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Partidas_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Partidas_Crono.ColumnHeadersVisible = False
        Me.Grid_Partidas_Crono.Location = New System.Drawing.Point(13, 399)
        Me.Grid_Partidas_Crono.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Partidas_Crono.MultiSelect = False
        Me.Grid_Partidas_Crono.Name = "Grid_Partidas_Crono"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas_Crono.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Partidas_Crono.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas_Crono.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Partidas_Crono.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Partidas_Crono.Size = New System.Drawing.Size(764, 103)
        Me.Grid_Partidas_Crono.TabIndex = 6
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'cmdCerrar
        '
        Me.cmdCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCerrar.Image = My.Resources.Resources.Inicializar_16
        Me.cmdCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCerrar.Location = New System.Drawing.Point(487, 631)
        Me.cmdCerrar.Name = "cmdCerrar"
        Me.cmdCerrar.Size = New System.Drawing.Size(141, 26)
        Me.cmdCerrar.TabIndex = 164
        Me.cmdCerrar.Text = "Regresar al proyecto"
        Me.cmdCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdCerrar, "Cerra esta ")
        Me.cmdCerrar.UseVisualStyleBackColor = True
        '
        'Grid_Actividad_Crono
        '
        Me.Grid_Actividad_Crono.AllowUserToAddRows = False
        Me.Grid_Actividad_Crono.AllowUserToDeleteRows = False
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
        Me.Grid_Actividad_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Actividad_Crono.Location = New System.Drawing.Point(13, 356)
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
        Me.Grid_Actividad_Crono.Size = New System.Drawing.Size(764, 44)
        Me.Grid_Actividad_Crono.TabIndex = 10
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Gainsboro
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Navy
        Me.Label37.Location = New System.Drawing.Point(13, 338)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(329, 19)
        Me.Label37.TabIndex = 157
        Me.Label37.Text = "Cronograma de Actividades y Partidas presupuestales"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Actividades
        '
        Me.Grid_Actividades.AllowUserToAddRows = False
        Me.Grid_Actividades.AllowUserToDeleteRows = False
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Actividades.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle35
        Me.Grid_Actividades.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Actividades.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Actividades.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Actividades.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Actividades.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Actividades.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Actividades.Location = New System.Drawing.Point(13, 242)
        Me.Grid_Actividades.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Actividades.MultiSelect = False
        Me.Grid_Actividades.Name = "Grid_Actividades"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Actividades.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.Grid_Actividades.RowHeadersVisible = False
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Actividades.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Grid_Actividades.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Actividades.Size = New System.Drawing.Size(764, 84)
        Me.Grid_Actividades.TabIndex = 163
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(13, 226)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 17)
        Me.Label17.TabIndex = 162
        Me.Label17.Text = "Actividades"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Metas
        '
        Me.Grid_Metas.AllowUserToAddRows = False
        Me.Grid_Metas.AllowUserToDeleteRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Metas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_Metas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Metas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Metas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Metas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Metas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Metas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Metas.Location = New System.Drawing.Point(13, 130)
        Me.Grid_Metas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Metas.MultiSelect = False
        Me.Grid_Metas.Name = "Grid_Metas"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Metas.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Metas.RowHeadersVisible = False
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Metas.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_Metas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Metas.Size = New System.Drawing.Size(764, 84)
        Me.Grid_Metas.TabIndex = 161
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(13, 114)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(240, 17)
        Me.Label20.TabIndex = 160
        Me.Label20.Text = "Metas propuestas"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Navy
        Me.Label26.Location = New System.Drawing.Point(13, 2)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(240, 17)
        Me.Label26.TabIndex = 158
        Me.Label26.Text = "Objetivos específicos"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_ObjetivosEspecificos
        '
        Me.Grid_ObjetivosEspecificos.AllowUserToAddRows = False
        Me.Grid_ObjetivosEspecificos.AllowUserToDeleteRows = False
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Navy
        Me.Grid_ObjetivosEspecificos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle36
        Me.Grid_ObjetivosEspecificos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_ObjetivosEspecificos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_ObjetivosEspecificos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_ObjetivosEspecificos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_ObjetivosEspecificos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.Grid_ObjetivosEspecificos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_ObjetivosEspecificos.Location = New System.Drawing.Point(13, 18)
        Me.Grid_ObjetivosEspecificos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_ObjetivosEspecificos.MultiSelect = False
        Me.Grid_ObjetivosEspecificos.Name = "Grid_ObjetivosEspecificos"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_ObjetivosEspecificos.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.Grid_ObjetivosEspecificos.RowHeadersVisible = False
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Navy
        Me.Grid_ObjetivosEspecificos.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.Grid_ObjetivosEspecificos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_ObjetivosEspecificos.Size = New System.Drawing.Size(764, 84)
        Me.Grid_ObjetivosEspecificos.TabIndex = 159
        '
        'Grid_Sumas_Crono
        '
        Me.Grid_Sumas_Crono.AllowUserToAddRows = False
        Me.Grid_Sumas_Crono.AllowUserToDeleteRows = False
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Sumas_Crono.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        Me.Grid_Sumas_Crono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Sumas_Crono.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Sumas_Crono.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_Sumas_Crono.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Sumas_Crono.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Grid_Sumas_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Sumas_Crono.ColumnHeadersVisible = False
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Sumas_Crono.DefaultCellStyle = DataGridViewCellStyle23
        Me.Grid_Sumas_Crono.Location = New System.Drawing.Point(13, 501)
        Me.Grid_Sumas_Crono.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Sumas_Crono.MultiSelect = False
        Me.Grid_Sumas_Crono.Name = "Grid_Sumas_Crono"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Sumas_Crono.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Grid_Sumas_Crono.RowHeadersVisible = False
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Sumas_Crono.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.Grid_Sumas_Crono.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Sumas_Crono.Size = New System.Drawing.Size(764, 23)
        Me.Grid_Sumas_Crono.TabIndex = 165
        '
        'Grid_Fuentes_Crono
        '
        Me.Grid_Fuentes_Crono.AllowUserToAddRows = False
        Me.Grid_Fuentes_Crono.AllowUserToDeleteRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Fuentes_Crono.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.Grid_Fuentes_Crono.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Fuentes_Crono.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Fuentes_Crono.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Fuentes_Crono.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fuentes_Crono.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.Grid_Fuentes_Crono.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Fuentes_Crono.Location = New System.Drawing.Point(13, 552)
        Me.Grid_Fuentes_Crono.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Fuentes_Crono.MultiSelect = False
        Me.Grid_Fuentes_Crono.Name = "Grid_Fuentes_Crono"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fuentes_Crono.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.Grid_Fuentes_Crono.RowHeadersVisible = False
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Fuentes_Crono.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.Grid_Fuentes_Crono.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Fuentes_Crono.Size = New System.Drawing.Size(764, 64)
        Me.Grid_Fuentes_Crono.TabIndex = 167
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
        Me.txtCosto_Total.Location = New System.Drawing.Point(13, 634)
        Me.txtCosto_Total.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCosto_Total.MaxLength = 12
        Me.txtCosto_Total.Name = "txtCosto_Total"
        Me.txtCosto_Total.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCosto_Total.Size = New System.Drawing.Size(87, 23)
        Me.txtCosto_Total.TabIndex = 168
        Me.txtCosto_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(10, 621)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 169
        Me.Label25.Text = "Costo total   ($)"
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
        Me.txtProgramado.Location = New System.Drawing.Point(125, 634)
        Me.txtProgramado.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtProgramado.MaxLength = 12
        Me.txtProgramado.Name = "txtProgramado"
        Me.txtProgramado.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProgramado.Size = New System.Drawing.Size(87, 23)
        Me.txtProgramado.TabIndex = 170
        Me.txtProgramado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(122, 621)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 171
        Me.Label2.Text = "Programado   ($)"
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
        Me.txtPor_Programar.Location = New System.Drawing.Point(238, 634)
        Me.txtPor_Programar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPor_Programar.MaxLength = 12
        Me.txtPor_Programar.Name = "txtPor_Programar"
        Me.txtPor_Programar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPor_Programar.Size = New System.Drawing.Size(87, 23)
        Me.txtPor_Programar.TabIndex = 172
        Me.txtPor_Programar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(235, 621)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 173
        Me.Label3.Text = "Por programar   ($)"
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(13, 534)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(329, 19)
        Me.Label4.TabIndex = 174
        Me.Label4.Text = "Fuentes de financiamiento"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProyecto
        '
        Me.lblProyecto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProyecto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProyecto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProyecto.ForeColor = System.Drawing.Color.Navy
        Me.lblProyecto.Location = New System.Drawing.Point(12, 19)
        Me.lblProyecto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(765, 28)
        Me.lblProyecto.TabIndex = 175
        Me.lblProyecto.Text = "Proyecto"
        Me.lblProyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblProyecto.Visible = False
        '
        'frmProyectos_Cronograma
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(790, 658)
        Me.Controls.Add(Me.lblProyecto)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPor_Programar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtProgramado)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCosto_Total)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Grid_Fuentes_Crono)
        Me.Controls.Add(Me.Grid_Sumas_Crono)
        Me.Controls.Add(Me.cmdCerrar)
        Me.Controls.Add(Me.Grid_Metas)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Grid_Actividad_Crono)
        Me.Controls.Add(Me.cmdPartidas_Resumen)
        Me.Controls.Add(Me.Grid_Partidas_Crono)
        Me.Controls.Add(Me.Grid_Actividades)
        Me.Controls.Add(Me.Grid_ObjetivosEspecificos)
        Me.Controls.Add(Me.Label17)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Cronograma"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ACTIVIDADES/PARTIDAS PRESUPUESTALES"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid_Partidas_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Actividad_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Actividades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Metas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_ObjetivosEspecificos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Sumas_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Fuentes_Crono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdPartidas_Resumen As System.Windows.Forms.Button
    Friend WithEvents Grid_Partidas_Crono As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Grid_Actividad_Crono As System.Windows.Forms.DataGridView
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Grid_Actividades As System.Windows.Forms.DataGridView
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Grid_Metas As System.Windows.Forms.DataGridView
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Grid_ObjetivosEspecificos As System.Windows.Forms.DataGridView
    Friend WithEvents cmdCerrar As System.Windows.Forms.Button
    Friend WithEvents Grid_Sumas_Crono As System.Windows.Forms.DataGridView
    Friend WithEvents Grid_Fuentes_Crono As System.Windows.Forms.DataGridView
    Friend WithEvents txtCosto_Total As JaltaRix.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtProgramado As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPor_Programar As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblProyecto As System.Windows.Forms.Label
End Class
