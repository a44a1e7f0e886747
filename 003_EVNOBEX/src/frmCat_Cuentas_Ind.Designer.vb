<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Cuentas_Ind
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
        Me.txtDescripcion = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNum_Partida = New JaltaRix.TextBox(Me.components)
        Me.lblCuenta = New System.Windows.Forms.Label()
        Me.txtId_Partida = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtNivel = New JaltaRix.TextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gbSeleccion = New System.Windows.Forms.GroupBox()
        Me.cmdPartida_Crear = New System.Windows.Forms.Button()
        Me.lstPadres = New JaltaRix.ListBox(Me.components)
        Me.cmdPartida_Eliminar = New System.Windows.Forms.Button()
        Me.cmdPartida_Agregar = New System.Windows.Forms.Button()
        Me.cboPartidas = New JaltaRix.ComboBox(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdAcciones = New System.Windows.Forms.Button()
        Me.gbCreacion = New System.Windows.Forms.GroupBox()
        Me.chkActivo = New System.Windows.Forms.CheckBox()
        Me.Barra_Estado_Local.SuspendLayout()
        Me.gbSeleccion.SuspendLayout()
        Me.gbCreacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDescripcion
        '
        Me.txtDescripcion._Fondo_Activo = System.Drawing.Color.White
        Me.txtDescripcion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtDescripcion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtDescripcion._Formato_Numero = ""
        Me.txtDescripcion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescripcion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescripcion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtDescripcion._Solo_Lectura = False
        Me.txtDescripcion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtDescripcion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.ForeColor = System.Drawing.Color.Black
        Me.txtDescripcion.Location = New System.Drawing.Point(5, 80)
        Me.txtDescripcion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDescripcion.MaxLength = 100
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(335, 48)
        Me.txtDescripcion.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(3, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 14)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'txtNum_Partida
        '
        Me.txtNum_Partida._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Partida._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Partida._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Partida._Formato_Numero = "#"
        Me.txtNum_Partida._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Partida._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Partida._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Partida._Solo_Lectura = False
        Me.txtNum_Partida.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Partida.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Partida.BackColor = System.Drawing.Color.White
        Me.txtNum_Partida.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Partida.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Partida.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Partida.Location = New System.Drawing.Point(6, 29)
        Me.txtNum_Partida.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Partida.MaxLength = 5
        Me.txtNum_Partida.Name = "txtNum_Partida"
        Me.txtNum_Partida.Size = New System.Drawing.Size(119, 29)
        Me.txtNum_Partida.TabIndex = 4
        Me.txtNum_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCuenta
        '
        Me.lblCuenta.BackColor = System.Drawing.Color.Transparent
        Me.lblCuenta.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuenta.ForeColor = System.Drawing.Color.Navy
        Me.lblCuenta.Location = New System.Drawing.Point(3, 16)
        Me.lblCuenta.Name = "lblCuenta"
        Me.lblCuenta.Size = New System.Drawing.Size(122, 13)
        Me.lblCuenta.TabIndex = 32
        Me.lblCuenta.Text = "Num. Cuenta"
        '
        'txtId_Partida
        '
        Me.txtId_Partida._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Partida._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Partida._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Partida._Formato_Numero = ""
        Me.txtId_Partida._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Partida._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Partida._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Partida._Solo_Lectura = True
        Me.txtId_Partida.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Partida.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Partida.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtId_Partida.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Partida.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Partida.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Partida.Location = New System.Drawing.Point(5, 29)
        Me.txtId_Partida.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Partida.MaxLength = 5
        Me.txtId_Partida.Name = "txtId_Partida"
        Me.txtId_Partida.ReadOnly = True
        Me.txtId_Partida.Size = New System.Drawing.Size(47, 29)
        Me.txtId_Partida.TabIndex = 2
        Me.txtId_Partida.TabStop = False
        Me.txtId_Partida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Partida.Visible = False
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 296)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(453, 24)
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
        Me.tsMensajes.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsMensajes.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.tsMensajes.Name = "tsMensajes"
        Me.tsMensajes.Size = New System.Drawing.Size(249, 19)
        Me.tsMensajes.Spring = True
        Me.tsMensajes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsNo_Registros
        '
        Me.tsNo_Registros.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsNo_Registros.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsNo_Registros.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsNo_Registros.Name = "tsNo_Registros"
        Me.tsNo_Registros.Size = New System.Drawing.Size(89, 19)
        Me.tsNo_Registros.Text = "tsNo_Registros"
        '
        'tsModifico
        '
        Me.tsModifico.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.tsModifico.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsModifico.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsModifico.Name = "tsModifico"
        Me.tsModifico.Size = New System.Drawing.Size(47, 19)
        Me.tsModifico.Text = "000000"
        '
        'txtNivel
        '
        Me.txtNivel._Fondo_Activo = System.Drawing.Color.White
        Me.txtNivel._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNivel._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNivel._Formato_Numero = "###"
        Me.txtNivel._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNivel._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNivel._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNivel._Solo_Lectura = True
        Me.txtNivel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNivel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNivel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtNivel.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNivel.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNivel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNivel.Location = New System.Drawing.Point(180, 31)
        Me.txtNivel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNivel.MaxLength = 50
        Me.txtNivel.Name = "txtNivel"
        Me.txtNivel.ReadOnly = True
        Me.txtNivel.Size = New System.Drawing.Size(33, 27)
        Me.txtNivel.TabIndex = 7
        Me.txtNivel.TabStop = False
        Me.txtNivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(179, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 12)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "Nivel"
        '
        'gbSeleccion
        '
        Me.gbSeleccion.Controls.Add(Me.cmdPartida_Crear)
        Me.gbSeleccion.Controls.Add(Me.lstPadres)
        Me.gbSeleccion.Controls.Add(Me.cmdPartida_Eliminar)
        Me.gbSeleccion.Controls.Add(Me.cmdPartida_Agregar)
        Me.gbSeleccion.Controls.Add(Me.cboPartidas)
        Me.gbSeleccion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSeleccion.ForeColor = System.Drawing.Color.Navy
        Me.gbSeleccion.Location = New System.Drawing.Point(7, 1)
        Me.gbSeleccion.Name = "gbSeleccion"
        Me.gbSeleccion.Size = New System.Drawing.Size(439, 157)
        Me.gbSeleccion.TabIndex = 112
        Me.gbSeleccion.TabStop = False
        '
        'cmdPartida_Crear
        '
        Me.cmdPartida_Crear.Image = Global.EVNOBEX.My.Resources.Resources.Autorizar_16
        Me.cmdPartida_Crear.Location = New System.Drawing.Point(405, 120)
        Me.cmdPartida_Crear.Name = "cmdPartida_Crear"
        Me.cmdPartida_Crear.Size = New System.Drawing.Size(28, 30)
        Me.cmdPartida_Crear.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Crear, "Crear Nueva Cuenta")
        Me.cmdPartida_Crear.UseVisualStyleBackColor = True
        Me.cmdPartida_Crear.Visible = False
        '
        'lstPadres
        '
        Me.lstPadres.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPadres.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstPadres.FormattingEnabled = True
        Me.lstPadres.ItemHeight = 17
        Me.lstPadres.Location = New System.Drawing.Point(6, 46)
        Me.lstPadres.Name = "lstPadres"
        Me.lstPadres.Size = New System.Drawing.Size(395, 106)
        Me.lstPadres.TabIndex = 115
        '
        'cmdPartida_Eliminar
        '
        Me.cmdPartida_Eliminar.Image = Global.EVNOBEX.My.Resources.Resources.Menos_16
        Me.cmdPartida_Eliminar.Location = New System.Drawing.Point(405, 46)
        Me.cmdPartida_Eliminar.Name = "cmdPartida_Eliminar"
        Me.cmdPartida_Eliminar.Size = New System.Drawing.Size(28, 28)
        Me.cmdPartida_Eliminar.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Eliminar, "Elimina un Nivel para la nueva Cuenta")
        Me.cmdPartida_Eliminar.UseVisualStyleBackColor = True
        Me.cmdPartida_Eliminar.Visible = False
        '
        'cmdPartida_Agregar
        '
        Me.cmdPartida_Agregar.Image = Global.EVNOBEX.My.Resources.Resources.Mas_16
        Me.cmdPartida_Agregar.Location = New System.Drawing.Point(405, 14)
        Me.cmdPartida_Agregar.Name = "cmdPartida_Agregar"
        Me.cmdPartida_Agregar.Size = New System.Drawing.Size(28, 30)
        Me.cmdPartida_Agregar.TabIndex = 112
        Me.ToolTip1.SetToolTip(Me.cmdPartida_Agregar, "Agrega un Nivel para la nueva Cuenta")
        Me.cmdPartida_Agregar.UseVisualStyleBackColor = True
        '
        'cboPartidas
        '
        Me.cboPartidas._Fondo_Activo = System.Drawing.Color.White
        Me.cboPartidas._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboPartidas._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboPartidas._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboPartidas._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboPartidas._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboPartidas._Solo_Lectura = False
        Me.cboPartidas.BackColor = System.Drawing.Color.White
        Me.cboPartidas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPartidas.DropDownWidth = 155
        Me.cboPartidas.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPartidas.ForeColor = System.Drawing.Color.Black
        Me.cboPartidas.FormattingEnabled = True
        Me.cboPartidas.Location = New System.Drawing.Point(6, 15)
        Me.cboPartidas.Name = "cboPartidas"
        Me.cboPartidas.Size = New System.Drawing.Size(395, 25)
        Me.cboPartidas.TabIndex = 111
        '
        'cmdAcciones
        '
        Me.cmdAcciones.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAcciones.Image = Global.EVNOBEX.My.Resources.Resources.Guardar_16
        Me.cmdAcciones.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAcciones.Location = New System.Drawing.Point(374, 236)
        Me.cmdAcciones.Name = "cmdAcciones"
        Me.cmdAcciones.Size = New System.Drawing.Size(72, 48)
        Me.cmdAcciones.TabIndex = 13
        Me.cmdAcciones.Text = "&Accion"
        Me.cmdAcciones.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.cmdAcciones, "Agrega un Nivel para la nueva Cuenta")
        Me.cmdAcciones.UseVisualStyleBackColor = True
        Me.cmdAcciones.Visible = False
        '
        'gbCreacion
        '
        Me.gbCreacion.Controls.Add(Me.chkActivo)
        Me.gbCreacion.Controls.Add(Me.Label2)
        Me.gbCreacion.Controls.Add(Me.txtNivel)
        Me.gbCreacion.Controls.Add(Me.txtDescripcion)
        Me.gbCreacion.Controls.Add(Me.Label6)
        Me.gbCreacion.Controls.Add(Me.lblCuenta)
        Me.gbCreacion.Controls.Add(Me.txtId_Partida)
        Me.gbCreacion.Controls.Add(Me.txtNum_Partida)
        Me.gbCreacion.Location = New System.Drawing.Point(7, 156)
        Me.gbCreacion.Name = "gbCreacion"
        Me.gbCreacion.Size = New System.Drawing.Size(352, 137)
        Me.gbCreacion.TabIndex = 113
        Me.gbCreacion.TabStop = False
        '
        'chkActivo
        '
        Me.chkActivo.AutoSize = True
        Me.chkActivo.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActivo.Location = New System.Drawing.Point(279, 41)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Size = New System.Drawing.Size(71, 24)
        Me.chkActivo.TabIndex = 107
        Me.chkActivo.Text = "Activo"
        Me.chkActivo.UseVisualStyleBackColor = True
        '
        'frmCat_Cuentas_Ind
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(453, 320)
        Me.Controls.Add(Me.gbSeleccion)
        Me.Controls.Add(Me.cmdAcciones)
        Me.Controls.Add(Me.gbCreacion)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCat_Cuentas_Ind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Actualización de cuentas"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.gbSeleccion.ResumeLayout(False)
        Me.gbCreacion.ResumeLayout(False)
        Me.gbCreacion.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDescripcion As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Partida As JaltaRix.TextBox
    Friend WithEvents lblCuenta As System.Windows.Forms.Label
    Friend WithEvents txtId_Partida As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtNivel As JaltaRix.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gbSeleccion As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPartida_Agregar As System.Windows.Forms.Button
    Friend WithEvents cboPartidas As JaltaRix.ComboBox
    Friend WithEvents cmdPartida_Eliminar As System.Windows.Forms.Button
    Friend WithEvents lstPadres As JaltaRix.ListBox
    Friend WithEvents cmdPartida_Crear As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbCreacion As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAcciones As System.Windows.Forms.Button
    Friend WithEvents chkActivo As System.Windows.Forms.CheckBox
End Class
