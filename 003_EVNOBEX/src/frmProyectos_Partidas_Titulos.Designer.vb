<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Partidas_Titulos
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gbCapitulos = New System.Windows.Forms.GroupBox()
        Me.lstCapitulos = New JaltaRix.ListBox(Me.components)
        Me.gbNivel_2 = New System.Windows.Forms.GroupBox()
        Me.lstNivel_2 = New JaltaRix.ListBox(Me.components)
        Me.gbNivel_3 = New System.Windows.Forms.GroupBox()
        Me.lstNivel_3 = New JaltaRix.ListBox(Me.components)
        Me.gbPartidas = New System.Windows.Forms.GroupBox()
        Me.lstPartidas = New JaltaRix.ListBox(Me.components)
        Me.cmdPartida_Guardar = New System.Windows.Forms.Button()
        Me.lblPartida = New System.Windows.Forms.Label()
        Me.Grid_Fuentes = New System.Windows.Forms.DataGridView()
        Me.gbCapitulos.SuspendLayout()
        Me.gbNivel_2.SuspendLayout()
        Me.gbNivel_3.SuspendLayout()
        Me.gbPartidas.SuspendLayout()
        CType(Me.Grid_Fuentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbCapitulos
        '
        Me.gbCapitulos.Controls.Add(Me.lstCapitulos)
        Me.gbCapitulos.Location = New System.Drawing.Point(6, 86)
        Me.gbCapitulos.Name = "gbCapitulos"
        Me.gbCapitulos.Size = New System.Drawing.Size(337, 177)
        Me.gbCapitulos.TabIndex = 1
        Me.gbCapitulos.TabStop = False
        Me.gbCapitulos.Text = "CAPÍTULOS"
        '
        'lstCapitulos
        '
        Me.lstCapitulos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or  _
            (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lstCapitulos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCapitulos.FormattingEnabled = True
        Me.lstCapitulos.ItemHeight = 17
        Me.lstCapitulos.Location = New System.Drawing.Point(8, 15)
        Me.lstCapitulos.Name = "lstCapitulos"
        Me.lstCapitulos.Size = New System.Drawing.Size(323, 157)
        Me.lstCapitulos.TabIndex = 2
        '
        'gbNivel_2
        '
        Me.gbNivel_2.Controls.Add(Me.lstNivel_2)
        Me.gbNivel_2.Location = New System.Drawing.Point(359, 86)
        Me.gbNivel_2.Name = "gbNivel_2"
        Me.gbNivel_2.Size = New System.Drawing.Size(420, 177)
        Me.gbNivel_2.TabIndex = 3
        Me.gbNivel_2.TabStop = False
        Me.gbNivel_2.Text = "Nivel 2"
        '
        'lstNivel_2
        '
        Me.lstNivel_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or  _
            (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lstNivel_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNivel_2.FormattingEnabled = True
        Me.lstNivel_2.ItemHeight = 17
        Me.lstNivel_2.Location = New System.Drawing.Point(8, 15)
        Me.lstNivel_2.Name = "lstNivel_2"
        Me.lstNivel_2.Size = New System.Drawing.Size(406, 157)
        Me.lstNivel_2.TabIndex = 4
        '
        'gbNivel_3
        '
        Me.gbNivel_3.Controls.Add(Me.lstNivel_3)
        Me.gbNivel_3.Location = New System.Drawing.Point(6, 270)
        Me.gbNivel_3.Name = "gbNivel_3"
        Me.gbNivel_3.Size = New System.Drawing.Size(337, 142)
        Me.gbNivel_3.TabIndex = 5
        Me.gbNivel_3.TabStop = False
        Me.gbNivel_3.Text = "Nivel 3"
        '
        'lstNivel_3
        '
        Me.lstNivel_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or  _
            (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lstNivel_3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNivel_3.FormattingEnabled = True
        Me.lstNivel_3.ItemHeight = 17
        Me.lstNivel_3.Location = New System.Drawing.Point(8, 15)
        Me.lstNivel_3.Name = "lstNivel_3"
        Me.lstNivel_3.Size = New System.Drawing.Size(323, 123)
        Me.lstNivel_3.TabIndex = 6
        '
        'gbPartidas
        '
        Me.gbPartidas.Controls.Add(Me.lstPartidas)
        Me.gbPartidas.Location = New System.Drawing.Point(359, 270)
        Me.gbPartidas.Name = "gbPartidas"
        Me.gbPartidas.Size = New System.Drawing.Size(420, 142)
        Me.gbPartidas.TabIndex = 7
        Me.gbPartidas.TabStop = False
        Me.gbPartidas.Text = "PARTIDAS"
        '
        'lstPartidas
        '
        Me.lstPartidas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or  _
            (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lstPartidas.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPartidas.FormattingEnabled = True
        Me.lstPartidas.ItemHeight = 17
        Me.lstPartidas.Location = New System.Drawing.Point(8, 15)
        Me.lstPartidas.Name = "lstPartidas"
        Me.lstPartidas.Size = New System.Drawing.Size(406, 123)
        Me.lstPartidas.TabIndex = 8
        '
        'cmdPartida_Guardar
        '
        Me.cmdPartida_Guardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPartida_Guardar.Image = My.Resources.Resources.Guardar_16
        Me.cmdPartida_Guardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPartida_Guardar.Location = New System.Drawing.Point(654, 461)
        Me.cmdPartida_Guardar.Name = "cmdPartida_Guardar"
        Me.cmdPartida_Guardar.Size = New System.Drawing.Size(119, 32)
        Me.cmdPartida_Guardar.TabIndex = 10
        Me.cmdPartida_Guardar.Text = "Guardar partida"
        Me.cmdPartida_Guardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPartida_Guardar.UseVisualStyleBackColor = True
        '
        'lblPartida
        '
        Me.lblPartida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPartida.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPartida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPartida.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartida.ForeColor = System.Drawing.Color.Navy
        Me.lblPartida.Location = New System.Drawing.Point(6, 415)
        Me.lblPartida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPartida.Name = "lblPartida"
        Me.lblPartida.Size = New System.Drawing.Size(773, 39)
        Me.lblPartida.TabIndex = 162
        Me.lblPartida.Text = "Partida"
        '
        'Grid_Fuentes
        '
        Me.Grid_Fuentes.AllowUserToAddRows = False
        Me.Grid_Fuentes.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Fuentes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Fuentes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Fuentes.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Grid_Fuentes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fuentes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Fuentes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Fuentes.Location = New System.Drawing.Point(7, 9)
        Me.Grid_Fuentes.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Grid_Fuentes.MultiSelect = False
        Me.Grid_Fuentes.Name = "Grid_Fuentes"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Fuentes.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Fuentes.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Fuentes.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Grid_Fuentes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.Grid_Fuentes.Size = New System.Drawing.Size(772, 73)
        Me.Grid_Fuentes.TabIndex = 164
        '
        'frmProyectos_Partidas_Titulos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(788, 497)
        Me.Controls.Add(Me.Grid_Fuentes)
        Me.Controls.Add(Me.lblPartida)
        Me.Controls.Add(Me.cmdPartida_Guardar)
        Me.Controls.Add(Me.gbPartidas)
        Me.Controls.Add(Me.gbNivel_3)
        Me.Controls.Add(Me.gbNivel_2)
        Me.Controls.Add(Me.gbCapitulos)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmProyectos_Partidas_Titulos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Partidas"
        Me.gbCapitulos.ResumeLayout(False)
        Me.gbNivel_2.ResumeLayout(False)
        Me.gbNivel_3.ResumeLayout(False)
        Me.gbPartidas.ResumeLayout(False)
        CType(Me.Grid_Fuentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbCapitulos As System.Windows.Forms.GroupBox
    Friend WithEvents lstCapitulos As JaltaRix.ListBox
    Friend WithEvents gbNivel_2 As System.Windows.Forms.GroupBox
    Friend WithEvents lstNivel_2 As JaltaRix.ListBox
    Friend WithEvents gbNivel_3 As System.Windows.Forms.GroupBox
    Friend WithEvents lstNivel_3 As JaltaRix.ListBox
    Friend WithEvents gbPartidas As System.Windows.Forms.GroupBox
    Friend WithEvents lstPartidas As JaltaRix.ListBox
    Friend WithEvents cmdPartida_Guardar As System.Windows.Forms.Button
    Friend WithEvents lblPartida As System.Windows.Forms.Label
    Friend WithEvents Grid_Fuentes As System.Windows.Forms.DataGridView
End Class
