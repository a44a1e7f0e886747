Imports NorveLor
''' <summary>
''' Configuración del correo del sistema. Each box edits one row of Configuraciones, the rows that
''' frmCorreo reads by name when it sends a project: CORREO, CORREO_PASS, CORREO_SMTP and
''' CORREO_PUERTO.
''' </summary>
Public Class frmConfiguraciones
    ''' <summary>
    ''' Holds Consultar or Modificar. FormClosing uses it to decide whether to ask about saving, and
    ''' _Guardar uses it to ignore Guardar outside editing.
    ''' </summary>
    Private vFormulario_Estatus As Controles.enumFormulario_Estatus
    Private vBarra_Herramientas As New Barra_Herramientas
    ''' <summary>
    ''' A snapshot of the shared MDI toolbar, taken after each event this form handles. Activated
    ''' reapplies it, so switching between MDI children gives this form back its own enabled
    ''' buttons.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As Barra_Herramientas.struc_Barra_Herramientas
    ''' <summary>
    ''' Set to the Archivo and Edición menus in _Configuracion_Inicial_Fomulario.
    ''' _Sincronizar_con_Menu keeps those menus matching the toolbar snapshot.
    ''' </summary>
    Private vMenus() As ToolStripMenuItem

    ''' <summary>
    ''' vConfigurar(i) is the Configuraciones key edited by vCajas(i); vRs_Datos(i) keeps the row
    ''' as it was read, for its previous value and date.
    ''' </summary>
    Private vConfigurar() As String = {"CORREO", "CORREO_PASS", "CORREO_SMTP", "CORREO_PUERTO"}
    ''' <summary>
    ''' Built in New in the same order as vConfigurar. Loading, saving and locking all work by
    ''' index, so reordering one array without the other mixes up the keys.
    ''' </summary>
    Private vCajas() As JaltaRix.TextBox
    ''' <summary>
    ''' Four slots, one per key. A slot is Nothing after a failed read, and _Guardar then treats
    ''' that key's previous value as empty and its previous date as today.
    ''' </summary>
    Private vRs_Datos(3) As DataTable

    Public Sub New()
        InitializeComponent()

        ' Only editing is offered: the rows are fixed and are never added or deleted here.
        mdiPrincipal.tbR_Modificar.Visible = True
        mdiPrincipal.tbR_Guardar.Visible = True
        mdiPrincipal.tbR_Cerrar.Visible = True

        ' The order must match vConfigurar: box i shows and saves key i.
        vCajas = New JaltaRix.TextBox() {txtCorreo, txtCorreo_Pass, txtCorreo_SMTP, txtCorreo_Puerto}
    End Sub

#Region "Eventos"
    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Centers the form horizontally in the MDI parent and places it 100 pixels above the
        ' vertical center. For example, a parent 800 high and a form 400 high give Top = (800 -
        ' 400) / 2 - 100 = 100.
        Me.Top = (Me.MdiParent.Height - Me.Height) / 2 - 100
        Me.Left = (Me.MdiParent.Width - Me.Width) / 2
    End Sub

    ''' <summary>
    ''' After the form closes, every toolbar button is hidden and disabled, so the shared bar offers
    ''' no actions for a form that is gone.
    ''' </summary>
    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim vBarra_Herramientas As New Barra_Herramientas
        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        vBarra_Herramientas = Nothing
    End Sub

    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' In Consultar nothing is pending, so the form closes without asking. It only clears the
        ' toolbar and stores the snapshot.
        If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
            vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            Select Case MsgBox("¿Desea guardar los cambios efectuados...?", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question)
                ' _Guardar returns to Consultar only when every check and every save succeeds,
                ' because it ends by reloading through _Cargar_Datos.
                Case MsgBoxResult.Yes : _Guardar()
                    ' A failed check or save leaves Modificar, and closing is cancelled.
                    If vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar Then
                        vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                    Else
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel : e.Cancel = True
                Case MsgBoxResult.No
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End Select
        End If
    End Sub

    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next control, as Tab does.
        If e.KeyData = Keys.Enter Then SendKeys.Send("{TAB}")
    End Sub
    Private Sub frmFormulario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape goes through FormClosing, so unsaved edits still trigger the save prompt.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Entry point for mdiPrincipal's toolbar and menu actions. Whatever the event, the toolbar
    ''' state that results is captured afterwards and the menus are synced with it.
    ''' aConfiguracion_Inicial must come first, because it fills vMenus and loads the data.
    ''' </summary>
    Public Sub _Administrador_Eventos(ByVal _Evento As mdiPrincipal.enumEventos)
        Select Case _Evento
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial : _Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.Modificar : _Modificar()
            Case mdiPrincipal.enumEventos.Guardar : _Guardar()
            ' Here Cerrar does not close the form. It rereads the stored values and returns to
            ' Consultar, which throws away any edits in the boxes.
            Case mdiPrincipal.enumEventos.Cerrar : _Cargar_Datos()
        End Select
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub
#End Region

