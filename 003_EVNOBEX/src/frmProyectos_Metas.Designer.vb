<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Metas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtMeta = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNum_Meta = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmb_indicador2 = New JaltaRix.ComboBox(Me.components)
        Me.cmb_indicador3 = New JaltaRix.ComboBox(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me._cmb_indicador1 = New JaltaRix.ComboBox(Me.components)
        Me.Descripcion1 = New System.Windows.Forms.Label()
        Me.Descripcion2 = New System.Windows.Forms.Label()
        Me.Descripcion3 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMeta
        '
        Me.txtMeta._Fondo_Activo = System.Drawing.Color.White
        Me.txtMeta._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtMeta._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtMeta._Formato_Numero = ""
        Me.txtMeta._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMeta._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMeta._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtMeta._Solo_Lectura = False
        Me.txtMeta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMeta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMeta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtMeta.BackColor = System.Drawing.Color.White
        Me.txtMeta.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMeta.ForeColor = System.Drawing.Color.Black
        Me.txtMeta.Location = New System.Drawing.Point(12, 72)
        Me.txtMeta.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMeta.MaxLength = 500
        Me.txtMeta.Multiline = True
        Me.txtMeta.Name = "txtMeta"
        Me.txtMeta.Size = New System.Drawing.Size(620, 75)
        Me.txtMeta.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(11, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción (200 caracteres)"
        '
        'txtNum_Meta
        '
        Me.txtNum_Meta._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Meta._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Meta._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Meta._Formato_Numero = ""
        Me.txtNum_Meta._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Meta._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Meta._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Meta._Solo_Lectura = True
        Me.txtNum_Meta.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Meta.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Meta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Meta.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Meta.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Meta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Meta.Location = New System.Drawing.Point(12, 22)
        Me.txtNum_Meta.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Meta.MaxLength = 5
        Me.txtNum_Meta.Name = "txtNum_Meta"
        Me.txtNum_Meta.ReadOnly = True
        Me.txtNum_Meta.Size = New System.Drawing.Size(60, 25)
        Me.txtNum_Meta.TabIndex = 4
        Me.txtNum_Meta.TabStop = False
        Me.txtNum_Meta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Meta"
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Location = New System.Drawing.Point(584, 408)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(48, 40)
        Me.cmdCancelar.TabIndex = 3
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cmdAccion
        '
        Me.cmdAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(508, 408)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(75, 40)
        Me.cmdAccion.TabIndex = 2
        Me.cmdAccion.Tag = "Accion"
        Me.cmdAccion.Text = "Accion"
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(406, -147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 19)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Indicador 2"
        '
        'cmb_indicador2
        '
        Me.cmb_indicador2._Fondo_Activo = System.Drawing.SystemColors.Window
        Me.cmb_indicador2._Fondo_Inactivo = System.Drawing.SystemColors.Window
        Me.cmb_indicador2._Fondo_Seleccionado = System.Drawing.SystemColors.Window
        Me.cmb_indicador2._Fuente_Activa = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador2._Fuente_Inactiva = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador2._Fuente_Seleccionada = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador2._Solo_Lectura = False
        Me.cmb_indicador2.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_indicador2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_indicador2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_indicador2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador2.FormattingEnabled = True
        Me.cmb_indicador2.Location = New System.Drawing.Point(6, 82)
        Me.cmb_indicador2.Name = "cmb_indicador2"
        Me.cmb_indicador2.Size = New System.Drawing.Size(586, 21)
        Me.cmb_indicador2.TabIndex = 38
        '
        'cmb_indicador3
        '
        Me.cmb_indicador3._Fondo_Activo = System.Drawing.SystemColors.Window
        Me.cmb_indicador3._Fondo_Inactivo = System.Drawing.SystemColors.Window
        Me.cmb_indicador3._Fondo_Seleccionado = System.Drawing.SystemColors.Window
        Me.cmb_indicador3._Fuente_Activa = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador3._Fuente_Inactiva = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador3._Fuente_Seleccionada = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador3._Solo_Lectura = False
        Me.cmb_indicador3.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_indicador3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_indicador3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_indicador3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmb_indicador3.FormattingEnabled = True
        Me.cmb_indicador3.Location = New System.Drawing.Point(6, 144)
        Me.cmb_indicador3.Name = "cmb_indicador3"
        Me.cmb_indicador3.Size = New System.Drawing.Size(586, 21)
        Me.cmb_indicador3.TabIndex = 39
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Descripcion3)
        Me.GroupBox1.Controls.Add(Me.Descripcion2)
        Me.GroupBox1.Controls.Add(Me.Descripcion1)
        Me.GroupBox1.Controls.Add(Me._cmb_indicador1)
        Me.GroupBox1.Controls.Add(Me.cmb_indicador3)
        Me.GroupBox1.Controls.Add(Me.cmb_indicador2)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 162)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(617, 216)
        Me.GroupBox1.TabIndex = 40
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Indicadores"
        '
        '_cmb_indicador1
        '
        Me._cmb_indicador1._Fondo_Activo = System.Drawing.SystemColors.Window
        Me._cmb_indicador1._Fondo_Inactivo = System.Drawing.SystemColors.Window
        Me._cmb_indicador1._Fondo_Seleccionado = System.Drawing.SystemColors.Window
        Me._cmb_indicador1._Fuente_Activa = System.Drawing.SystemColors.WindowText
        Me._cmb_indicador1._Fuente_Inactiva = System.Drawing.SystemColors.WindowText
        Me._cmb_indicador1._Fuente_Seleccionada = System.Drawing.SystemColors.WindowText
        Me._cmb_indicador1._Solo_Lectura = False
        Me._cmb_indicador1.BackColor = System.Drawing.SystemColors.Window
        Me._cmb_indicador1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cmb_indicador1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmb_indicador1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cmb_indicador1.FormattingEnabled = True
        Me._cmb_indicador1.Location = New System.Drawing.Point(6, 20)
        Me._cmb_indicador1.Name = "_cmb_indicador1"
        Me._cmb_indicador1.Size = New System.Drawing.Size(586, 21)
        Me._cmb_indicador1.TabIndex = 40
        '
        'Descripcion1
        '
        Me.Descripcion1.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion1.ForeColor = System.Drawing.Color.Navy
        Me.Descripcion1.Location = New System.Drawing.Point(6, 44)
        Me.Descripcion1.Name = "Descripcion1"
        Me.Descripcion1.Size = New System.Drawing.Size(605, 35)
        Me.Descripcion1.TabIndex = 41
        '
        'Descripcion2
        '
        Me.Descripcion2.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion2.ForeColor = System.Drawing.Color.Navy
        Me.Descripcion2.Location = New System.Drawing.Point(6, 106)
        Me.Descripcion2.Name = "Descripcion2"
        Me.Descripcion2.Size = New System.Drawing.Size(586, 35)
        Me.Descripcion2.TabIndex = 42
        '
        'Descripcion3
        '
        Me.Descripcion3.BackColor = System.Drawing.Color.Transparent
        Me.Descripcion3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descripcion3.ForeColor = System.Drawing.Color.Navy
        Me.Descripcion3.Location = New System.Drawing.Point(6, 168)
        Me.Descripcion3.Name = "Descripcion3"
        Me.Descripcion3.Size = New System.Drawing.Size(586, 35)
        Me.Descripcion3.TabIndex = 43
        '
        'frmProyectos_Metas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(644, 456)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdAccion)
        Me.Controls.Add(Me.txtNum_Meta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMeta)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Metas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "METAS PROPUESTAS"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMeta As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Meta As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb_indicador2 As JaltaRix.ComboBox
    Friend WithEvents cmb_indicador3 As JaltaRix.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Descripcion3 As System.Windows.Forms.Label
    Friend WithEvents Descripcion2 As System.Windows.Forms.Label
    Friend WithEvents Descripcion1 As System.Windows.Forms.Label
    Friend WithEvents _cmb_indicador1 As JaltaRix.ComboBox
End Class
