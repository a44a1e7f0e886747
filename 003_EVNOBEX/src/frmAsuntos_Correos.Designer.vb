<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsuntos_Correos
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Grid_Correos = New System.Windows.Forms.DataGridView()
        Me.cmdAsunto_Eliminar = New System.Windows.Forms.Button()
        Me.cmdAsunto_Modificar = New System.Windows.Forms.Button()
        Me.cmdAsunto_Nuevo = New System.Windows.Forms.Button()
        Me.Grid_Asuntos = New System.Windows.Forms.DataGridView()
        Me.cmdCorreo_Eliminar = New System.Windows.Forms.Button()
        Me.cmdCorreo_Agregar = New System.Windows.Forms.Button()
        CType(Me.Grid_Correos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grid_Asuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Grid_Correos
        '
        Me.Grid_Correos.AllowUserToAddRows = False
        Me.Grid_Correos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Correos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Correos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Correos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Correos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Correos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Correos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Correos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Correos.Location = New System.Drawing.Point(416, 12)
        Me.Grid_Correos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Correos.MultiSelect = False
        Me.Grid_Correos.Name = "Grid_Correos"
        Me.Grid_Correos.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Correos.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Correos.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Correos.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Correos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Correos.Size = New System.Drawing.Size(255, 407)
        Me.Grid_Correos.TabIndex = 144
        '
        'cmdAsunto_Eliminar
        '
        Me.cmdAsunto_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAsunto_Eliminar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAsunto_Eliminar.Image = My.Resources.Resources.Eliminar_16
        Me.cmdAsunto_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAsunto_Eliminar.Location = New System.Drawing.Point(221, 425)
        Me.cmdAsunto_Eliminar.Name = "cmdAsunto_Eliminar"
        Me.cmdAsunto_Eliminar.Size = New System.Drawing.Size(105, 25)
        Me.cmdAsunto_Eliminar.TabIndex = 149
        Me.cmdAsunto_Eliminar.Text = "Eliminar asunto"
        Me.cmdAsunto_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAsunto_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdAsunto_Modificar
        '
        Me.cmdAsunto_Modificar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAsunto_Modificar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAsunto_Modificar.Image = My.Resources.Resources.Modificar_16
        Me.cmdAsunto_Modificar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAsunto_Modificar.Location = New System.Drawing.Point(106, 425)
        Me.cmdAsunto_Modificar.Name = "cmdAsunto_Modificar"
        Me.cmdAsunto_Modificar.Size = New System.Drawing.Size(113, 25)
        Me.cmdAsunto_Modificar.TabIndex = 148
        Me.cmdAsunto_Modificar.Text = "Modificar asunto"
        Me.cmdAsunto_Modificar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAsunto_Modificar.UseVisualStyleBackColor = True
        '
        'cmdAsunto_Nuevo
        '
        Me.cmdAsunto_Nuevo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAsunto_Nuevo.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAsunto_Nuevo.Image = My.Resources.Resources.Hoja_16
        Me.cmdAsunto_Nuevo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAsunto_Nuevo.Location = New System.Drawing.Point(12, 425)
        Me.cmdAsunto_Nuevo.Name = "cmdAsunto_Nuevo"
        Me.cmdAsunto_Nuevo.Size = New System.Drawing.Size(92, 25)
        Me.cmdAsunto_Nuevo.TabIndex = 147
        Me.cmdAsunto_Nuevo.Text = "Crear asunto"
        Me.cmdAsunto_Nuevo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAsunto_Nuevo.UseVisualStyleBackColor = True
        '
        'Grid_Asuntos
        '
        Me.Grid_Asuntos.AllowUserToAddRows = False
        Me.Grid_Asuntos.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Asuntos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.Grid_Asuntos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Asuntos.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Asuntos.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Asuntos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Asuntos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Grid_Asuntos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Asuntos.Location = New System.Drawing.Point(13, 12)
        Me.Grid_Asuntos.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Asuntos.MultiSelect = False
        Me.Grid_Asuntos.Name = "Grid_Asuntos"
        Me.Grid_Asuntos.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Asuntos.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.Grid_Asuntos.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Asuntos.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.Grid_Asuntos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Asuntos.Size = New System.Drawing.Size(395, 407)
        Me.Grid_Asuntos.TabIndex = 144
        '
        'cmdCorreo_Eliminar
        '
        Me.cmdCorreo_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCorreo_Eliminar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorreo_Eliminar.Image = My.Resources.Resources.Menos_16
        Me.cmdCorreo_Eliminar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCorreo_Eliminar.Location = New System.Drawing.Point(569, 425)
        Me.cmdCorreo_Eliminar.Name = "cmdCorreo_Eliminar"
        Me.cmdCorreo_Eliminar.Size = New System.Drawing.Size(102, 25)
        Me.cmdCorreo_Eliminar.TabIndex = 151
        Me.cmdCorreo_Eliminar.Text = "Eliminar correo"
        Me.cmdCorreo_Eliminar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCorreo_Eliminar.UseVisualStyleBackColor = True
        '
        'cmdCorreo_Agregar
        '
        Me.cmdCorreo_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCorreo_Agregar.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCorreo_Agregar.Image = My.Resources.Resources.Mas_16
        Me.cmdCorreo_Agregar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCorreo_Agregar.Location = New System.Drawing.Point(466, 425)
        Me.cmdCorreo_Agregar.Name = "cmdCorreo_Agregar"
        Me.cmdCorreo_Agregar.Size = New System.Drawing.Size(102, 25)
        Me.cmdCorreo_Agregar.TabIndex = 150
        Me.cmdCorreo_Agregar.Text = "Agregar correo"
        Me.cmdCorreo_Agregar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCorreo_Agregar.UseVisualStyleBackColor = True
        '
        'frmAsuntos_Correos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(684, 462)
        Me.Controls.Add(Me.cmdCorreo_Eliminar)
        Me.Controls.Add(Me.cmdCorreo_Agregar)
        Me.Controls.Add(Me.cmdAsunto_Eliminar)
        Me.Controls.Add(Me.cmdAsunto_Modificar)
        Me.Controls.Add(Me.Grid_Correos)
        Me.Controls.Add(Me.cmdAsunto_Nuevo)
        Me.Controls.Add(Me.Grid_Asuntos)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmAsuntos_Correos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configuración de Asuntos para correos"
        CType(Me.Grid_Correos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grid_Asuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Grid_Correos As System.Windows.Forms.DataGridView
    Friend WithEvents Grid_Asuntos As System.Windows.Forms.DataGridView
    Friend WithEvents cmdAsunto_Nuevo As System.Windows.Forms.Button
    Friend WithEvents cmdAsunto_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdAsunto_Modificar As System.Windows.Forms.Button
    Friend WithEvents cmdCorreo_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdCorreo_Agregar As System.Windows.Forms.Button
End Class
