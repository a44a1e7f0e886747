<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBusquedas_Combos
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
        Me.txtBuscar = New JaltaRix.TextBox(Me.components)
        Me.chkCoincidir = New System.Windows.Forms.CheckBox
        Me.lblObservacion = New System.Windows.Forms.Label
        Me.Grid_Registros = New System.Windows.Forms.DataGridView
        Me.cmdAceptar = New System.Windows.Forms.Button
        Me.cmdCancelar = New System.Windows.Forms.Button
        Me.cmdExportar = New System.Windows.Forms.Button
        Me.cmdAgregar = New System.Windows.Forms.Button
        CType(Me.Grid_Registros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtBuscar
        '
        Me.txtBuscar._Fondo_Activo = System.Drawing.Color.White
        Me.txtBuscar._Fondo_Inactivo = System.Drawing.Color.White
        Me.txtBuscar._Fondo_Seleccionado = System.Drawing.Color.LightYellow
        Me.txtBuscar._Fuente_Activa = System.Drawing.Color.Black
        Me.txtBuscar._Fuente_Inactiva = System.Drawing.Color.Black
        Me.txtBuscar._Fuente_Seleccionada = System.Drawing.Color.Navy
        Me.txtBuscar._Solo_Lectura = False
        Me.txtBuscar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBuscar.Location = New System.Drawing.Point(8, 8)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(176, 23)
        Me.txtBuscar.TabIndex = 0
        '
        'chkCoincidir
        '
        Me.chkCoincidir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkCoincidir.Checked = True
        Me.chkCoincidir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCoincidir.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCoincidir.ForeColor = System.Drawing.Color.Navy
        Me.chkCoincidir.Location = New System.Drawing.Point(190, 8)
        Me.chkCoincidir.Name = "chkCoincidir"
        Me.chkCoincidir.Size = New System.Drawing.Size(94, 23)
        Me.chkCoincidir.TabIndex = 1
        Me.chkCoincidir.Text = "Coincidir en todo"
        Me.chkCoincidir.UseVisualStyleBackColor = True
        '
        'lblObservacion
        '
        Me.lblObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblObservacion.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObservacion.ForeColor = System.Drawing.Color.Navy
        Me.lblObservacion.Location = New System.Drawing.Point(8, 8)
        Me.lblObservacion.Name = "lblObservacion"
        Me.lblObservacion.Size = New System.Drawing.Size(276, 23)
        Me.lblObservacion.TabIndex = 7
        Me.lblObservacion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblObservacion.Visible = False
        '
        'Grid_Registros
        '
        Me.Grid_Registros.AllowUserToAddRows = False
        Me.Grid_Registros.AllowUserToDeleteRows = False
        Me.Grid_Registros.AllowUserToResizeRows = False
        Me.Grid_Registros.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid_Registros.BackgroundColor = System.Drawing.Color.White
        Me.Grid_Registros.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Grid_Registros.Location = New System.Drawing.Point(8, 37)
        Me.Grid_Registros.MultiSelect = False
        Me.Grid_Registros.Name = "Grid_Registros"
        Me.Grid_Registros.ReadOnly = True
        Me.Grid_Registros.RowHeadersVisible = False
        Me.Grid_Registros.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Grid_Registros.Size = New System.Drawing.Size(276, 220)
        Me.Grid_Registros.TabIndex = 2
        '
        'cmdAceptar
        '
        Me.cmdAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAceptar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdAceptar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAceptar.ForeColor = System.Drawing.Color.Navy
        Me.cmdAceptar.Image = Global.EVNOBEX.My.Resources.Resources.Autorizar_16
        Me.cmdAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAceptar.Location = New System.Drawing.Point(148, 263)
        Me.cmdAceptar.Name = "cmdAceptar"
        Me.cmdAceptar.Size = New System.Drawing.Size(65, 45)
        Me.cmdAceptar.TabIndex = 3
        Me.cmdAceptar.Text = "&Aceptar"
        Me.cmdAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAceptar.UseVisualStyleBackColor = False
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancelar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.Color.Navy
        Me.cmdCancelar.Image = Global.EVNOBEX.My.Resources.Resources.Cancelar_16
        Me.cmdCancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCancelar.Location = New System.Drawing.Point(219, 263)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(65, 45)
        Me.cmdCancelar.TabIndex = 4
        Me.cmdCancelar.Text = "&Cancelar"
        Me.cmdCancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCancelar.UseVisualStyleBackColor = False
        '
        'cmdExportar
        '
        Me.cmdExportar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdExportar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdExportar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportar.ForeColor = System.Drawing.Color.Navy
        Me.cmdExportar.Image = Global.EVNOBEX.My.Resources.Resources.Exportar_16
        Me.cmdExportar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdExportar.Location = New System.Drawing.Point(8, 263)
        Me.cmdExportar.Name = "cmdExportar"
        Me.cmdExportar.Size = New System.Drawing.Size(65, 45)
        Me.cmdExportar.TabIndex = 5
        Me.cmdExportar.Text = "&Exportar"
        Me.cmdExportar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdExportar.UseVisualStyleBackColor = False
        '
        'cmdAgregar
        '
        Me.cmdAgregar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAgregar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmdAgregar.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgregar.ForeColor = System.Drawing.Color.Navy
        Me.cmdAgregar.Image = Global.EVNOBEX.My.Resources.Resources.Mas_16
        Me.cmdAgregar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAgregar.Location = New System.Drawing.Point(79, 263)
        Me.cmdAgregar.Name = "cmdAgregar"
        Me.cmdAgregar.Size = New System.Drawing.Size(65, 45)
        Me.cmdAgregar.TabIndex = 6
        Me.cmdAgregar.Text = "A&gregar"
        Me.cmdAgregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAgregar.UseVisualStyleBackColor = False
        Me.cmdAgregar.Visible = False
        '
        'frmBusquedas_Combos
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.CancelButton = Me.cmdCancelar
        Me.ClientSize = New System.Drawing.Size(292, 316)
        Me.Controls.Add(Me.txtBuscar)
        Me.Controls.Add(Me.chkCoincidir)
        Me.Controls.Add(Me.lblObservacion)
        Me.Controls.Add(Me.Grid_Registros)
        Me.Controls.Add(Me.cmdAceptar)
        Me.Controls.Add(Me.cmdCancelar)
        Me.Controls.Add(Me.cmdExportar)
        Me.Controls.Add(Me.cmdAgregar)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBusquedas_Combos"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Búsqueda"
        CType(Me.Grid_Registros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As JaltaRix.TextBox
    Friend WithEvents chkCoincidir As System.Windows.Forms.CheckBox
    Friend WithEvents lblObservacion As System.Windows.Forms.Label
    Friend WithEvents Grid_Registros As System.Windows.Forms.DataGridView
    Friend WithEvents cmdAceptar As System.Windows.Forms.Button
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents cmdExportar As System.Windows.Forms.Button
    Friend WithEvents cmdAgregar As System.Windows.Forms.Button
End Class