#Region "CONSULTAR"
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ' Two slots, for the Archivo and Edición menus.
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo : vMenus(1) = mdiPrincipal.mnuP_Edicion

            _Cargar_Datos()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Reads each row through _Configuraciones_Buscar and shows it read-only. A missing row shows
    ''' an empty box.
    ''' </summary>
    Private Sub _Cargar_Datos()
        Dim vProcedimientos As New Procedimientos
        Dim i As Integer

        ' One search per key, with the key as @Configurar. A failed read shows its error and the
        ' loop continues, so one bad key does not block the others.
        For i = 0 To vConfigurar.Length - 1
            vProcedimientos._Obtener_Datos(vRs_Datos(i), _Conexion, "_Configuraciones_Buscar", "@Configurar", vConfigurar(i), True, Nothing)
            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                vRs_Datos(i) = Nothing
                vCajas(i).Text = ""
            ElseIf vRs_Datos(i).Rows.Count = 0 Then
                vCajas(i).Text = ""
            Else
                ' Only the first row's Valor is shown, even if the search returns more than one
                ' row.
                vCajas(i).Text = vRs_Datos(i).Rows(0)("Valor").ToString
            End If
        Next

        vProcedimientos = Nothing
        _Consultar()
    End Sub

    ''' <summary>
    ''' Locks every box, disables the whole toolbar and then enables only Modificar. The status bar
    ''' shows who last modified the CORREO row (index 0) only, not the other keys.
    ''' </summary>
    Private Sub _Consultar()
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Consultar
        For Each vCaja As JaltaRix.TextBox In vCajas
            vCaja._Solo_Lectura = True
        Next
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Modificar.Enabled = True
        tsEstatus.Text = "Consultar"
        tsModifico.Text = ""
        If Not IsNothing(vRs_Datos(0)) AndAlso vRs_Datos(0).Rows.Count > 0 Then tsModifico.Text = vRs_Datos(0).Rows(0)("Modifico").ToString
    End Sub
#End Region

