<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Fuentes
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
        Me.lstFuentes = New JaltaRix.ListBox(Me.components)
        Me.gbFuentes = New System.Windows.Forms.GroupBox()
        Me.gbSubprogramas = New System.Windows.Forms.GroupBox()
        Me.lstSubfuente = New JaltaRix.ListBox(Me.components)
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.txtAportacion = New JaltaRix.TextBox(Me.components)
        Me.Label25 = New System.Windows.Forms.Label()
        Me.gbFuentes.SuspendLayout()
        Me.gbSubprogramas.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstFuentes
        '
        Me.lstFuentes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstFuentes.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFuentes.FormattingEnabled = True
        Me.lstFuentes.ItemHeight = 17
        Me.lstFuentes.Location = New System.Drawing.Point(8, 15)
        Me.lstFuentes.Name = "lstFuentes"
        Me.lstFuentes.Size = New System.Drawing.Size(466, 89)
        Me.lstFuentes.TabIndex = 114
        '
        'gbFuentes
        '
        Me.gbFuentes.Controls.Add(Me.lstFuentes)
        Me.gbFuentes.Location = New System.Drawing.Point(12, 6)
        Me.gbFuentes.Name = "gbFuentes"
        Me.gbFuentes.Size = New System.Drawing.Size(480, 110)
        Me.gbFuentes.TabIndex = 115
        Me.gbFuentes.TabStop = False
        Me.gbFuentes.Text = "Fondo de financiamiento"
        '
        'gbSubprogramas
        '
        Me.gbSubprogramas.Controls.Add(Me.lstSubfuente)
        Me.gbSubprogramas.Location = New System.Drawing.Point(12, 125)
        Me.gbSubprogramas.Name = "gbSubprogramas"
        Me.gbSubprogramas.Size = New System.Drawing.Size(480, 196)
        Me.gbSubprogramas.TabIndex = 116
        Me.gbSubprogramas.TabStop = False
        Me.gbSubprogramas.Text = "Fuente de financiamiento"
        '
        'lstSubfuente
        '
        Me.lstSubfuente.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstSubfuente.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSubfuente.FormattingEnabled = True
        Me.lstSubfuente.ItemHeight = 17
        Me.lstSubfuente.Location = New System.Drawing.Point(8, 15)
        Me.lstSubfuente.Name = "lstSubfuente"
        Me.lstSubfuente.Size = New System.Drawing.Size(466, 174)
        Me.lstSubfuente.TabIndex = 114
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Location = New System.Drawing.Point(270, 327)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(222, 28)
        Me.cmdAgregar.TabIndex = 118
        Me.cmdAgregar.Text = "Agregar fuente de financiamiento"
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'txtAportacion
        '
        Me.txtAportacion._Fondo_Activo = System.Drawing.Color.White
        Me.txtAportacion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtAportacion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtAportacion._Formato_Numero = "$###,##0.#0"
        Me.txtAportacion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAportacion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtAportacion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtAportacion._Solo_Lectura = False
        Me.txtAportacion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAportacion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtAportacion.BackColor = System.Drawing.Color.White
        Me.txtAportacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAportacion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAportacion.ForeColor = System.Drawing.Color.Black
        Me.txtAportacion.Location = New System.Drawing.Point(20, 336)
        Me.txtAportacion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtAportacion.MaxLength = 12
        Me.txtAportacion.Name = "txtAportacion"
        Me.txtAportacion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAportacion.Size = New System.Drawing.Size(87, 23)
        Me.txtAportacion.TabIndex = 138
        Me.txtAportacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Navy
        Me.Label25.Location = New System.Drawing.Point(17, 323)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 139
        Me.Label25.Text = "Aportación   ($)"
        '
        'frmProyectos_Fuentes
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(499, 365)
        Me.Controls.Add(Me.txtAportacion)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbSubprogramas)
        Me.Controls.Add(Me.gbFuentes)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Fuentes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fuente de financiamiento del Proyecto"
        Me.gbFuentes.ResumeLayout(False)
        Me.gbSubprogramas.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstFuentes As JaltaRix.ListBox
    Friend WithEvents gbFuentes As System.Windows.Forms.GroupBox
    Friend WithEvents gbSubprogramas As System.Windows.Forms.GroupBox
    Friend WithEvents lstSubfuente As JaltaRix.ListBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents txtAportacion As JaltaRix.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
