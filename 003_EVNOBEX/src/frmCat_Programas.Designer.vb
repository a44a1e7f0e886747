<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Programas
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente método
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPrograma = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNum_Programa = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtId_Programa = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboEstatus = New JaltaRix.ComboBox(Me.components)
        Me.cboFuncion = New JaltaRix.ComboBox(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Barra_Estado_Local.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(11, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Función"
        '
        'txtPrograma
        '
        Me.txtPrograma._Fondo_Activo = System.Drawing.Color.White
        Me.txtPrograma._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtPrograma._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtPrograma._Formato_Numero = ""
        Me.txtPrograma._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPrograma._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPrograma._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtPrograma._Solo_Lectura = False
        Me.txtPrograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtPrograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtPrograma.BackColor = System.Drawing.Color.White
        Me.txtPrograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrograma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrograma.ForeColor = System.Drawing.Color.Black
        Me.txtPrograma.Location = New System.Drawing.Point(90, 36)
        Me.txtPrograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPrograma.MaxLength = 100
        Me.txtPrograma.Multiline = True
        Me.txtPrograma.Name = "txtPrograma"
        Me.txtPrograma.Size = New System.Drawing.Size(375, 70)
        Me.txtPrograma.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(89, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'txtNum_Programa
        '
        Me.txtNum_Programa._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Programa._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Programa._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Programa._Formato_Numero = ""
        Me.txtNum_Programa._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Programa._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Programa._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Programa._Solo_Lectura = False
        Me.txtNum_Programa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Programa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Programa.BackColor = System.Drawing.Color.White
        Me.txtNum_Programa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Programa.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Programa.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Programa.Location = New System.Drawing.Point(12, 34)
        Me.txtNum_Programa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Programa.MaxLength = 3
        Me.txtNum_Programa.Name = "txtNum_Programa"
        Me.txtNum_Programa.Size = New System.Drawing.Size(54, 27)
        Me.txtNum_Programa.TabIndex = 2
        Me.txtNum_Programa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Programa"
        '
        'txtId_Programa
        '
        Me.txtId_Programa._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Programa._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Programa._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Programa._Formato_Numero = ""
        Me.txtId_Programa._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Programa._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Programa._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Programa._Solo_Lectura = False
        Me.txtId_Programa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Programa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Programa.BackColor = System.Drawing.Color.White
        Me.txtId_Programa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Programa.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Programa.ForeColor = System.Drawing.Color.Black
        Me.txtId_Programa.Location = New System.Drawing.Point(420, 7)
        Me.txtId_Programa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Programa.MaxLength = 20
        Me.txtId_Programa.Name = "txtId_Programa"
        Me.txtId_Programa.Size = New System.Drawing.Size(45, 27)
        Me.txtId_Programa.TabIndex = 37
        Me.txtId_Programa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Programa.Visible = False
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 242)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(477, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(273, 19)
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(10, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Estatus"
        '
        'cboEstatus
        '
        Me.cboEstatus._Fondo_Activo = System.Drawing.Color.White
        Me.cboEstatus._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboEstatus._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboEstatus._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboEstatus._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboEstatus._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboEstatus._Solo_Lectura = False
        Me.cboEstatus.BackColor = System.Drawing.Color.White
        Me.cboEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstatus.DropDownWidth = 155
        Me.cboEstatus.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEstatus.ForeColor = System.Drawing.Color.Black
        Me.cboEstatus.FormattingEnabled = True
        Me.cboEstatus.Location = New System.Drawing.Point(14, 198)
        Me.cboEstatus.Name = "cboEstatus"
        Me.cboEstatus.Size = New System.Drawing.Size(126, 25)
        Me.cboEstatus.TabIndex = 5
        '
        'cboFuncion
        '
        Me.cboFuncion._Fondo_Activo = System.Drawing.Color.White
        Me.cboFuncion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboFuncion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboFuncion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFuncion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFuncion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboFuncion._Solo_Lectura = False
        Me.cboFuncion.BackColor = System.Drawing.Color.White
        Me.cboFuncion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFuncion.DropDownWidth = 155
        Me.cboFuncion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFuncion.ForeColor = System.Drawing.Color.Black
        Me.cboFuncion.FormattingEnabled = True
        Me.cboFuncion.Location = New System.Drawing.Point(13, 138)
        Me.cboFuncion.Name = "cboFuncion"
        Me.cboFuncion.Size = New System.Drawing.Size(452, 25)
        Me.cboFuncion.TabIndex = 4
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'frmCat_Programas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(477, 266)
        Me.Controls.Add(Me.cboFuncion)
        Me.Controls.Add(Me.cboEstatus)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.txtId_Programa)
        Me.Controls.Add(Me.txtNum_Programa)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPrograma)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmCat_Programas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Catálogo de Programas"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPrograma As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Programa As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtId_Programa As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboEstatus As JaltaRix.ComboBox
    Friend WithEvents cboFuncion As JaltaRix.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
