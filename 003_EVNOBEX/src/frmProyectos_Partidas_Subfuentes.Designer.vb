<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Partidas_Subfuentes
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
        Me.cmdPartida_Guardar = New System.Windows.Forms.Button()
        Me.lblPartida = New System.Windows.Forms.Label()
        Me.Grid_Subfuentes = New System.Windows.Forms.DataGridView()
        CType(Me.Grid_Subfuentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdPartida_Guardar
        '
        Me.cmdPartida_Guardar.Image = My.Resources.Resources.Guardar_16
        Me.cmdPartida_Guardar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdPartida_Guardar.Location = New System.Drawing.Point(549, 73)
        Me.cmdPartida_Guardar.Name = "cmdPartida_Guardar"
        Me.cmdPartida_Guardar.Size = New System.Drawing.Size(95, 73)
        Me.cmdPartida_Guardar.TabIndex = 10
        Me.cmdPartida_Guardar.Text = "Asignar fuente de financiamiento"
        Me.cmdPartida_Guardar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdPartida_Guardar.UseVisualStyleBackColor = True
        '
        'lblPartida
        '
        Me.lblPartida.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPartida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPartida.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartida.ForeColor = System.Drawing.Color.Navy
        Me.lblPartida.Location = New System.Drawing.Point(13, 12)
        Me.lblPartida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPartida.Name = "lblPartida"
        Me.lblPartida.Size = New System.Drawing.Size(631, 39)
        Me.lblPartida.TabIndex = 162
        Me.lblPartida.Text = "Partida"
        '
        'Grid_Subfuentes
        '
        Me.Grid_Subfuentes.AllowUserToAddRows = False
        Me.Grid_Subfuentes.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subfuentes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Subfuentes.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_Subfuentes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subfuentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Subfuentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Subfuentes.Location = New System.Drawing.Point(13, 73)
        Me.Grid_Subfuentes.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Subfuentes.MultiSelect = False
        Me.Grid_Subfuentes.Name = "Grid_Subfuentes"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Subfuentes.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Subfuentes.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Subfuentes.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Subfuentes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Subfuentes.Size = New System.Drawing.Size(529, 73)
        Me.Grid_Subfuentes.TabIndex = 164
        '
        'frmProyectos_Partidas_Subfuentes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(659, 159)
        Me.Controls.Add(Me.Grid_Subfuentes)
        Me.Controls.Add(Me.lblPartida)
        Me.Controls.Add(Me.cmdPartida_Guardar)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmProyectos_Partidas_Subfuentes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asignar Subfuente de financiamiento"
        CType(Me.Grid_Subfuentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdPartida_Guardar As System.Windows.Forms.Button
    Friend WithEvents lblPartida As System.Windows.Forms.Label
    Friend WithEvents Grid_Subfuentes As System.Windows.Forms.DataGridView
End Class
