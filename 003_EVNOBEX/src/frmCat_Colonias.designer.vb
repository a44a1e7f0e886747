<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Colonias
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
        Me.components = New System.ComponentModel.Container
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtColonia = New JaltaRix.TextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCP = New JaltaRix.MaskTextBox(Me.components)
        Me.txtMunicipio = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtEstado = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPais = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdImportar = New System.Windows.Forms.Button
        Me.txtId_Colonia = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel
        Me.Barra_Estado_Local.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(315, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "C. Postal"
        '
        'txtColonia
        '
        Me.txtColonia._Fondo_Activo = System.Drawing.Color.White
        Me.txtColonia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtColonia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtColonia._Formato_Numero = ""
        Me.txtColonia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColonia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtColonia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtColonia._Solo_Lectura = False
        Me.txtColonia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtColonia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtColonia.BackColor = System.Drawing.Color.White
        Me.txtColonia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtColonia.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColonia.ForeColor = System.Drawing.Color.Black
        Me.txtColonia.Location = New System.Drawing.Point(12, 206)
        Me.txtColonia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtColonia.MaxLength = 30
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(359, 27)
        Me.txtColonia.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(11, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Colonia"
        '
        'txtCP
        '
        Me.txtCP._Fondo_Activo = System.Drawing.Color.White
        Me.txtCP._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtCP._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtCP._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCP._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCP._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtCP._Solo_Lectura = False
        Me.txtCP.BackColor = System.Drawing.Color.White
        Me.txtCP.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCP.ForeColor = System.Drawing.Color.Black
        Me.txtCP.Location = New System.Drawing.Point(316, 147)
        Me.txtCP.Mask = "00000"
        Me.txtCP.Name = "txtCP"
        Me.txtCP.Size = New System.Drawing.Size(55, 27)
        Me.txtCP.TabIndex = 5
        Me.txtCP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMunicipio
        '
        Me.txtMunicipio._Fondo_Activo = System.Drawing.Color.White
        Me.txtMunicipio._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtMunicipio._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtMunicipio._Formato_Numero = ""
        Me.txtMunicipio._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMunicipio._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMunicipio._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtMunicipio._Solo_Lectura = False
        Me.txtMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtMunicipio.BackColor = System.Drawing.Color.White
        Me.txtMunicipio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMunicipio.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMunicipio.ForeColor = System.Drawing.Color.Black
        Me.txtMunicipio.Location = New System.Drawing.Point(12, 147)
        Me.txtMunicipio.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMunicipio.MaxLength = 30
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.Size = New System.Drawing.Size(284, 27)
        Me.txtMunicipio.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(11, 132)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 15)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Municipio"
        '
        'txtEstado
        '
        Me.txtEstado._Fondo_Activo = System.Drawing.Color.White
        Me.txtEstado._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtEstado._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtEstado._Formato_Numero = ""
        Me.txtEstado._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtEstado._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtEstado._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtEstado._Solo_Lectura = False
        Me.txtEstado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtEstado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtEstado.BackColor = System.Drawing.Color.White
        Me.txtEstado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtEstado.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstado.ForeColor = System.Drawing.Color.Black
        Me.txtEstado.Location = New System.Drawing.Point(201, 88)
        Me.txtEstado.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtEstado.MaxLength = 30
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(170, 27)
        Me.txtEstado.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(200, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Estado"
        '
        'txtPais
        '
        Me.txtPais._Fondo_Activo = System.Drawing.Color.White
        Me.txtPais._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtPais._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtPais._Formato_Numero = ""
        Me.txtPais._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPais._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPais._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtPais._Solo_Lectura = False
        Me.txtPais.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtPais.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtPais.BackColor = System.Drawing.Color.White
        Me.txtPais.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPais.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPais.ForeColor = System.Drawing.Color.Black
        Me.txtPais.Location = New System.Drawing.Point(12, 88)
        Me.txtPais.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPais.MaxLength = 20
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(170, 27)
        Me.txtPais.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Pais"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(10, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 12)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Clave"
        '
        'cmdImportar
        '
        Me.cmdImportar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdImportar.Location = New System.Drawing.Point(261, 6)
        Me.cmdImportar.Name = "cmdImportar"
        Me.cmdImportar.Size = New System.Drawing.Size(110, 45)
        Me.cmdImportar.TabIndex = 36
        Me.cmdImportar.Text = "Importar desde Excel"
        Me.cmdImportar.UseVisualStyleBackColor = True
        '
        'txtId_Colonia
        '
        Me.txtId_Colonia._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Colonia._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Colonia._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Colonia._Formato_Numero = ""
        Me.txtId_Colonia._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Colonia._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Colonia._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Colonia._Solo_Lectura = False
        Me.txtId_Colonia.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Colonia.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Colonia.BackColor = System.Drawing.Color.White
        Me.txtId_Colonia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Colonia.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Colonia.ForeColor = System.Drawing.Color.Black
        Me.txtId_Colonia.Location = New System.Drawing.Point(12, 39)
        Me.txtId_Colonia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Colonia.MaxLength = 20
        Me.txtId_Colonia.Name = "txtId_Colonia"
        Me.txtId_Colonia.Size = New System.Drawing.Size(45, 27)
        Me.txtId_Colonia.TabIndex = 37
        Me.txtId_Colonia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 241)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(381, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(177, 19)
        Me.tsMensajes.Spring = True
        Me.tsMensajes.Text = "F1->Listar   F5->Recargar"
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
        'frmCat_Colonias
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(381, 265)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.txtId_Colonia)
        Me.Controls.Add(Me.cmdImportar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPais)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtEstado)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMunicipio)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCP)
        Me.Controls.Add(Me.txtColonia)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label8)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmCat_Colonias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Catálogo de Colonias"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtColonia As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCP As JaltaRix.MaskTextBox
    Friend WithEvents txtMunicipio As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtEstado As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPais As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdImportar As System.Windows.Forms.Button
    Friend WithEvents txtId_Colonia As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
End Class
