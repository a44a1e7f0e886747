<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Memorias
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProyectos_Memorias))
        Me.txtConcepto = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cboProveedor = New JaltaRix.ComboBox(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblProyecto = New System.Windows.Forms.Label()
        Me.lblPartida = New System.Windows.Forms.Label()
        Me.chkAdjunto_1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdAdjunto_1 = New System.Windows.Forms.Button()
        Me.foto_Adjunto_1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkAdjunto_2 = New System.Windows.Forms.CheckBox()
        Me.cmdAdjunto_2 = New System.Windows.Forms.Button()
        Me.foto_Adjunto_2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkAdjunto_3 = New System.Windows.Forms.CheckBox()
        Me.cmdAdjunto_3 = New System.Windows.Forms.Button()
        Me.foto_Adjunto_3 = New System.Windows.Forms.PictureBox()
        Me.cmdProveedor_Buscar = New System.Windows.Forms.Button()
        Me.Barra_Estado_Local.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.foto_Adjunto_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.foto_Adjunto_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.foto_Adjunto_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtConcepto
        '
        Me.txtConcepto._Fondo_Activo = System.Drawing.Color.White
        Me.txtConcepto._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtConcepto._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtConcepto._Formato_Numero = ""
        Me.txtConcepto._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtConcepto._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtConcepto._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtConcepto._Solo_Lectura = False
        Me.txtConcepto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtConcepto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtConcepto.BackColor = System.Drawing.Color.White
        Me.txtConcepto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtConcepto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConcepto.ForeColor = System.Drawing.Color.Black
        Me.txtConcepto.Location = New System.Drawing.Point(12, 130)
        Me.txtConcepto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtConcepto.MaxLength = 100
        Me.txtConcepto.Name = "txtConcepto"
        Me.txtConcepto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConcepto.Size = New System.Drawing.Size(384, 26)
        Me.txtConcepto.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(11, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Concepto"
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 359)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(408, 24)
        Me.Barra_Estado_Local.TabIndex = 102
        Me.Barra_Estado_Local.Text = "StatusStrip1"
        '
        'tsEstatus
        '
        Me.tsEstatus.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tsEstatus.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsEstatus.Name = "tsEstatus"
        Me.tsEstatus.Size = New System.Drawing.Size(53, 19)
        Me.tsEstatus.Text = "tsEstatus"
        Me.tsEstatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsMensajes
        '
        Me.tsMensajes.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsMensajes.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.tsMensajes.Name = "tsMensajes"
        Me.tsMensajes.Size = New System.Drawing.Size(204, 19)
        Me.tsMensajes.Spring = True
        Me.tsMensajes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsNo_Registros
        '
        Me.tsNo_Registros.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsNo_Registros.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsNo_Registros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsNo_Registros.Name = "tsNo_Registros"
        Me.tsNo_Registros.Size = New System.Drawing.Size(89, 19)
        Me.tsNo_Registros.Text = "tsNo_Registros"
        '
        'tsModifico
        '
        Me.tsModifico.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsModifico.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsModifico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsModifico.Name = "tsModifico"
        Me.tsModifico.Size = New System.Drawing.Size(47, 19)
        Me.tsModifico.Text = "000000"
        '
        'cmdAccion
        '
        Me.cmdAccion.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(276, 308)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(70, 42)
        Me.cmdAccion.TabIndex = 6
        Me.cmdAccion.Text = "Accion"
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Image = My.Resources.Deshacer_16
        Me.cmdCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(346, 308)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(54, 42)
        Me.cmdCancelar.TabIndex = 7
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cboProveedor
        '
        Me.cboProveedor._Fondo_Activo = System.Drawing.Color.White
        Me.cboProveedor._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboProveedor._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboProveedor._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboProveedor._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboProveedor._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboProveedor._Solo_Lectura = False
        Me.cboProveedor.BackColor = System.Drawing.Color.White
        Me.cboProveedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProveedor.DropDownWidth = 155
        Me.cboProveedor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProveedor.ForeColor = System.Drawing.Color.Black
        Me.cboProveedor.FormattingEnabled = True
        Me.cboProveedor.Location = New System.Drawing.Point(12, 76)
        Me.cboProveedor.Name = "cboProveedor"
        Me.cboProveedor.Size = New System.Drawing.Size(384, 26)
        Me.cboProveedor.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(10, 65)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 15)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Proveedor"
        '
        'lblProyecto
        '
        Me.lblProyecto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProyecto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProyecto.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProyecto.ForeColor = System.Drawing.Color.Navy
        Me.lblProyecto.Location = New System.Drawing.Point(12, 9)
        Me.lblProyecto.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProyecto.Name = "lblProyecto"
        Me.lblProyecto.Size = New System.Drawing.Size(384, 21)
        Me.lblProyecto.TabIndex = 158
        Me.lblProyecto.Text = "Proyecto"
        Me.lblProyecto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPartida
        '
        Me.lblPartida.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPartida.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPartida.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartida.ForeColor = System.Drawing.Color.Navy
        Me.lblPartida.Location = New System.Drawing.Point(12, 29)
        Me.lblPartida.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPartida.Name = "lblPartida"
        Me.lblPartida.Size = New System.Drawing.Size(384, 19)
        Me.lblPartida.TabIndex = 159
        Me.lblPartida.Text = "Partida"
        Me.lblPartida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkAdjunto_1
        '
        Me.chkAdjunto_1.AutoSize = True
        Me.chkAdjunto_1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdjunto_1.ForeColor = System.Drawing.Color.Maroon
        Me.chkAdjunto_1.Location = New System.Drawing.Point(4, 10)
        Me.chkAdjunto_1.Name = "chkAdjunto_1"
        Me.chkAdjunto_1.Size = New System.Drawing.Size(93, 19)
        Me.chkAdjunto_1.TabIndex = 177
        Me.chkAdjunto_1.Text = "Cotizacion 1"
        Me.chkAdjunto_1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkAdjunto_1)
        Me.GroupBox1.Controls.Add(Me.cmdAdjunto_1)
        Me.GroupBox1.Controls.Add(Me.foto_Adjunto_1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(12, 161)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(121, 139)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'cmdAdjunto_1
        '
        Me.cmdAdjunto_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_1.Image = CType(resources.GetObject("cmdAdjunto_1.Image"), System.Drawing.Image)
        Me.cmdAdjunto_1.Location = New System.Drawing.Point(93, 112)
        Me.cmdAdjunto_1.Name = "cmdAdjunto_1"
        Me.cmdAdjunto_1.Size = New System.Drawing.Size(25, 25)
        Me.cmdAdjunto_1.TabIndex = 20
        Me.cmdAdjunto_1.UseVisualStyleBackColor = True
        '
        'foto_Adjunto_1
        '
        Me.foto_Adjunto_1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.foto_Adjunto_1.BackColor = System.Drawing.Color.Transparent
        Me.foto_Adjunto_1.InitialImage = My.Resources.Hoja_16
        Me.foto_Adjunto_1.Location = New System.Drawing.Point(3, 29)
        Me.foto_Adjunto_1.Name = "foto_Adjunto_1"
        Me.foto_Adjunto_1.Size = New System.Drawing.Size(115, 106)
        Me.foto_Adjunto_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto_Adjunto_1.TabIndex = 113
        Me.foto_Adjunto_1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkAdjunto_2)
        Me.GroupBox2.Controls.Add(Me.cmdAdjunto_2)
        Me.GroupBox2.Controls.Add(Me.foto_Adjunto_2)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(147, 161)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(121, 139)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'chkAdjunto_2
        '
        Me.chkAdjunto_2.AutoSize = True
        Me.chkAdjunto_2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdjunto_2.ForeColor = System.Drawing.Color.Maroon
        Me.chkAdjunto_2.Location = New System.Drawing.Point(4, 10)
        Me.chkAdjunto_2.Name = "chkAdjunto_2"
        Me.chkAdjunto_2.Size = New System.Drawing.Size(93, 19)
        Me.chkAdjunto_2.TabIndex = 177
        Me.chkAdjunto_2.Text = "Cotizacion 2"
        Me.chkAdjunto_2.UseVisualStyleBackColor = True
        '
        'cmdAdjunto_2
        '
        Me.cmdAdjunto_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_2.Image = CType(resources.GetObject("cmdAdjunto_2.Image"), System.Drawing.Image)
        Me.cmdAdjunto_2.Location = New System.Drawing.Point(93, 112)
        Me.cmdAdjunto_2.Name = "cmdAdjunto_2"
        Me.cmdAdjunto_2.Size = New System.Drawing.Size(25, 25)
        Me.cmdAdjunto_2.TabIndex = 20
        Me.cmdAdjunto_2.UseVisualStyleBackColor = True
        '
        'foto_Adjunto_2
        '
        Me.foto_Adjunto_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.foto_Adjunto_2.BackColor = System.Drawing.Color.Transparent
        Me.foto_Adjunto_2.InitialImage = My.Resources.Hoja_16
        Me.foto_Adjunto_2.Location = New System.Drawing.Point(3, 29)
        Me.foto_Adjunto_2.Name = "foto_Adjunto_2"
        Me.foto_Adjunto_2.Size = New System.Drawing.Size(115, 106)
        Me.foto_Adjunto_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto_Adjunto_2.TabIndex = 113
        Me.foto_Adjunto_2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkAdjunto_3)
        Me.GroupBox3.Controls.Add(Me.cmdAdjunto_3)
        Me.GroupBox3.Controls.Add(Me.foto_Adjunto_3)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(279, 161)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(121, 139)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'chkAdjunto_3
        '
        Me.chkAdjunto_3.AutoSize = True
        Me.chkAdjunto_3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdjunto_3.ForeColor = System.Drawing.Color.Maroon
        Me.chkAdjunto_3.Location = New System.Drawing.Point(4, 10)
        Me.chkAdjunto_3.Name = "chkAdjunto_3"
        Me.chkAdjunto_3.Size = New System.Drawing.Size(93, 19)
        Me.chkAdjunto_3.TabIndex = 177
        Me.chkAdjunto_3.Text = "Cotizacion 3"
        Me.chkAdjunto_3.UseVisualStyleBackColor = True
        '
        'cmdAdjunto_3
        '
        Me.cmdAdjunto_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdjunto_3.Image = CType(resources.GetObject("cmdAdjunto_3.Image"), System.Drawing.Image)
        Me.cmdAdjunto_3.Location = New System.Drawing.Point(93, 112)
        Me.cmdAdjunto_3.Name = "cmdAdjunto_3"
        Me.cmdAdjunto_3.Size = New System.Drawing.Size(25, 25)
        Me.cmdAdjunto_3.TabIndex = 20
        Me.cmdAdjunto_3.UseVisualStyleBackColor = True
        '
        'foto_Adjunto_3
        '
        Me.foto_Adjunto_3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.foto_Adjunto_3.BackColor = System.Drawing.Color.Transparent
        Me.foto_Adjunto_3.InitialImage = My.Resources.Hoja_16
        Me.foto_Adjunto_3.Location = New System.Drawing.Point(3, 29)
        Me.foto_Adjunto_3.Name = "foto_Adjunto_3"
        Me.foto_Adjunto_3.Size = New System.Drawing.Size(115, 106)
        Me.foto_Adjunto_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.foto_Adjunto_3.TabIndex = 113
        Me.foto_Adjunto_3.TabStop = False
        '
        'cmdProveedor_Buscar
        '
        Me.cmdProveedor_Buscar.Image = My.Resources.Lupa_16
        Me.cmdProveedor_Buscar.Location = New System.Drawing.Point(371, 77)
        Me.cmdProveedor_Buscar.Name = "cmdProveedor_Buscar"
        Me.cmdProveedor_Buscar.Size = New System.Drawing.Size(24, 24)
        Me.cmdProveedor_Buscar.TabIndex = 160
        Me.cmdProveedor_Buscar.UseVisualStyleBackColor = True
        '
        'frmProyectos_Memorias
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(408, 383)
        Me.Controls.Add(Me.cmdProveedor_Buscar)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblPartida)
        Me.Controls.Add(Me.lblProyecto)
        Me.Controls.Add(Me.cboProveedor)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdAccion)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.txtConcepto)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_Memorias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MEMORIAS DE CALCULO"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.foto_Adjunto_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.foto_Adjunto_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.foto_Adjunto_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtConcepto As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents cboProveedor As JaltaRix.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblProyecto As System.Windows.Forms.Label
    Friend WithEvents lblPartida As System.Windows.Forms.Label
    Friend WithEvents chkAdjunto_1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAdjunto_1 As System.Windows.Forms.Button
    Friend WithEvents foto_Adjunto_1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAdjunto_2 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAdjunto_2 As System.Windows.Forms.Button
    Friend WithEvents foto_Adjunto_2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAdjunto_3 As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAdjunto_3 As System.Windows.Forms.Button
    Friend WithEvents foto_Adjunto_3 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdProveedor_Buscar As System.Windows.Forms.Button
End Class
