<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCat_Subfuentes_Partidas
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
    Friend WithEvents gbCapitulos As System.Windows.Forms.GroupBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gbCapitulos = New System.Windows.Forms.GroupBox()
        Me.lstCapitulos = New JaltaRix.ListBox(Me.components)
        Me.gbNivel_2 = New System.Windows.Forms.GroupBox()
        Me.cmdPartida_Guardar = New System.Windows.Forms.Button()
        Me.chkSeleccionar = New System.Windows.Forms.CheckBox()
        Me.lstNivel_2 = New JaltaRix.ListBox(Me.components)
        Me.gbCapitulos.SuspendLayout()
        Me.gbNivel_2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbCapitulos
        '
        Me.gbCapitulos.Controls.Add(Me.lstCapitulos)
        Me.gbCapitulos.Location = New System.Drawing.Point(7, 7)
        Me.gbCapitulos.Name = "gbCapitulos"
        Me.gbCapitulos.Size = New System.Drawing.Size(420, 160)
        Me.gbCapitulos.TabIndex = 1
        Me.gbCapitulos.TabStop = False
        Me.gbCapitulos.Text = "CAPÍTULOS"
        '
        'lstCapitulos
        '
        Me.lstCapitulos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstCapitulos.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCapitulos.FormattingEnabled = True
        Me.lstCapitulos.ItemHeight = 17
        Me.lstCapitulos.Location = New System.Drawing.Point(8, 15)
        Me.lstCapitulos.Name = "lstCapitulos"
        Me.lstCapitulos.Size = New System.Drawing.Size(406, 140)
        Me.lstCapitulos.TabIndex = 2
        '
        'gbNivel_2
        '
        Me.gbNivel_2.Controls.Add(Me.lstNivel_2)
        Me.gbNivel_2.Location = New System.Drawing.Point(7, 173)
        Me.gbNivel_2.Name = "gbNivel_2"
        Me.gbNivel_2.Size = New System.Drawing.Size(420, 263)
        Me.gbNivel_2.TabIndex = 3
        Me.gbNivel_2.TabStop = False
        Me.gbNivel_2.Text = "Nivel 2"
        '
        'cmdPartida_Guardar
        '
        Me.cmdPartida_Guardar.Image = My.Resources.Resources.Guardar_16
        Me.cmdPartida_Guardar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPartida_Guardar.Location = New System.Drawing.Point(305, 442)
        Me.cmdPartida_Guardar.Name = "cmdPartida_Guardar"
        Me.cmdPartida_Guardar.Size = New System.Drawing.Size(122, 25)
        Me.cmdPartida_Guardar.TabIndex = 10
        Me.cmdPartida_Guardar.Text = "Guardar partidas"
        Me.cmdPartida_Guardar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPartida_Guardar.UseVisualStyleBackColor = True
        '
        'chkSeleccionar
        '
        Me.chkSeleccionar.AutoSize = True
        Me.chkSeleccionar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSeleccionar.Location = New System.Drawing.Point(15, 442)
        Me.chkSeleccionar.Name = "chkSeleccionar"
        Me.chkSeleccionar.Size = New System.Drawing.Size(125, 21)
        Me.chkSeleccionar.TabIndex = 11
        Me.chkSeleccionar.Text = "Seleccionar todo"
        Me.chkSeleccionar.UseVisualStyleBackColor = True
        '
        'lstNivel_2
        '
        Me.lstNivel_2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstNivel_2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstNivel_2.FormattingEnabled = True
        Me.lstNivel_2.ItemHeight = 17
        Me.lstNivel_2.Location = New System.Drawing.Point(8, 15)
        Me.lstNivel_2.Name = "lstNivel_2"
        Me.lstNivel_2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstNivel_2.Size = New System.Drawing.Size(406, 242)
        Me.lstNivel_2.TabIndex = 4
        '
        'frmCat_Subfuentes_Partidas
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(434, 472)
        Me.Controls.Add(Me.chkSeleccionar)
        Me.Controls.Add(Me.cmdPartida_Guardar)
        Me.Controls.Add(Me.gbNivel_2)
        Me.Controls.Add(Me.gbCapitulos)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmCat_Subfuentes_Partidas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Partidas para Subfuentes"
        Me.gbCapitulos.ResumeLayout(False)
        Me.gbNivel_2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstCapitulos As JaltaRix.ListBox
    Friend WithEvents gbNivel_2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPartida_Guardar As System.Windows.Forms.Button
    Friend WithEvents chkSeleccionar As System.Windows.Forms.CheckBox
    Friend WithEvents lstNivel_2 As JaltaRix.ListBox
End Class
