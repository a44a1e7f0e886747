<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Subprogramas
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
        Me.components = New System.ComponentModel.Container
        Me.txtNivel_Academico = New JaltaRix.TextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSubprograma = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtNum_Subprograma = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Barra_Estado_Local = New System.Windows.Forms.StatusStrip
        Me.tsEstatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsNo_Registros = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsModifico = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtId_Subprograma = New JaltaRix.TextBox(Me.components)
        Me.Barra_Estado_Local.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtNivel_Academico
        '
        Me.txtNivel_Academico._Fondo_Activo = System.Drawing.Color.White
        Me.txtNivel_Academico._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNivel_Academico._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNivel_Academico._Formato_Numero = "0"
        Me.txtNivel_Academico._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNivel_Academico._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNivel_Academico._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNivel_Academico._Solo_Lectura = False
        Me.txtNivel_Academico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNivel_Academico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNivel_Academico.BackColor = System.Drawing.Color.White
        Me.txtNivel_Academico.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNivel_Academico.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNivel_Academico.ForeColor = System.Drawing.Color.Black
        Me.txtNivel_Academico.Location = New System.Drawing.Point(109, 169)
        Me.txtNivel_Academico.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNivel_Academico.MaxLength = 1
        Me.txtNivel_Academico.Name = "txtNivel_Academico"
        Me.txtNivel_Academico.Size = New System.Drawing.Size(29, 25)
        Me.txtNivel_Academico.TabIndex = 4
        Me.txtNivel_Academico.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(13, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 16)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Nivel Academico"
        '
        'txtSubprograma
        '
        Me.txtSubprograma._Fondo_Activo = System.Drawing.Color.White
        Me.txtSubprograma._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtSubprograma._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtSubprograma._Formato_Numero = ""
        Me.txtSubprograma._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubprograma._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubprograma._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtSubprograma._Solo_Lectura = False
        Me.txtSubprograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSubprograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSubprograma.BackColor = System.Drawing.Color.White
        Me.txtSubprograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubprograma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubprograma.ForeColor = System.Drawing.Color.Black
        Me.txtSubprograma.Location = New System.Drawing.Point(12, 85)
        Me.txtSubprograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSubprograma.MaxLength = 100
        Me.txtSubprograma.Multiline = True
        Me.txtSubprograma.Name = "txtSubprograma"
        Me.txtSubprograma.Size = New System.Drawing.Size(373, 60)
        Me.txtSubprograma.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(11, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'txtNum_Subprograma
        '
        Me.txtNum_Subprograma._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Subprograma._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Subprograma._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Subprograma._Formato_Numero = ""
        Me.txtNum_Subprograma._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Subprograma._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Subprograma._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Subprograma._Solo_Lectura = False
        Me.txtNum_Subprograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Subprograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Subprograma.BackColor = System.Drawing.Color.White
        Me.txtNum_Subprograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Subprograma.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Subprograma.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Subprograma.Location = New System.Drawing.Point(12, 30)
        Me.txtNum_Subprograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Subprograma.MaxLength = 3
        Me.txtNum_Subprograma.Name = "txtNum_Subprograma"
        Me.txtNum_Subprograma.Size = New System.Drawing.Size(73, 27)
        Me.txtNum_Subprograma.TabIndex = 2
        Me.txtNum_Subprograma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Subprograma"
        '
        'Barra_Estado_Local
        '
        Me.Barra_Estado_Local.BackColor = System.Drawing.Color.Gainsboro
        Me.Barra_Estado_Local.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Estado_Local.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstatus, Me.tsMensajes, Me.tsNo_Registros, Me.tsModifico})
        Me.Barra_Estado_Local.Location = New System.Drawing.Point(0, 208)
        Me.Barra_Estado_Local.Name = "Barra_Estado_Local"
        Me.Barra_Estado_Local.Size = New System.Drawing.Size(393, 24)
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
        Me.tsMensajes.Size = New System.Drawing.Size(189, 19)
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
        'txtId_Subprograma
        '
        Me.txtId_Subprograma._Fondo_Activo = System.Drawing.Color.White
        Me.txtId_Subprograma._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtId_Subprograma._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtId_Subprograma._Formato_Numero = ""
        Me.txtId_Subprograma._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Subprograma._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtId_Subprograma._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtId_Subprograma._Solo_Lectura = False
        Me.txtId_Subprograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtId_Subprograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtId_Subprograma.BackColor = System.Drawing.Color.White
        Me.txtId_Subprograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtId_Subprograma.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtId_Subprograma.ForeColor = System.Drawing.Color.Black
        Me.txtId_Subprograma.Location = New System.Drawing.Point(259, 15)
        Me.txtId_Subprograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtId_Subprograma.MaxLength = 3
        Me.txtId_Subprograma.Name = "txtId_Subprograma"
        Me.txtId_Subprograma.Size = New System.Drawing.Size(73, 27)
        Me.txtId_Subprograma.TabIndex = 103
        Me.txtId_Subprograma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtId_Subprograma.Visible = False
        '
        'frmCat_Subprogramas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(393, 232)
        Me.Controls.Add(Me.txtId_Subprograma)
        Me.Controls.Add(Me.Barra_Estado_Local)
        Me.Controls.Add(Me.txtNum_Subprograma)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSubprograma)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNivel_Academico)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmCat_Subprogramas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Catálogo de Subprogramas"
        Me.Barra_Estado_Local.ResumeLayout(False)
        Me.Barra_Estado_Local.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNivel_Academico As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSubprograma As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Subprograma As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtId_Subprograma As JaltaRix.TextBox
End Class
