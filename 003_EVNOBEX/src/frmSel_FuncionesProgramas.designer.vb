<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSel_FuncionesProgramas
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
        Me.components = New System.ComponentModel.Container()
        Me.gbProgramas = New System.Windows.Forms.GroupBox()
        Me.lstProgramas = New JaltaRix.CheckListBox(Me.components)
        Me.cmdAgregar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboFunciones = New JaltaRix.ComboBox(Me.components)
        Me.gbProgramas.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbProgramas
        '
        Me.gbProgramas.Controls.Add(Me.lstProgramas)
        Me.gbProgramas.Location = New System.Drawing.Point(12, 42)
        Me.gbProgramas.Name = "gbProgramas"
        Me.gbProgramas.Size = New System.Drawing.Size(469, 337)
        Me.gbProgramas.TabIndex = 5
        Me.gbProgramas.TabStop = False
        Me.gbProgramas.Text = "PROGRAMAS"
        '
        'lstProgramas
        '
        Me.lstProgramas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstProgramas.CheckOnClick = True
        Me.lstProgramas.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstProgramas.FormattingEnabled = True
        Me.lstProgramas.Location = New System.Drawing.Point(8, 20)
        Me.lstProgramas.Name = "lstProgramas"
        Me.lstProgramas.Size = New System.Drawing.Size(455, 304)
        Me.lstProgramas.TabIndex = 6
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.Image = My.Resources.Resources.Autorizar_16
        Me.cmdAgregar.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAgregar.Location = New System.Drawing.Point(345, 385)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(136, 30)
        Me.cmdAgregar.TabIndex = 9
        Me.cmdAgregar.Text = "Agregar programa"
        Me.cmdAgregar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAgregar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(339, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 13)
        Me.Label1.TabIndex = 146
        Me.Label1.Text = "<--- Selecciona la función"
        '
        'cboFunciones
        '
        Me.cboFunciones._Fondo_Activo = System.Drawing.Color.White
        Me.cboFunciones._Fondo_Inactivo = System.Drawing.Color.WhiteSmoke
        Me.cboFunciones._Fondo_Seleccionado = System.Drawing.Color.Blue
        Me.cboFunciones._Fuente_Activa = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFunciones._Fuente_Inactiva = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cboFunciones._Fuente_Seleccionada = System.Drawing.Color.White
        Me.cboFunciones._Solo_Lectura = False
        Me.cboFunciones.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.cboFunciones.BackColor = System.Drawing.Color.White
        Me.cboFunciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFunciones.DropDownWidth = 155
        Me.cboFunciones.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFunciones.ForeColor = System.Drawing.Color.Black
        Me.cboFunciones.FormattingEnabled = True
        Me.cboFunciones.Location = New System.Drawing.Point(12, 12)
        Me.cboFunciones.Name = "cboFunciones"
        Me.cboFunciones.Size = New System.Drawing.Size(325, 25)
        Me.cboFunciones.TabIndex = 147
        '
        'frmSel_FuncionesProgramas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(494, 422)
        Me.Controls.Add(Me.cboFunciones)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Controls.Add(Me.gbProgramas)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSel_FuncionesProgramas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Funciones -> Programas"
        Me.gbProgramas.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbProgramas As System.Windows.Forms.GroupBox
    Friend WithEvents lstProgramas As JaltaRix.CheckListBox
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboFunciones As JaltaRix.ComboBox
End Class