#Region "CRUD"
    ''' <summary>
    ''' Unlocks the boxes and leaves only Guardar and Cerrar enabled. The status bar shows the
    ''' current user as the one who will be recorded.
    ''' </summary>
    Private Sub _Modificar()
        vFormulario_Estatus = Controles.enumFormulario_Estatus.Modificar
        For Each vCaja As JaltaRix.TextBox In vCajas
            vCaja._Solo_Lectura = False
        Next
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True : mdiPrincipal.tbR_Cerrar.Enabled = True
        tsEstatus.Text = "Modificar configuración del correo"
        tsModifico.Text = _Usuario.Id_Usuario
        txtCorreo.Focus()
    End Sub

    ''' <summary>
    ''' Saves only the rows whose value changed, each through _Configuraciones_Modificar with its
    ''' value and date as they were before. The first failure stops the save and keeps Modificar.
    ''' </summary>
    Private Sub _Guardar()
        ' Guardar can arrive from the menu while the form is only showing data. In that case
        ' nothing is checked or written.
        If vFormulario_Estatus <> Controles.enumFormulario_Estatus.Modificar Then Exit Sub

        If txtCorreo.Text.Trim = "" Then
            MsgBox("Falta especificar el correo del Remitente", MsgBoxStyle.Information, Me.Text)
            txtCorreo.Focus()
            Exit Sub
        End If
        If txtCorreo_Pass.Text.Trim = "" Then
            MsgBox("Falta especificar la contraseña del correo del Remitente", MsgBoxStyle.Information, Me.Text)
            txtCorreo_Pass.Focus()
            Exit Sub
        End If
        If txtCorreo_SMTP.Text.Trim = "" Then
            MsgBox("Falta especificar el SMTP del servidor de correos", MsgBoxStyle.Information, Me.Text)
            txtCorreo_SMTP.Focus()
            Exit Sub
        End If
        ' frmCorreo takes the port as an Integer, and 0 there means not configured.
        If Not IsNumeric(txtCorreo_Puerto.Text.Trim) OrElse Val(txtCorreo_Puerto.Text.Trim) <= 0 Then
            MsgBox("El Puerto SMTP debe ser un número", MsgBoxStyle.Information, Me.Text)
            txtCorreo_Puerto.Focus()
            Exit Sub
        End If

        Dim vProcedimientos As New Procedimientos
        ' Six slots, indices 0 to 5. The same array is refilled for every changed key, each
        ' Agregar_Parametros overwriting its slot.
        Dim vParametros(5) As Procedimientos.strucParametros
        Dim vValor_Anterior As String
        Dim vFecha_Anterior As Object
        Dim i As Integer

        For i = 0 To vConfigurar.Length - 1
            ' These defaults apply when no row was read: an empty previous value and today's date
            ' as the previous date.
            vValor_Anterior = ""
            vFecha_Anterior = Today.ToShortDateString
            If Not IsNothing(vRs_Datos(i)) AndAlso vRs_Datos(i).Rows.Count > 0 Then
                vValor_Anterior = vRs_Datos(i).Rows(0)("Valor").ToString
                If Not IsDBNull(vRs_Datos(i).Rows(0)("Fecha_Cambio")) Then vFecha_Anterior = vRs_Datos(i).Rows(0)("Fecha_Cambio")
            End If

            ' The trimmed box text is compared with the stored value. For example, a stored "587"
            ' and a box holding " 587 " are equal, so nothing is written for that key.
            If vCajas(i).Text.Trim <> vValor_Anterior Then
                vParametros(0).Agregar_Parametros("@Configurar", vConfigurar(i))
                vParametros(1).Agregar_Parametros("@Valor", vCajas(i).Text.Trim)
                ' The date is sent as today's short-date string, in the format of the current
                ' culture.
                vParametros(2).Agregar_Parametros("@Fecha_Cambio", Today.ToShortDateString)
                vParametros(3).Agregar_Parametros("@Valor_Anterior", vValor_Anterior)
                vParametros(4).Agregar_Parametros("@Fecha_Anterior", vFecha_Anterior)
                vParametros(5).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                vProcedimientos._Actualizar_Datos(_Conexion, "_Configuraciones_Modificar", vParametros, True, Nothing)
                ' Keys earlier in the loop may already be saved when a later one fails. The form
                ' stays in Modificar, and vRs_Datos still holds the rows as they were first read.
                If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                    vParametros = Nothing
                    vProcedimientos = Nothing
                    Exit Sub
                End If
            End If
        Next

        vParametros = Nothing
        vProcedimientos = Nothing

        ' Reloading refreshes vRs_Datos, so the next save compares against what is now stored. It
        ' also goes back to Consultar, which is the state FormClosing checks after a save.
        _Cargar_Datos()
        MsgBox("Configuración del correo actualizada", MsgBoxStyle.Information, Me.Text)
    End Sub
#End Region
End Class
