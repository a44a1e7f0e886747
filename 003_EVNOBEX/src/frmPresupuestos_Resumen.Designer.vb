<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPresupuestos_Resumen
    Inherits System.Windows.Forms.Form

    Dim vRs_Registros, vRs_Dependencias, vRs_Subdependencias, vRs_Proyectos As DataTable
    Dim vControl_Proyectos As Boolean
    Dim xFuentes_Lista As ArrayList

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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.gbRegistros = New System.Windows.Forms.GroupBox
        Me.Grid_Registros = New System.Windows.Forms.DataGridView
        Me.lblRegistros = New System.Windows.Forms.Label
        Me.gbAgrupacion = New System.Windows.Forms.GroupBox
        Me.cmdFiltro_Agrupar = New System.Windows.Forms.Button
        Me.rbProyecto = New System.Windows.Forms.RadioButton
        Me.rbSubdependencia = New System.Windows.Forms.RadioButton
        Me.rbInstitucion = New System.Windows.Forms.RadioButton
        Me.rbDependencia = New System.Windows.Forms.RadioButton
        Me.gbPresentacion = New System.Windows.Forms.GroupBox
        Me.rbMes = New System.Windows.Forms.RadioButton
        Me.rbCapitulo = New System.Windows.Forms.RadioButton
        Me.cmdExportar = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdImprimir = New System.Windows.Forms.Button
        Me.gbDetalle = New System.Windows.Forms.GroupBox
        Me.chkCodigos = New System.Windows.Forms.CheckBox
        Me.chkFuente = New System.Windows.Forms.CheckBox
        Me.gbRegistros.SuspendLayout()
        CType(Me.Grid_Registros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAgrupacion.SuspendLayout()
        Me.gbPresentacion.SuspendLayout()
        Me.gbDetalle.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbRegistros
        '
        Me.gbRegistros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gbRegistros.Controls.Add(Me.Grid_Registros)
        Me.gbRegistros.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRegistros.Location = New System.Drawing.Point(157, 9)
        Me.gbRegistros.Name = "gbRegistros"
        Me.gbRegistros.Size = New System.Drawing.Size(646, 501)
        Me.gbRegistros.TabIndex = 0
        Me.gbRegistros.TabStop = False
        Me.gbRegistros.Text = "Registros"
        '
        'Grid_Registros
        '
        Me.Grid_Registros.AllowUserToAddRows = False
        Me.Grid_Registros.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Registros.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Registros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Grid_Registros.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Registros.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Registros.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Registros.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Registros.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Grid_Registros.DefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Registros.Location = New System.Drawing.Point(7, 20)
        Me.Grid_Registros.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Registros.Name = "Grid_Registros"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Registros.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Registros.RowHeadersVisible = False
        Me.Grid_Registros.RowHeadersWidth = 100
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Grid_Registros.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Registros.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Registros.Size = New System.Drawing.Size(632, 475)
        Me.Grid_Registros.TabIndex = 144
        '
        'lblRegistros
        '
        Me.lblRegistros.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistros.Location = New System.Drawing.Point(12, 331)
        Me.lblRegistros.Name = "lblRegistros"
        Me.lblRegistros.Size = New System.Drawing.Size(134, 31)
        Me.lblRegistros.TabIndex = 14
        Me.lblRegistros.Text = "Registros"
        '
        'gbAgrupacion
        '
        Me.gbAgrupacion.Controls.Add(Me.cmdFiltro_Agrupar)
        Me.gbAgrupacion.Controls.Add(Me.rbProyecto)
        Me.gbAgrupacion.Controls.Add(Me.rbSubdependencia)
        Me.gbAgrupacion.Controls.Add(Me.rbInstitucion)
        Me.gbAgrupacion.Controls.Add(Me.rbDependencia)
        Me.gbAgrupacion.Enabled = False
        Me.gbAgrupacion.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAgrupacion.Location = New System.Drawing.Point(12, 106)
        Me.gbAgrupacion.Name = "gbAgrupacion"
        Me.gbAgrupacion.Size = New System.Drawing.Size(132, 222)
        Me.gbAgrupacion.TabIndex = 17
        Me.gbAgrupacion.TabStop = False
        Me.gbAgrupacion.Text = "Agrupar por "
        '
        'cmdFiltro_Agrupar
        '
        Me.cmdFiltro_Agrupar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFiltro_Agrupar.Image = Global.EVNOBEX.My.Resources.Resources.Lupa_16
        Me.cmdFiltro_Agrupar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdFiltro_Agrupar.Location = New System.Drawing.Point(6, 172)
        Me.cmdFiltro_Agrupar.Name = "cmdFiltro_Agrupar"
        Me.cmdFiltro_Agrupar.Size = New System.Drawing.Size(120, 42)
        Me.cmdFiltro_Agrupar.TabIndex = 20
        Me.cmdFiltro_Agrupar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdFiltro_Agrupar, "Seleccionar dependencias/subdependencias")
        Me.cmdFiltro_Agrupar.UseVisualStyleBackColor = True
        Me.cmdFiltro_Agrupar.Visible = False
        '
        'rbProyecto
        '
        Me.rbProyecto.AutoSize = True
        Me.rbProyecto.Enabled = False
        Me.rbProyecto.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbProyecto.Location = New System.Drawing.Point(8, 113)
        Me.rbProyecto.Name = "rbProyecto"
        Me.rbProyecto.Size = New System.Drawing.Size(118, 49)
        Me.rbProyecto.TabIndex = 11
        Me.rbProyecto.Text = "Dependencia/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Subdependencia/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Proyecto"
        Me.rbProyecto.UseVisualStyleBackColor = True
        '
        'rbSubdependencia
        '
        Me.rbSubdependencia.AutoSize = True
        Me.rbSubdependencia.Enabled = False
        Me.rbSubdependencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSubdependencia.Location = New System.Drawing.Point(8, 73)
        Me.rbSubdependencia.Name = "rbSubdependencia"
        Me.rbSubdependencia.Size = New System.Drawing.Size(113, 34)
        Me.rbSubdependencia.TabIndex = 10
        Me.rbSubdependencia.Text = "Dependencia/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Subdependencia"
        Me.rbSubdependencia.UseVisualStyleBackColor = True
        '
        'rbInstitucion
        '
        Me.rbInstitucion.AutoSize = True
        Me.rbInstitucion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbInstitucion.Location = New System.Drawing.Point(8, 23)
        Me.rbInstitucion.Name = "rbInstitucion"
        Me.rbInstitucion.Size = New System.Drawing.Size(81, 19)
        Me.rbInstitucion.TabIndex = 9
        Me.rbInstitucion.Text = "Institución"
        Me.rbInstitucion.UseVisualStyleBackColor = True
        '
        'rbDependencia
        '
        Me.rbDependencia.AutoSize = True
        Me.rbDependencia.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDependencia.Location = New System.Drawing.Point(8, 48)
        Me.rbDependencia.Name = "rbDependencia"
        Me.rbDependencia.Size = New System.Drawing.Size(94, 19)
        Me.rbDependencia.TabIndex = 8
        Me.rbDependencia.Text = "Dependencia"
        Me.rbDependencia.UseVisualStyleBackColor = True
        '
        'gbPresentacion
        '
        Me.gbPresentacion.Controls.Add(Me.rbMes)
        Me.gbPresentacion.Controls.Add(Me.rbCapitulo)
        Me.gbPresentacion.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPresentacion.Location = New System.Drawing.Point(12, 9)
        Me.gbPresentacion.Name = "gbPresentacion"
        Me.gbPresentacion.Size = New System.Drawing.Size(132, 81)
        Me.gbPresentacion.TabIndex = 18
        Me.gbPresentacion.TabStop = False
        Me.gbPresentacion.Text = "Presentar por"
        '
        'rbMes
        '
        Me.rbMes.AutoSize = True
        Me.rbMes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMes.Location = New System.Drawing.Point(8, 22)
        Me.rbMes.Name = "rbMes"
        Me.rbMes.Size = New System.Drawing.Size(51, 21)
        Me.rbMes.TabIndex = 9
        Me.rbMes.Text = "Mes"
        Me.rbMes.UseVisualStyleBackColor = True
        '
        'rbCapitulo
        '
        Me.rbCapitulo.AutoSize = True
        Me.rbCapitulo.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCapitulo.Location = New System.Drawing.Point(8, 49)
        Me.rbCapitulo.Name = "rbCapitulo"
        Me.rbCapitulo.Size = New System.Drawing.Size(74, 21)
        Me.rbCapitulo.TabIndex = 8
        Me.rbCapitulo.Text = "Capítulo"
        Me.rbCapitulo.UseVisualStyleBackColor = True
        '
        'cmdExportar
        '
        Me.cmdExportar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExportar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportar.Image = Global.EVNOBEX.My.Resources.Resources.Exportar_16
        Me.cmdExportar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdExportar.Location = New System.Drawing.Point(86, 466)
        Me.cmdExportar.Name = "cmdExportar"
        Me.cmdExportar.Size = New System.Drawing.Size(68, 42)
        Me.cmdExportar.TabIndex = 1
        Me.cmdExportar.Text = "Exportar"
        Me.cmdExportar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdExportar.UseVisualStyleBackColor = True
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImprimir.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImprimir.Image = Global.EVNOBEX.My.Resources.Resources.Imprimir_16
        Me.cmdImprimir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdImprimir.Location = New System.Drawing.Point(13, 466)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(68, 42)
        Me.cmdImprimir.TabIndex = 19
        Me.cmdImprimir.Text = "Imprimir"
        Me.cmdImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdImprimir.UseVisualStyleBackColor = True
        '
        'gbDetalle
        '
        Me.gbDetalle.Controls.Add(Me.chkCodigos)
        Me.gbDetalle.Controls.Add(Me.chkFuente)
        Me.gbDetalle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbDetalle.Location = New System.Drawing.Point(12, 354)
        Me.gbDetalle.Name = "gbDetalle"
        Me.gbDetalle.Size = New System.Drawing.Size(132, 78)
        Me.gbDetalle.TabIndex = 20
        Me.gbDetalle.TabStop = False
        Me.gbDetalle.Text = "Mostrar detalle"
        '
        'chkCodigos
        '
        Me.chkCodigos.AutoSize = True
        Me.chkCodigos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCodigos.Location = New System.Drawing.Point(8, 51)
        Me.chkCodigos.Name = "chkCodigos"
        Me.chkCodigos.Size = New System.Drawing.Size(117, 19)
        Me.chkCodigos.TabIndex = 1
        Me.chkCodigos.Text = "Por códigos pres."
        Me.chkCodigos.UseVisualStyleBackColor = True
        '
        'chkFuente
        '
        Me.chkFuente.AutoSize = True
        Me.chkFuente.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFuente.Location = New System.Drawing.Point(8, 21)
        Me.chkFuente.Name = "chkFuente"
        Me.chkFuente.Size = New System.Drawing.Size(114, 19)
        Me.chkFuente.TabIndex = 0
        Me.chkFuente.Text = "Por fuente finan."
        Me.chkFuente.UseVisualStyleBackColor = True
        '
        'frmPresupuestos_Resumen
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(810, 520)
        Me.Controls.Add(Me.gbDetalle)
        Me.Controls.Add(Me.cmdImprimir)
        Me.Controls.Add(Me.gbPresentacion)
        Me.Controls.Add(Me.gbAgrupacion)
        Me.Controls.Add(Me.lblRegistros)
        Me.Controls.Add(Me.cmdExportar)
        Me.Controls.Add(Me.gbRegistros)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPresupuestos_Resumen"
        Me.Text = "Resumen presupuestal por capítulo y mes"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbRegistros.ResumeLayout(False)
        CType(Me.Grid_Registros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAgrupacion.ResumeLayout(False)
        Me.gbAgrupacion.PerformLayout()
        Me.gbPresentacion.ResumeLayout(False)
        Me.gbPresentacion.PerformLayout()
        Me.gbDetalle.ResumeLayout(False)
        Me.gbDetalle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbRegistros As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExportar As System.Windows.Forms.Button
    Friend WithEvents Grid_Registros As System.Windows.Forms.DataGridView
    Friend WithEvents lblRegistros As System.Windows.Forms.Label
    Friend WithEvents gbAgrupacion As System.Windows.Forms.GroupBox
    Friend WithEvents rbProyecto As System.Windows.Forms.RadioButton
    Friend WithEvents rbSubdependencia As System.Windows.Forms.RadioButton
    Friend WithEvents rbInstitucion As System.Windows.Forms.RadioButton
    Friend WithEvents rbDependencia As System.Windows.Forms.RadioButton
    Friend WithEvents gbPresentacion As System.Windows.Forms.GroupBox
    Friend WithEvents rbMes As System.Windows.Forms.RadioButton
    Friend WithEvents rbCapitulo As System.Windows.Forms.RadioButton
    Friend WithEvents cmdFiltro_Agrupar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents gbDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents chkCodigos As System.Windows.Forms.CheckBox
    Friend WithEvents chkFuente As System.Windows.Forms.CheckBox
End Class
