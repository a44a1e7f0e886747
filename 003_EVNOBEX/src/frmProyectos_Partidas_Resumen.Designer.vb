<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Partidas_Resumen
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Grid_Partidas = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdMemoria_Detalle_Modificar = New System.Windows.Forms.Button()
        Me.cmdMemoria_Detalle_Agregar = New System.Windows.Forms.Button()
        Me.cmdCodigos_Imprimir = New System.Windows.Forms.Button()
        Me.cmdCerrar = New System.Windows.Forms.Button()
        Me.cmdMemoria_Detalle_Eliminar = New System.Windows.Forms.Button()
        Me.cmdMemoria_Imprimir = New System.Windows.Forms.Button()
        Me.cmdMemoria_Modificar = New System.Windows.Forms.Button()
        Me.cmdMemoria_Agregar = New System.Windows.Forms.Button()
        Me.cmdMemoria_Eliminar = New System.Windows.Forms.Button()
        Me.cmdMemoria_Anterior = New System.Windows.Forms.Button()
        Me.cmdMemoria_Siguiente = New System.Windows.Forms.Button()
        Me.cmdCodigos_Exportar = New System.Windows.Forms.Button()
        Me.cmdJustificacion_Modificar = New System.Windows.Forms.Button()
        Me.cmdJustificacion_Consultar = New System.Windows.Forms.Button()
        Me.cmdResumen_Exportar = New System.Windows.Forms.Button()
        Me.cmdResumen_Imprimir = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblProyecto = New System.Windows.Forms.Label()
        Me.Grid_Sumas = New System.Windows.Forms.DataGridView()
        Me.txtCosto_Total = New JaltaRix.TextBox(Me.components)
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtProgramado = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPor_Programar = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Grid_Detalle = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkCodigo_Presupuestal = New System.Windows.Forms.CheckBox()
        Me.lblJustificacion = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.Grid_Partidas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Sumas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Detalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid_Partidas
        '
        Me.Grid_Partidas.AllowUserToAddRows = False
        Me.Grid_Partidas.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Partidas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Partidas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Partidas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Partidas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Partidas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Partidas.Location = New System.Drawing.Point(13, 73)
        Me.Grid_Partidas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Partidas.MultiSelect = False
        Me.Grid_Partidas.Name = "Grid_Partidas"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Partidas.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Partidas.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Partidas.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Partidas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Partidas.Size = New System.Drawing.Size(876, 267)
        Me.Grid_Partidas.TabIndex = 6
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'cmdMemoria_Detalle_Modificar
        '
        Me.cmdMemoria_Detalle_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Detalle_Modificar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Detalle_Modificar.Image = My.Resources.Resources.Modificar_16
        Me.cmdMemoria_Detalle_Modificar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdMemoria_Detalle_Modificar.Location = New System.Drawing.Point(82, 384)
        Me.cmdMemoria_Detalle_Modificar.Name = "cmdMemoria_Detalle_Modificar"
        Me.cmdMemoria_Detalle_Modificar.Size = New System.Drawing.Size(65, 38)
        Me.cmdMemoria_Detalle_Modificar.TabIndex = 179
        Me.cmdMemoria_Detalle_Modificar.Text = "Modificar"
        Me.cmdMemoria_Detalle_Modificar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Detalle_Modificar, "Modificar detalle de la Memoria de calculo")
        Me.cmdMemoria_Detalle_Modificar.UseVisualStyleBackColor = True
        '
        'cmdMemoria_Detalle_Agregar
        '
        Me.cmdMemoria_Detalle_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Detalle_Agregar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Detalle_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdMemoria_Detalle_Agregar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdMemoria_Detalle_Agregar.Location = New System.Drawing.Point(18, 384)
        Me.cmdMemoria_Detalle_Agregar.Name = "cmdMemoria_Detalle_Agregar"
        Me.cmdMemoria_Detalle_Agregar.Size = New System.Drawing.Size(65, 38)
        Me.cmdMemoria_Detalle_Agregar.TabIndex = 177
        Me.cmdMemoria_Detalle_Agregar.Text = "Agregar"
        Me.cmdMemoria_Detalle_Agregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Detalle_Agregar, "Agregar detalle de la Memoria de calculo")
        Me.cmdMemoria_Detalle_Agregar.UseVisualStyleBackColor = True
        '
        'cmdCodigos_Imprimir
        '
        Me.cmdCodigos_Imprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCodigos_Imprimir.Image = My.Resources.Resources.Imprimir_16
        Me.cmdCodigos_Imprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCodigos_Imprimir.Location = New System.Drawing.Point(798, 387)
        Me.cmdCodigos_Imprimir.Name = "cmdCodigos_Imprimir"
        Me.cmdCodigos_Imprimir.Size = New System.Drawing.Size(78, 30)
        Me.cmdCodigos_Imprimir.TabIndex = 174
        Me.cmdCodigos_Imprimir.Text = "Imprimir"
        Me.cmdCodigos_Imprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdCodigos_Imprimir, "Imprimir el resumen por códigos programáticos")
        Me.cmdCodigos_Imprimir.UseVisualStyleBackColor = True
        '
        'cmdCerrar
        '
        Me.cmdCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCerrar.Image = My.Resources.Resources.Vista_Preliminar_16
        Me.cmdCerrar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCerrar.Location = New System.Drawing.Point(734, 498)
        Me.cmdCerrar.Name = "cmdCerrar"
        Me.cmdCerrar.Size = New System.Drawing.Size(156, 28)
        Me.cmdCerrar.TabIndex = 164
        Me.cmdCerrar.Text = "Regresar al cronograma"
        Me.cmdCerrar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdCerrar, "Regresar al cronograma del proyecto")
        Me.cmdCerrar.UseVisualStyleBackColor = True
        '
        'cmdMemoria_Detalle_Eliminar
        '
        Me.cmdMemoria_Detalle_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Detalle_Eliminar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Detalle_Eliminar.Image = My.Resources.Resources.Eliminar_16
        Me.cmdMemoria_Detalle_Eliminar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdMemoria_Detalle_Eliminar.Location = New System.Drawing.Point(146, 384)
        Me.cmdMemoria_Detalle_Eliminar.Name = "cmdMemoria_Detalle_Eliminar"
        Me.cmdMemoria_Detalle_Eliminar.Size = New System.Drawing.Size(65, 38)
        Me.cmdMemoria_Detalle_Eliminar.TabIndex = 178
        Me.cmdMemoria_Detalle_Eliminar.Text = "Eliminar"
        Me.cmdMemoria_Detalle_Eliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Detalle_Eliminar, "Eliminar detalle de la Memoria de calculo")
        Me.cmdMemoria_Detalle_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdMemoria_Imprimir
        '
        Me.cmdMemoria_Imprimir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Imprimir.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Imprimir.Image = My.Resources.Resources.Imprimir_16
        Me.cmdMemoria_Imprimir.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdMemoria_Imprimir.Location = New System.Drawing.Point(210, 384)
        Me.cmdMemoria_Imprimir.Name = "cmdMemoria_Imprimir"
        Me.cmdMemoria_Imprimir.Size = New System.Drawing.Size(60, 38)
        Me.cmdMemoria_Imprimir.TabIndex = 184
        Me.cmdMemoria_Imprimir.Text = "Imprimir"
        Me.cmdMemoria_Imprimir.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Imprimir, "Imprimir Memoria de calculo")
        Me.cmdMemoria_Imprimir.UseVisualStyleBackColor = True
        '
        'cmdMemoria_Modificar
        '
        Me.cmdMemoria_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Modificar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Modificar.Image = My.Resources.Resources.Modificar_16
        Me.cmdMemoria_Modificar.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdMemoria_Modificar.Location = New System.Drawing.Point(707, 466)
        Me.cmdMemoria_Modificar.Name = "cmdMemoria_Modificar"
        Me.cmdMemoria_Modificar.Size = New System.Drawing.Size(60, 38)
        Me.cmdMemoria_Modificar.TabIndex = 183
        Me.cmdMemoria_Modificar.Text = "Modificar"
        Me.cmdMemoria_Modificar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Modificar, "Modificar Memoria de calculo")
        Me.cmdMemoria_Modificar.UseVisualStyleBackColor = True
        Me.cmdMemoria_Modificar.Visible = False
        '
        'cmdMemoria_Agregar
        '
        Me.cmdMemoria_Agregar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Agregar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdMemoria_Agregar.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdMemoria_Agregar.Location = New System.Drawing.Point(648, 466)
        Me.cmdMemoria_Agregar.Name = "cmdMemoria_Agregar"
        Me.cmdMemoria_Agregar.Size = New System.Drawing.Size(60, 38)
        Me.cmdMemoria_Agregar.TabIndex = 181
        Me.cmdMemoria_Agregar.Text = "Agregar"
        Me.cmdMemoria_Agregar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Agregar, "Agregar Memoria de calculo")
        Me.cmdMemoria_Agregar.UseVisualStyleBackColor = True
        Me.cmdMemoria_Agregar.Visible = False
        '
        'cmdMemoria_Eliminar
        '
        Me.cmdMemoria_Eliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Eliminar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Eliminar.Image = My.Resources.Resources.Eliminar_16
        Me.cmdMemoria_Eliminar.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdMemoria_Eliminar.Location = New System.Drawing.Point(766, 466)
        Me.cmdMemoria_Eliminar.Name = "cmdMemoria_Eliminar"
        Me.cmdMemoria_Eliminar.Size = New System.Drawing.Size(60, 38)
        Me.cmdMemoria_Eliminar.TabIndex = 182
        Me.cmdMemoria_Eliminar.Text = "Eliminar"
        Me.cmdMemoria_Eliminar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Eliminar, "Eliminar Memoria de calculo")
        Me.cmdMemoria_Eliminar.UseVisualStyleBackColor = True
        Me.cmdMemoria_Eliminar.Visible = False
        '
        'cmdMemoria_Anterior
        '
        Me.cmdMemoria_Anterior.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Anterior.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Anterior.Image = My.Resources.Resources.R_Anterior_16
        Me.cmdMemoria_Anterior.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdMemoria_Anterior.Location = New System.Drawing.Point(530, 466)
        Me.cmdMemoria_Anterior.Name = "cmdMemoria_Anterior"
        Me.cmdMemoria_Anterior.Size = New System.Drawing.Size(60, 38)
        Me.cmdMemoria_Anterior.TabIndex = 185
        Me.cmdMemoria_Anterior.Text = "Anterior"
        Me.cmdMemoria_Anterior.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Anterior, "Ir a la Memoria de calculo anterior")
        Me.cmdMemoria_Anterior.UseVisualStyleBackColor = True
        Me.cmdMemoria_Anterior.Visible = False
        '
        'cmdMemoria_Siguiente
        '
        Me.cmdMemoria_Siguiente.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMemoria_Siguiente.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMemoria_Siguiente.Image = My.Resources.Resources.R_Siguiente_16
        Me.cmdMemoria_Siguiente.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdMemoria_Siguiente.Location = New System.Drawing.Point(589, 466)
        Me.cmdMemoria_Siguiente.Name = "cmdMemoria_Siguiente"
        Me.cmdMemoria_Siguiente.Size = New System.Drawing.Size(60, 38)
        Me.cmdMemoria_Siguiente.TabIndex = 186
        Me.cmdMemoria_Siguiente.Text = "Siguiente"
        Me.cmdMemoria_Siguiente.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.cmdMemoria_Siguiente, "Ir a la siguiente Memoria de calculo")
        Me.cmdMemoria_Siguiente.UseVisualStyleBackColor = True
        Me.cmdMemoria_Siguiente.Visible = False
        '
        'cmdCodigos_Exportar
        '
        Me.cmdCodigos_Exportar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCodigos_Exportar.Image = My.Resources.Resources.Exportar_16
        Me.cmdCodigos_Exportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCodigos_Exportar.Location = New System.Drawing.Point(705, 387)
        Me.cmdCodigos_Exportar.Name = "cmdCodigos_Exportar"
        Me.cmdCodigos_Exportar.Size = New System.Drawing.Size(78, 30)
        Me.cmdCodigos_Exportar.TabIndex = 190
        Me.cmdCodigos_Exportar.Text = "Exportar"
        Me.cmdCodigos_Exportar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdCodigos_Exportar, "Exportar el resumen por códigos programáticos")
        Me.cmdCodigos_Exportar.UseVisualStyleBackColor = True
        '
        'cmdJustificacion_Modificar
        '
        Me.cmdJustificacion_Modificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdJustificacion_Modificar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdJustificacion_Modificar.Location = New System.Drawing.Point(586, 383)
        Me.cmdJustificacion_Modificar.Name = "cmdJustificacion_Modificar"
        Me.cmdJustificacion_Modificar.Size = New System.Drawing.Size(61, 20)
        Me.cmdJustificacion_Modificar.TabIndex = 193
        Me.cmdJustificacion_Modificar.Text = "Modificar"
        Me.ToolTip1.SetToolTip(Me.cmdJustificacion_Modificar, "Modificar justificación")
        Me.cmdJustificacion_Modificar.UseVisualStyleBackColor = True
        '
        'cmdJustificacion_Consultar
        '
        Me.cmdJustificacion_Consultar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdJustificacion_Consultar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdJustificacion_Consultar.Location = New System.Drawing.Point(586, 402)
        Me.cmdJustificacion_Consultar.Name = "cmdJustificacion_Consultar"
        Me.cmdJustificacion_Consultar.Size = New System.Drawing.Size(61, 20)
        Me.cmdJustificacion_Consultar.TabIndex = 194
        Me.cmdJustificacion_Consultar.Text = "Consultar"
        Me.ToolTip1.SetToolTip(Me.cmdJustificacion_Consultar, "Consultar justificación")
        Me.cmdJustificacion_Consultar.UseVisualStyleBackColor = True
        '
        'cmdResumen_Exportar
        '
        Me.cmdResumen_Exportar.Image = My.Resources.Resources.Exportar_16
        Me.cmdResumen_Exportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdResumen_Exportar.Location = New System.Drawing.Point(214, 50)
        Me.cmdResumen_Exportar.Name = "cmdResumen_Exportar"
        Me.cmdResumen_Exportar.Size = New System.Drawing.Size(180, 26)
        Me.cmdResumen_Exportar.TabIndex = 195
        Me.cmdResumen_Exportar.Text = "Exportar resumen de partidas"
        Me.cmdResumen_Exportar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdResumen_Exportar, "Imprimir el resumen de partidas del proyecto")
        Me.cmdResumen_Exportar.UseVisualStyleBackColor = True
        '
        'cmdResumen_Imprimir
        '
        Me.cmdResumen_Imprimir.Image = My.Resources.Resources.Imprimir_16
        Me.cmdResumen_Imprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdResumen_Imprimir.Location = New System.Drawing.Point(397, 50)
        Me.cmdResumen_Imprimir.Name = "cmdResumen_Imprimir"
        Me.cmdResumen_Imprimir.Size = New System.Drawing.Size(180, 26)
        Me.cmdResumen_Imprimir.TabIndex = 197
        Me.cmdResumen_Imprimir.Text = "Imprimir resumen de partidas"
        Me.cmdResumen_Imprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cmdResumen_Imprimir, "Imprimir el resumen de partidas del proyecto")
        Me.cmdResumen_Imprimir.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Gainsboro
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Navy
        Me.Label37.Location = New System.Drawing.Point(13, 55)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(199, 19)
        Me.Label37.TabIndex = 157
        Me.Label37.Text = "Resumen de partidas"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProyecto
        '
        Me.lblProyecto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProyecto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProyecto.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProyecto.ForeColor = System.Drawing.Color.Navy
        Me.lblProyecto.Location = New System.Drawing.Point(13, 9)
        Me.lblProyecto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(877, 28)
        Me.lblProyecto.TabIndex = 158
        Me.lblProyecto.Text = "Proyecto"
        Me.lblProyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid_Sumas
        '
        Me.Grid_Sumas.AllowUserToAddRows = False
        Me.Grid_Sumas.AllowUserToDeleteRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Sumas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.Grid_Sumas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Sumas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Sumas.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_Sumas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Sumas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.Grid_Sumas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Sumas.ColumnHeadersVisible = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Sumas.DefaultCellStyle = DataGridViewCellStyle18
        Me.Grid_Sumas.Location = New System.Drawing.Point(13, 339)
        Me.Grid_Sumas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Sumas.MultiSelect = False
        Me.Grid_Sumas.Name = "Grid_Sumas"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Sumas.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.Grid_Sumas.RowHeadersVisible = False
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Sumas.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.Grid_Sumas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Sumas.Size = New System.Drawing.Size(876, 23)
        Me.Grid_Sumas.TabIndex = 165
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
        Me.txtCosto_Total.Location = New System.Drawing.Point(14, 503)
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
        Me.Label25.Location = New System.Drawing.Point(11, 490)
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
        Me.txtProgramado.Location = New System.Drawing.Point(126, 503)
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
        Me.Label2.Location = New System.Drawing.Point(123, 490)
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
        Me.txtPor_Programar.Location = New System.Drawing.Point(239, 503)
        Me.txtPor_Programar.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPor_Programar.MaxLength = 12
        Me.txtPor_Programar.Name = "txtPor_Programar"
        Me.txtPor_Programar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPor_Programar.Size = New System.Drawing.Size(97, 23)
        Me.txtPor_Programar.TabIndex = 172
        Me.txtPor_Programar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(236, 490)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 173
        Me.Label3.Text = "Por programar   ($)"
        '
        'Grid_Detalle
        '
        Me.Grid_Detalle.AllowUserToAddRows = False
        Me.Grid_Detalle.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Detalle.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Detalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Detalle.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Detalle.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Detalle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Detalle.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Detalle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Detalle.Location = New System.Drawing.Point(13, 421)
        Me.Grid_Detalle.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Detalle.MultiSelect = False
        Me.Grid_Detalle.Name = "Grid_Detalle"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Detalle.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Detalle.RowHeadersVisible = False
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Detalle.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.Grid_Detalle.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Detalle.Size = New System.Drawing.Size(877, 39)
        Me.Grid_Detalle.TabIndex = 175
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(13, 366)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(636, 56)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Memoria de cálculo                                                    Justifi" & _
    "cación de la partida"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(343, 511)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(669, 19)
        Me.Label4.TabIndex = 188
        Me.Label4.Text = "Memoria de calculo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label4.Visible = False
        '
        'chkCodigo_Presupuestal
        '
        Me.chkCodigo_Presupuestal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkCodigo_Presupuestal.AutoSize = True
        Me.chkCodigo_Presupuestal.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCodigo_Presupuestal.Enabled = False
        Me.chkCodigo_Presupuestal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCodigo_Presupuestal.ForeColor = System.Drawing.Color.Red
        Me.chkCodigo_Presupuestal.Location = New System.Drawing.Point(348, 507)
        Me.chkCodigo_Presupuestal.Name = "chkCodigo_Presupuestal"
        Me.chkCodigo_Presupuestal.Size = New System.Drawing.Size(103, 19)
        Me.chkCodigo_Presupuestal.TabIndex = 191
        Me.chkCodigo_Presupuestal.Text = "POR VALIDAR"
        Me.chkCodigo_Presupuestal.UseVisualStyleBackColor = True
        '
        'lblJustificacion
        '
        Me.lblJustificacion.BackColor = System.Drawing.Color.Transparent
        Me.lblJustificacion.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblJustificacion.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJustificacion.ForeColor = System.Drawing.Color.Navy
        Me.lblJustificacion.Location = New System.Drawing.Point(277, 384)
        Me.lblJustificacion.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblJustificacion.Name = "lblJustificacion"
        Me.lblJustificacion.Size = New System.Drawing.Size(308, 37)
        Me.lblJustificacion.TabIndex = 192
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(686, 366)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(204, 56)
        Me.Label5.TabIndex = 196
        Me.Label5.Text = "Resumen por códigos programáticos"
        '
        'frmProyectos_Partidas_Resumen
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(902, 534)
        Me.Controls.Add(Me.cmdJustificacion_Consultar)
        Me.Controls.Add(Me.cmdJustificacion_Modificar)
        Me.Controls.Add(Me.lblJustificacion)
        Me.Controls.Add(Me.chkCodigo_Presupuestal)
        Me.Controls.Add(Me.cmdCodigos_Exportar)
        Me.Controls.Add(Me.cmdMemoria_Imprimir)
        Me.Controls.Add(Me.Grid_Detalle)
        Me.Controls.Add(Me.cmdMemoria_Siguiente)
        Me.Controls.Add(Me.cmdMemoria_Anterior)
        Me.Controls.Add(Me.cmdMemoria_Modificar)
        Me.Controls.Add(Me.cmdMemoria_Agregar)
        Me.Controls.Add(Me.cmdMemoria_Eliminar)
        Me.Controls.Add(Me.cmdMemoria_Detalle_Modificar)
        Me.Controls.Add(Me.cmdMemoria_Detalle_Agregar)
        Me.Controls.Add(Me.cmdCodigos_Imprimir)
        Me.Controls.Add(Me.txtPor_Programar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtProgramado)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCosto_Total)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Grid_Sumas)
        Me.Controls.Add(Me.cmdCerrar)
        Me.Controls.Add(Me.lblProyecto)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.cmdMemoria_Detalle_Eliminar)
        Me.Controls.Add(Me.Grid_Partidas)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdResumen_Exportar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdResumen_Imprimir)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Partidas_Resumen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RESUMEN DE PARTIDAS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Grid_Partidas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Sumas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Detalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Grid_Partidas As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblProyecto As System.Windows.Forms.Label
    Friend WithEvents cmdCerrar As System.Windows.Forms.Button
    Friend WithEvents Grid_Sumas As System.Windows.Forms.DataGridView
    Friend WithEvents txtCosto_Total As JaltaRix.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtProgramado As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPor_Programar As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdCodigos_Imprimir As System.Windows.Forms.Button
    Friend WithEvents Grid_Detalle As System.Windows.Forms.DataGridView
    Friend WithEvents cmdMemoria_Detalle_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Detalle_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Detalle_Modificar As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Imprimir As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Modificar As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Anterior As System.Windows.Forms.Button
    Friend WithEvents cmdMemoria_Siguiente As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCodigos_Exportar As System.Windows.Forms.Button
    Friend WithEvents chkCodigo_Presupuestal As System.Windows.Forms.CheckBox
    Friend WithEvents lblJustificacion As System.Windows.Forms.Label
    Friend WithEvents cmdJustificacion_Modificar As System.Windows.Forms.Button
    Friend WithEvents cmdJustificacion_Consultar As System.Windows.Forms.Button
    Friend WithEvents cmdResumen_Exportar As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdResumen_Imprimir As System.Windows.Forms.Button
End Class
