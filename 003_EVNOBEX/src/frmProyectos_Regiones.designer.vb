<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_Regiones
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
        Me.components = New System.ComponentModel.Container
        Me.gbCapitulos = New System.Windows.Forms.GroupBox
        Me.lstRegiones = New JaltaRix.ListBox(Me.components)
        Me.gbNivel_2 = New System.Windows.Forms.GroupBox
        Me.lstMunicipios = New JaltaRix.ListBox(Me.components)
        Me.gbNivel_3 = New System.Windows.Forms.GroupBox
        Me.lstLocalidades = New JaltaRix.ListBox(Me.components)
        Me.cmdGuardar = New System.Windows.Forms.Button
        Me.txtBusqueda = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbCapitulos.SuspendLayout()
        Me.gbNivel_2.SuspendLayout()
        Me.gbNivel_3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbCapitulos
        '
        Me.gbCapitulos.Controls.Add(Me.lstRegiones)
        Me.gbCapitulos.Location = New System.Drawing.Point(7, 7)
        Me.gbCapitulos.Name = "gbCapitulos"
        Me.gbCapitulos.Size = New System.Drawing.Size(301, 177)
        Me.gbCapitulos.TabIndex = 1
        Me.gbCapitulos.TabStop = False
        Me.gbCapitulos.Text = "REGIONES"
        '
        'lstRegiones
        '
        Me.lstRegiones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstRegiones.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRegiones.FormattingEnabled = True
        Me.lstRegiones.ItemHeight = 17
        Me.lstRegiones.Location = New System.Drawing.Point(8, 15)
        Me.lstRegiones.Name = "lstRegiones"
        Me.lstRegiones.Size = New System.Drawing.Size(287, 157)
        Me.lstRegiones.TabIndex = 2
        '
        'gbNivel_2
        '
        Me.gbNivel_2.Controls.Add(Me.lstMunicipios)
        Me.gbNivel_2.Location = New System.Drawing.Point(7, 201)
        Me.gbNivel_2.Name = "gbNivel_2"
        Me.gbNivel_2.Size = New System.Drawing.Size(301, 264)
        Me.gbNivel_2.TabIndex = 3
        Me.gbNivel_2.TabStop = False
        Me.gbNivel_2.Text = "MUNICIPIOS"
        '
        'lstMunicipios
        '
        Me.lstMunicipios.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstMunicipios.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMunicipios.FormattingEnabled = True
        Me.lstMunicipios.ItemHeight = 17
        Me.lstMunicipios.Location = New System.Drawing.Point(8, 15)
        Me.lstMunicipios.Name = "lstMunicipios"
        Me.lstMunicipios.Size = New System.Drawing.Size(287, 242)
        Me.lstMunicipios.TabIndex = 4
        '
        'gbNivel_3
        '
        Me.gbNivel_3.Controls.Add(Me.lstLocalidades)
        Me.gbNivel_3.Location = New System.Drawing.Point(314, 12)
        Me.gbNivel_3.Name = "gbNivel_3"
        Me.gbNivel_3.Size = New System.Drawing.Size(374, 417)
        Me.gbNivel_3.TabIndex = 5
        Me.gbNivel_3.TabStop = False
        Me.gbNivel_3.Text = "LOCALIDADES"
        '
        'lstLocalidades
        '
        Me.lstLocalidades.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstLocalidades.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLocalidades.FormattingEnabled = True
        Me.lstLocalidades.ItemHeight = 17
        Me.lstLocalidades.Location = New System.Drawing.Point(8, 15)
        Me.lstLocalidades.Name = "lstLocalidades"
        Me.lstLocalidades.Size = New System.Drawing.Size(360, 395)
        Me.lstLocalidades.TabIndex = 6
        '
        'cmdGuardar
        '
        Me.cmdGuardar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGuardar.Image = My.Resources.Resources.Guardar_16
        Me.cmdGuardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGuardar.Location = New System.Drawing.Point(609, 435)
        Me.cmdGuardar.Name = "cmdGuardar"
        Me.cmdGuardar.Size = New System.Drawing.Size(79, 30)
        Me.cmdGuardar.TabIndex = 10
        Me.cmdGuardar.Text = "Guardar"
        Me.cmdGuardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdGuardar.UseVisualStyleBackColor = True
        '
        'txtBusqueda
        '
        Me.txtBusqueda.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBusqueda.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBusqueda.Location = New System.Drawing.Point(369, 438)
        Me.txtBusqueda.Name = "txtBusqueda"
        Me.txtBusqueda.Size = New System.Drawing.Size(181, 25)
        Me.txtBusqueda.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(322, 441)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Buscar.-"
        '
        'frmProyectos_Regiones
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(694, 472)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBusqueda)
        Me.Controls.Add(Me.cmdGuardar)
        Me.Controls.Add(Me.gbNivel_3)
        Me.Controls.Add(Me.gbNivel_2)
        Me.Controls.Add(Me.gbCapitulos)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmProyectos_Regiones"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regiones, municipios y localidades"
        Me.gbCapitulos.ResumeLayout(False)
        Me.gbNivel_2.ResumeLayout(False)
        Me.gbNivel_3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbCapitulos As System.Windows.Forms.GroupBox
    Friend WithEvents lstRegiones As JaltaRix.ListBox
    Friend WithEvents gbNivel_2 As System.Windows.Forms.GroupBox
    Friend WithEvents lstMunicipios As JaltaRix.ListBox
    Friend WithEvents gbNivel_3 As System.Windows.Forms.GroupBox
    Friend WithEvents lstLocalidades As JaltaRix.ListBox
    Friend WithEvents cmdGuardar As System.Windows.Forms.Button
    Friend WithEvents txtBusqueda As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
