<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProyectos_ObjetivosEspecificos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProyectos_ObjetivosEspecificos))
        Me.txtObjetivo = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNum_Objetivo = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdAccion = New System.Windows.Forms.Button()
        Me.txtPrograma = New JaltaRix.TextBox(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cmdProgramas = New System.Windows.Forms.Button()
        Me.txtSubprograma = New JaltaRix.TextBox(Me.components)
        Me.SuspendLayout()
        '
        'txtObjetivo
        '
        Me.txtObjetivo._Fondo_Activo = System.Drawing.Color.White
        Me.txtObjetivo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtObjetivo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtObjetivo._Formato_Numero = ""
        Me.txtObjetivo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObjetivo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtObjetivo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtObjetivo._Solo_Lectura = False
        Me.txtObjetivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtObjetivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtObjetivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtObjetivo.BackColor = System.Drawing.Color.White
        Me.txtObjetivo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObjetivo.ForeColor = System.Drawing.Color.Black
        Me.txtObjetivo.Location = New System.Drawing.Point(12, 82)
        Me.txtObjetivo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtObjetivo.MaxLength = 2000
        Me.txtObjetivo.Multiline = True
        Me.txtObjetivo.Name = "txtObjetivo"
        Me.txtObjetivo.Size = New System.Drawing.Size(523, 210)
        Me.txtObjetivo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(11, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Descripción"
        '
        'txtNum_Objetivo
        '
        Me.txtNum_Objetivo._Fondo_Activo = System.Drawing.Color.White
        Me.txtNum_Objetivo._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Objetivo._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.txtNum_Objetivo._Formato_Numero = ""
        Me.txtNum_Objetivo._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Objetivo._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Objetivo._Fuente_Seleccionada = System.Drawing.Color.White
        Me.txtNum_Objetivo._Solo_Lectura = True
        Me.txtNum_Objetivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Objetivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Objetivo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtNum_Objetivo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Objetivo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Objetivo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtNum_Objetivo.Location = New System.Drawing.Point(12, 30)
        Me.txtNum_Objetivo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Objetivo.MaxLength = 5
        Me.txtNum_Objetivo.Name = "txtNum_Objetivo"
        Me.txtNum_Objetivo.ReadOnly = True
        Me.txtNum_Objetivo.Size = New System.Drawing.Size(60, 25)
        Me.txtNum_Objetivo.TabIndex = 4
        Me.txtNum_Objetivo.TabStop = False
        Me.txtNum_Objetivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Obj. Esp."
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Location = New System.Drawing.Point(487, 397)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(48, 45)
        Me.cmdCancelar.TabIndex = 3
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cmdAccion
        '
        Me.cmdAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(407, 397)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(75, 45)
        Me.cmdAccion.TabIndex = 2
        Me.cmdAccion.Text = "Accion"
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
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
        Me.txtPrograma._Solo_Lectura = True
        Me.txtPrograma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtPrograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtPrograma.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPrograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrograma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrograma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPrograma.Location = New System.Drawing.Point(12, 316)
        Me.txtPrograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPrograma.MaxLength = 200
        Me.txtPrograma.Name = "txtPrograma"
        Me.txtPrograma.ReadOnly = True
        Me.txtPrograma.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPrograma.Size = New System.Drawing.Size(523, 23)
        Me.txtPrograma.TabIndex = 152
        Me.txtPrograma.TabStop = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(10, 303)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(242, 13)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "Programa presupuestal"
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(9, 355)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(242, 13)
        Me.Label34.TabIndex = 155
        Me.Label34.Text = "Subprograma presupuestal"
        '
        'cmdProgramas
        '
        Me.cmdProgramas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdProgramas.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProgramas.Image = CType(resources.GetObject("cmdProgramas.Image"), System.Drawing.Image)
        Me.cmdProgramas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdProgramas.Location = New System.Drawing.Point(510, 316)
        Me.cmdProgramas.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdProgramas.Name = "cmdProgramas"
        Me.cmdProgramas.Size = New System.Drawing.Size(25, 24)
        Me.cmdProgramas.TabIndex = 156
        Me.cmdProgramas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdProgramas.UseVisualStyleBackColor = True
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
        Me.txtSubprograma._Solo_Lectura = True
        Me.txtSubprograma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubprograma.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtSubprograma.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtSubprograma.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSubprograma.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSubprograma.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubprograma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtSubprograma.Location = New System.Drawing.Point(12, 368)
        Me.txtSubprograma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtSubprograma.MaxLength = 200
        Me.txtSubprograma.Name = "txtSubprograma"
        Me.txtSubprograma.ReadOnly = True
        Me.txtSubprograma.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSubprograma.Size = New System.Drawing.Size(523, 23)
        Me.txtSubprograma.TabIndex = 157
        Me.txtSubprograma.TabStop = False
        '
        'frmProyectos_ObjetivosEspecificos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(544, 449)
        Me.Controls.Add(Me.txtSubprograma)
        Me.Controls.Add(Me.cmdProgramas)
        Me.Controls.Add(Me.txtPrograma)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdAccion)
        Me.Controls.Add(Me.txtNum_Objetivo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtObjetivo)
        Me.Controls.Add(Me.Label2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmProyectos_ObjetivosEspecificos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OBJETIVOS ESPECIFICOS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtObjetivo As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Objetivo As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
    Friend WithEvents txtPrograma As JaltaRix.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmdProgramas As System.Windows.Forms.Button
    Friend WithEvents txtSubprograma As JaltaRix.TextBox
End Class
