<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Funciones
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtId_Funcion = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFuncion = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Grid_Politicas = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNum_Politica = New JaltaRix.TextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPolitica = New JaltaRix.TextBox(Me.components)
        Me.cmdPolitica_Agregar = New System.Windows.Forms.Button()
        Me.cmdPolitica_Modificar = New System.Windows.Forms.Button()
        Me.cmdPolitica_Eliminar = New System.Windows.Forms.Button()
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip()
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.Grid_Politicas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Barra_Estado_Local.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Clave"
        '
        'txtId_Funcion
        '
        Me.txtId_Funcion._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Funcion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Funcion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Funcion._Formato_Numero = ""
        Me.txtId_Funcion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Funcion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Funcion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Funcion._Solo_Lectura = False
        Me.txtId_Funcion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Funcion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Funcion.BackColor = System.Drawing.Color.White
        Me.txtId_Funcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Funcion.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Funcion.ForeColor = System.Drawing.Color.Black
        Me.txtId_Funcion.Location = New System.Drawing.Point(12, 24)
        Me.txtId_Funcion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Funcion.MaxLength = 10
        Me.txtId_Funcion.Name = "txtId_Funcion"
        Me.txtId_Funcion.Size = New System.Drawing.Size(60, 27)
        Me.txtId_Funcion.TabIndex = 1
        Me.txtId_Funcion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(83, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'txtFuncion
        '
        Me.txtFuncion._Fondo_Activo = System.Drawing.Color.White
        Me.txtFuncion._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtFuncion._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtFuncion._Formato_Numero = ""
        Me.txtFuncion._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFuncion._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtFuncion._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtFuncion._Solo_Lectura = False
        Me.txtFuncion.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFuncion.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtFuncion.BackColor = System.Drawing.Color.White
        Me.txtFuncion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFuncion.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuncion.ForeColor = System.Drawing.Color.Black
        Me.txtFuncion.Location = New System.Drawing.Point(85, 24)
        Me.txtFuncion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtFuncion.MaxLength = 100
        Me.txtFuncion.Multiline = True
        Me.txtFuncion.Name = "txtFuncion"
        Me.txtFuncion.Size = New System.Drawing.Size(460, 50)
        Me.txtFuncion.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(10, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 15)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Políticas institucionales"
        '
        'Grid_Politicas
        '
        Me.Grid_Politicas.AllowUserToAddRows = False
        Me.Grid_Politicas.AllowUserToDeleteRows = False
        Me.Grid_Politicas.AllowUserToResizeColumns = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Politicas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Grid_Politicas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Politicas.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Grid_Politicas.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Grid_Politicas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Grid_Politicas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Grid_Politicas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Politicas.Location = New System.Drawing.Point(12, 100)
        Me.Grid_Politicas.MultiSelect = False
        Me.Grid_Politicas.Name = "Grid_Politicas"
        Me.Grid_Politicas.ReadOnly = True
        Me.Grid_Politicas.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        Me.Grid_Politicas.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.Grid_Politicas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Politicas.Size = New System.Drawing.Size(533, 200)
        Me.Grid_Politicas.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(10, 306)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Num."
        '
        'txtNum_Politica
        '
        Me.txtNum_Politica._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Politica._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Politica._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Politica._Formato_Numero = ""
        Me.txtNum_Politica._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Politica._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Politica._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Politica._Solo_Lectura = False
        Me.txtNum_Politica.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Politica.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Politica.BackColor = System.Drawing.Color.White
        Me.txtNum_Politica.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Politica.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Politica.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Politica.Location = New System.Drawing.Point(12, 320)
        Me.txtNum_Politica.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Politica.MaxLength = 10
        Me.txtNum_Politica.Name = "txtNum_Politica"
        Me.txtNum_Politica.Size = New System.Drawing.Size(60, 27)
        Me.txtNum_Politica.TabIndex = 4
        Me.txtNum_Politica.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(78, 306)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 15)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Política"
        '
        'txtPolitica
        '
        Me.txtPolitica._Fondo_Activo = System.Drawing.Color.White
        Me.txtPolitica._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtPolitica._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtPolitica._Formato_Numero = ""
        Me.txtPolitica._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPolitica._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPolitica._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtPolitica._Solo_Lectura = False
        Me.txtPolitica.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtPolitica.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtPolitica.BackColor = System.Drawing.Color.White
        Me.txtPolitica.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPolitica.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolitica.ForeColor = System.Drawing.Color.Black
        Me.txtPolitica.Location = New System.Drawing.Point(80, 320)
        Me.txtPolitica.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPolitica.MaxLength = 500
        Me.txtPolitica.Multiline = True
        Me.txtPolitica.Name = "txtPolitica"
        Me.txtPolitica.Size = New System.Drawing.Size(385, 50)
        Me.txtPolitica.TabIndex = 5
        '
        'cmdPolitica_Agregar
        '
        Me.cmdPolitica_Agregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPolitica_Agregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPolitica_Agregar.Image = Global.EVNOBEX.My.Resources.Resources.Mas_16
        Me.cmdPolitica_Agregar.Location = New System.Drawing.Point(469, 320)
        Me.cmdPolitica_Agregar.Name = "cmdPolitica_Agregar"
        Me.cmdPolitica_Agregar.Size = New System.Drawing.Size(26, 25)
        Me.cmdPolitica_Agregar.TabIndex = 6
        Me.cmdPolitica_Agregar.UseVisualStyleBackColor = True
        '
        'cmdPolitica_Modificar
        '
        Me.cmdPolitica_Modificar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPolitica_Modificar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPolitica_Modificar.Image = Global.EVNOBEX.My.Resources.Resources.Guardar_16
        Me.cmdPolitica_Modificar.Location = New System.Drawing.Point(494, 320)
        Me.cmdPolitica_Modificar.Name = "cmdPolitica_Modificar"
        Me.cmdPolitica_Modificar.Size = New System.Drawing.Size(26, 25)
        Me.cmdPolitica_Modificar.TabIndex = 7
        Me.cmdPolitica_Modificar.UseVisualStyleBackColor = True
        '
        'cmdPolitica_Eliminar
        '
        Me.cmdPolitica_Eliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdPolitica_Eliminar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPolitica_Eliminar.Image = Global.EVNOBEX.My.Resources.Resources.Menos_16
        Me.cmdPolitica_Eliminar.Location = New System.Drawing.Point(519, 320)
        Me.cmdPolitica_Eliminar.Name = "cmdPolitica_Eliminar"
        Me.cmdPolitica_Eliminar.Size = New System.Drawing.Size(26, 25)
        Me.cmdPolitica_Eliminar.TabIndex = 8
        Me.cmdPolitica_Eliminar.UseVisualStyleBackColor = True
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 378)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(557, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(353, 19)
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
        'frmCat_Funciones
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(557, 402)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtId_Funcion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFuncion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Grid_Politicas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNum_Politica)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPolitica)
        Me.Controls.Add(Me.cmdPolitica_Agregar)
        Me.Controls.Add(Me.cmdPolitica_Modificar)
        Me.Controls.Add(Me.cmdPolitica_Eliminar)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmCat_Funciones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Funciones y políticas institucionales"
        CType(Me.Grid_Politicas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtId_Funcion As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFuncion As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Grid_Politicas As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Politica As JaltaRix.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPolitica As JaltaRix.TextBox
    Friend WithEvents cmdPolitica_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdPolitica_Modificar As System.Windows.Forms.Button
    Friend WithEvents cmdPolitica_Eliminar As System.Windows.Forms.Button
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
End Class
