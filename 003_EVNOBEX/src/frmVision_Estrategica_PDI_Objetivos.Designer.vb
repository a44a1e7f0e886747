<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVision_Estrategica_PDI_Objetivos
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
        Me.txtObjetivo = New JaltaRix.TextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNum_Objetivo = New JaltaRix.TextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdAccion = New System.Windows.Forms.Button()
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
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.txtObjetivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtObjetivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtObjetivo.BackColor = System.Drawing.Color.White
        Me.txtObjetivo.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObjetivo.ForeColor = System.Drawing.Color.Black
        Me.txtObjetivo.Location = New System.Drawing.Point(12, 82)
        Me.txtObjetivo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtObjetivo.MaxLength = 500
        Me.txtObjetivo.Multiline = True
        Me.txtObjetivo.Name = "txtObjetivo"
        Me.txtObjetivo.Size = New System.Drawing.Size(470, 180)
        Me.txtObjetivo.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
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
        Me.txtNum_Objetivo._Solo_Lectura = False
        Me.txtNum_Objetivo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtNum_Objetivo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtNum_Objetivo.BackColor = System.Drawing.Color.White
        Me.txtNum_Objetivo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNum_Objetivo.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNum_Objetivo.ForeColor = System.Drawing.Color.Black
        Me.txtNum_Objetivo.Location = New System.Drawing.Point(12, 30)
        Me.txtNum_Objetivo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNum_Objetivo.MaxLength = 5
        Me.txtNum_Objetivo.Name = "txtNum_Objetivo"
        Me.txtNum_Objetivo.Size = New System.Drawing.Size(60, 27)
        Me.txtNum_Objetivo.TabIndex = 2
        Me.txtNum_Objetivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(10, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Objetivo"
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.Location = New System.Drawing.Point(434, 267)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(48, 53)
        Me.cmdCancelar.TabIndex = 104
        Me.cmdCancelar.Text = "Cerrar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cmdAccion
        '
        Me.cmdAccion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAccion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAccion.Image = Global.EVNOBEX.My.Resources.Resources.Guardar_32
        Me.cmdAccion.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAccion.Location = New System.Drawing.Point(365, 267)
        Me.cmdAccion.Name = "cmdAccion"
        Me.cmdAccion.Size = New System.Drawing.Size(67, 53)
        Me.cmdAccion.TabIndex = 103
        Me.cmdAccion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAccion.UseVisualStyleBackColor = True
        '
        'frmVision_Estrategica_PDI_Objetivos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(494, 322)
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
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVision_Estrategica_PDI_Objetivos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Objetivos de la Visión Estrategica para el PDI 2018"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtObjetivo As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNum_Objetivo As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdAccion As System.Windows.Forms.Button
End Class
