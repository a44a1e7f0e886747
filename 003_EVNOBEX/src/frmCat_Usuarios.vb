Option Explicit On

Imports System.data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing


''' <summary>
''' Maintains the user catalogue in one MDI child: the shared toolbar of mdiPrincipal sends commands
''' to _Administrador_Eventos, the records are read into vRs_Datos, and vLista_Controles maps each
''' column to an input control for display, save and delete.
''' </summary>
Public Class frmCat_Usuarios

    '--------Declaracion de objetos de procedimientos
    Private vControles As New NorveLor.Controles
    ''' <summary>
    ''' Fifteen slots, indices 0 to 14, each filled by _Configuracion_Inicial_Fomulario; adding a
    ''' control to the form means growing this bound as well.
    ''' </summary>
    Private vLista_Controles(14) As NorveLor.Controles.strucControles
    ''' <summary>
    ''' Zero means consult mode (see _Consultar); any other value means a record is being created or
    ''' edited, and FormClosing then asks whether to save.
    ''' </summary>
    Private vFormulario_Estatus As NorveLor.Controles.enumFormulario_Estatus
    ''' <summary>
    ''' The full result of vProcedimiento_Consultar. Navigation, printing and search all work on it
    ''' by row position, and its password column holds decrypted values after _Cargar_Datos.
    ''' </summary>
    Private vRs_Datos As DataTable
    Private vBarra_Herramientas As New NorveLor.Barra_Herramientas
    ''' <summary>
    ''' Snapshot of the shared toolbar state, taken after every command and reapplied on Activated,
    ''' so each child form gets back its own buttons when it regains focus.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As NorveLor.Barra_Herramientas.struc_Barra_Herramientas
    Private vMenus() As System.Windows.Forms.ToolStripMenuItem

    '----------Propiedades del formulario y procedimientos
    Private vId_Campo As String = "Id_Usuario"
    ''' <summary>
    ''' Id of the row to locate when _Consultar runs with the Buscar position.
    ''' </summary>
    Private vId_Valor As String
    ''' <summary>
    ''' Row shown in the controls; -1 when vRs_Datos is empty.
    ''' </summary>
    Private vId_Indice As Integer = -1
    Private vParametros_Consulta As NorveLor.Procedimientos.strucParametros() = Nothing

    Private vProcedimiento_Consultar As String = "_Cat_Usuarios"
    Private vProcedimiento_Guardar As String = "_Cat_Usuarios_Guardar"
    Private vProcedimiento_Modificar As String = "_Cat_Usuarios_Modificar"
    Private vProcedimiento_Eliminar As String = "_Cat_Usuarios_Eliminar"
    Private vProcedimiento_Buscar As String = "_Cat_Usuarios_Buscar"
    Private vProcedimiento_Folio_Sig As String = "_Cat_Usuarios_FolioSiguiente"

    ''' <summary>
    ''' Builds the form, makes every record button of the shared toolbar visible, and fills the two
    ''' lookup combos before any data is loaded.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        mdiPrincipal.tbR_Nuevo.Visible = True
        mdiPrincipal.tbR_Modificar.Visible = True
        mdiPrincipal.tbR_Guardar.Visible = True
        mdiPrincipal.tbR_Eliminar.Visible = True
        mdiPrincipal.tbR_Buscar.Visible = True
        mdiPrincipal.tbR_Imprimir.Visible = True
        mdiPrincipal.tbR_Vista_Previa.Visible = True
        mdiPrincipal.tbR_Cerrar.Visible = True
        mdiPrincipal.tbR_Inicial.Visible = True
        mdiPrincipal.tbR_Anterior.Visible = True
        mdiPrincipal.tbR_Siguiente.Visible = True
        mdiPrincipal.tbR_Final.Visible = True

        'Cargar los tipos de usuarios
        Dim _Datos_Tipos As New DataTable
        Dim _Obj_Datos As New NorveLor.Procedimientos
        Dim i As Integer

        ' On an error the message is shown and the type combo keeps whatever items it had; the
        ' constructor goes on either way.
        _Obj_Datos._Obtener_Datos(_Datos_Tipos, _Conexion, "_Cat_Tipos_Usuarios", , True)

        If _Obj_Datos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Obj_Datos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else
            cboTipos_Usuarios.Items.Clear()
            cboTipos_Usuarios._Valores.Clear()
            ' Items and _Valores are filled in step, so position i in both lists refers to the
            ' same type.
            For i = 0 To _Datos_Tipos.Rows.Count - 1
                cboTipos_Usuarios.Items.Add(_Datos_Tipos.Rows(i).Item("Tipo_Usuario"))
                cboTipos_Usuarios._Valores.Add(_Datos_Tipos.Rows(i).Item("Tipo_Usuario"))
            Next
        End If
        _Datos_Tipos = Nothing

        'Cargar los estatus
        cboEstatus.Items.Add("ACTIVO") : cboEstatus._Valores.Add("ACTIVO")
        cboEstatus.Items.Add("INACTIVO") : cboEstatus._Valores.Add("INACTIVO")
        cboEstatus.Items.Add("BAJA") : cboEstatus._Valores.Add("BAJA")
    End Sub

#Region "Administradores"

    Private Sub frmFormulario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Restores this form's toolbar snapshot to the toolbar shared by all children, then
        ' mirrors it onto the File and Edit menus.
        vBarra_Herramientas._Aplicar_Estatus(mdiPrincipal.Barra_Acciones, vBarra_Herramientas_Configuracion)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

    Private Sub frmFormulario_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Centres the form in the parent and lifts it 100 pixels; for example, a parent 800 high
        ' and a form 400 high give Top = 200 - 100 = 100.
        Me.Top = CInt((Me.MdiParent.Height - Me.Height) / 2 - 100)
        Me.Left = CInt((Me.MdiParent.Width - Me.Width) / 2)
    End Sub

    Private Sub frmFormulario_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim _Barra_Herramientas As New NorveLor.Barra_Herramientas

        ' Runs after FormClosing has allowed the close; hides and disables the whole shared
        ' toolbar, since no child owns it any more.
        _Barra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
        _Barra_Herramientas = Nothing
    End Sub

    Private Sub frmFormulario_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim vResp As MsgBoxResult

        ' In consult mode nothing is pending, so the close goes ahead after the toolbar is cleared
        ' and the cleared state is snapshotted.
        If vFormulario_Estatus = 0 Then
            vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)

            Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
            vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
        Else
            vResp = MsgBox("¿Desea guardar los cambios efectuados...?", CType(MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, MsgBoxStyle), )

            If vResp = MsgBoxResult.Yes Then
                ' _Guardar only returns to status 0 through _Cargar_Datos and _Consultar after a
                ' successful save. A failed password check, a cancelled confirmation or a rejected
                ' save leaves the status unchanged, so the close is cancelled below.
                Call _Guardar()

                If vFormulario_Estatus = 0 Then  'Si Guardo el registro, cambio el estatus a 0 (Consultar)
                    vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                    Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                    vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
                Else
                    e.Cancel = True
                End If
            ElseIf vResp = MsgBoxResult.Cancel Then
                e.Cancel = True
            ElseIf vResp = MsgBoxResult.No Then
                vBarra_Herramientas._Aplicar_Visible_Enabled(mdiPrincipal.Barra_Acciones, False, False)
                Me.vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
                vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
            End If
        End If

    End Sub

    Private Sub frmFormulario_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next control, like Tab.
        If e.KeyData = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmFormulario_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Single entry point for the toolbar and menu commands of the MDI parent. Every command is
    ''' followed by a fresh snapshot of the toolbar, which Activated later reapplies.
    ''' </summary>
    Sub _Administrador_Eventos(ByVal _Evento As EVNOBEX.mdiPrincipal.enumEventos)
        Select Case _Evento
            Case mdiPrincipal.enumEventos.aConfiguracion_Inicial
                _Configuracion_Inicial_Fomulario()
            Case mdiPrincipal.enumEventos.R_Inicial
                _Mover_Registro_al_Inicio()
            Case mdiPrincipal.enumEventos.R_Anterior
                _Mover_Registro_Anterior()
            Case mdiPrincipal.enumEventos.R_Siguiente
                _Mover_Registro_Siguiente()
            Case mdiPrincipal.enumEventos.R_Final
                _Mover_Registro_al_Final()
            Case mdiPrincipal.enumEventos.Nuevo
                _Nuevo()
            Case mdiPrincipal.enumEventos.Modificar
                _Modificar()
            Case mdiPrincipal.enumEventos.Guardar
                _Guardar()
            Case mdiPrincipal.enumEventos.Eliminar
                _Eliminar()
            Case mdiPrincipal.enumEventos.Cerrar
                ' Closing the edit goes back to consult mode without moving the index or rereading
                ' the table, so the current row is redisplayed from vRs_Datos and any edits in the
                ' controls are discarded.
                _Consultar(EVNOBEX.mdiPrincipal.enumEventos.Cerrar)
            Case mdiPrincipal.enumEventos.Vista_Prelimiar
                _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.Vista_Previa)
            Case mdiPrincipal.enumEventos.Imprimir
                _Imprimir_VistaPreliminar(NorveLor.Data_Table.enumImprimir.Imprimir)
            Case mdiPrincipal.enumEventos.Buscar
                _Buscar()
        End Select
        vBarra_Herramientas_Configuracion = vBarra_Herramientas._Obtener_Estatus(mdiPrincipal.Barra_Acciones)
        vBarra_Herramientas._Sincronizar_con_Menu(vBarra_Herramientas_Configuracion, vMenus)
    End Sub

#End Region

#Region "Desplazamiento_Registros"

    ''' <summary>
    ''' The four navigation methods do no bounds checks of their own. They rely on the button states
    ''' set here and in _Consultar to keep vId_Indice between 0 and Rows.Count - 1.
    ''' </summary>
    Private Sub _Mover_Registro_al_Inicio()
        'Cambiar los estados de los Botones y mover el registro
        mdiPrincipal.tbR_Inicial.Enabled = False
        mdiPrincipal.tbR_Anterior.Enabled = False

        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice = 0
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub

    Private Sub _Mover_Registro_Anterior()
        'Cambiar los estados de los Botones y mover el registro
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True

        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        ' For example, stepping back from index 1 reaches 0 and disables First and Previous.
        vId_Indice -= 1
        If vId_Indice = 0 Then
            mdiPrincipal.tbR_Inicial.Enabled = False
            mdiPrincipal.tbR_Anterior.Enabled = False
        End If
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub

    Private Sub _Mover_Registro_Siguiente()
        'Cambiar los estados de los Botones y mover el registro
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True

        mdiPrincipal.tbR_Siguiente.Enabled = True
        mdiPrincipal.tbR_Final.Enabled = True

        vId_Indice += 1
        ' With 5 rows, stepping from index 3 to 4 reaches the last row and disables Next and Last.
        If vId_Indice = vRs_Datos.Rows.Count - 1 Then
            mdiPrincipal.tbR_Siguiente.Enabled = False
            mdiPrincipal.tbR_Final.Enabled = False
        End If
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub

    Private Sub _Mover_Registro_al_Final()
        'Cambiar los estados de los Botones y mover el registro
        mdiPrincipal.tbR_Inicial.Enabled = True
        mdiPrincipal.tbR_Anterior.Enabled = True

        mdiPrincipal.tbR_Siguiente.Enabled = False
        mdiPrincipal.tbR_Final.Enabled = False

        vId_Indice = vRs_Datos.Rows.Count - 1
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
    End Sub

#End Region

#Region "Operaciones_de_Datos"

    ''' <summary>
    ''' Switches to create mode. Only Save and Close stay enabled, the type list is narrowed to the
    ''' two editable types, and a provisional id is shown.
    ''' </summary>
    Private Sub _Nuevo()
        Dim _Obj_Datos As NorveLor.Procedimientos

        'Cambiar el estatus del Formulario
        vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nuevo
        vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Nuevo, , "Nuevo usuario")

        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
        mdiPrincipal.tbR_Guardar.Enabled = True : mdiPrincipal.tbR_Cerrar.Enabled = True

        Me.cmdDependencias.Visible = True

        ' Defaults a new user to ACTIVO with today's entry date.
        cboEstatus.SelectedIndex = 0
        txtFecha_Ingreso.Text = Today.ToShortDateString()
        txtFecha_Baja.Text = ""
        ' An empty Tag makes _Guardar ask for password confirmation as soon as any password has
        ' been typed; a password left empty matches the empty Tag and skips the check.
        txtPassword.Tag = ""
        Me.tsModifico.Text = _Usuario.Id_Usuario
        'Configurar los tipos de usuarios
        cboTipos_Usuarios.Items.Clear()
        cboTipos_Usuarios._Valores.Clear()
        cboTipos_Usuarios.Items.Add("RESPONSABLE") : cboTipos_Usuarios._Valores.Add("RESPONSABLE")
        cboTipos_Usuarios.Items.Add("TITULAR") : cboTipos_Usuarios._Valores.Add("TITULAR")

        'Obtener el identificador 
        _Obj_Datos = New NorveLor.Procedimientos
        ' This id is for display only. _Guardar asks for the next folio again just before
        ' inserting, so the stored id is the one current at save time.
        txtId_Usuario.Text = _Obj_Datos._Obtener_Folio_Siguiente(_Conexion, vProcedimiento_Folio_Sig, , , , txtId_Usuario.Mask)
        _Obj_Datos = Nothing

        txtClave_Usuario.Focus()
    End Sub

    ''' <summary>
    ''' Only users of type RESPONSABLE or TITULAR can be edited. A type must be selected, because
    ''' SelectedItem is read directly.
    ''' </summary>
    Private Sub _Modificar()
        Dim vTipo As String

        vTipo = cboTipos_Usuarios.SelectedItem.ToString

        If vTipo = "RESPONSABLE" OrElse vTipo = "TITULAR" Then
            'Cambiar el estatus del Formulario
            vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar
            vControles._Configurar(vLista_Controles, NorveLor.Controles.enumFormulario_Estatus.Modificar, , "Modificar usuario")

            vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)
            mdiPrincipal.tbR_Guardar.Enabled = True : mdiPrincipal.tbR_Cerrar.Enabled = True

            'Cargar los tipos de usuarios
            vTipo = cboTipos_Usuarios.SelectedItem.ToString
            cboTipos_Usuarios.Items.Clear()
            cboTipos_Usuarios._Valores.Clear()
            cboTipos_Usuarios.Items.Add("RESPONSABLE") : cboTipos_Usuarios._Valores.Add("RESPONSABLE")
            cboTipos_Usuarios.Items.Add("TITULAR") : cboTipos_Usuarios._Valores.Add("TITULAR")

            cboTipos_Usuarios.SelectedItem = vTipo

            cmdDependencias.Visible = True

            ' The list holds the passwords decrypted (_Consultar); the box keeps them encrypted while editing.
            txtPassword.Text = txtPassword._Encriptar(txtNick.Text)
            ' Tag keeps the stored password in encrypted form, so _Guardar asks for confirmation
            ' only when the box no longer matches it after editing.
            txtPassword.Tag = txtPassword.Text
            Me.tsModifico.Text = _Usuario.Id_Usuario
            txtClave_Usuario.Focus()
        Else
            MsgBox("Este usuario no se puede modificar en esta versión del sistema", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Me.Text)
        End If

    End Sub

    ''' <summary>
    ''' Saves the record in create or edit mode. A changed password must first be typed again and
    ''' match, then the matching stored procedure is called and the table is reloaded.
    ''' </summary>
    Private Sub _Guardar()
        Dim vGuardar As Boolean
        Dim _Obj_Valida_Password As frmInput_TextBox
        Dim _Procedimiento As String = ""

        ' Moving focus away from txtPassword fires its LostFocus, which re-encrypts the text
        ' before it is compared with Tag and saved.
        txtNombre.Focus()
        vGuardar = False

        If txtPassword.Tag <> txtPassword.Text Then
            _Obj_Valida_Password = New frmInput_TextBox
            _Obj_Valida_Password.Text = "Cat. de Usuarios"
            _Obj_Valida_Password.lblMensaje.Text = "Validación de Contraseña"
            _Obj_Valida_Password.txtValor.PasswordChar = "*"c
            _Obj_Valida_Password.txtValor.TextAlign = HorizontalAlignment.Center
            _Obj_Valida_Password.ShowDialog()

            If _Obj_Valida_Password._Ok Then
                ' The retyped value is encrypted with the same nick argument and compared with the
                ' encrypted box, so the two plain texts must match exactly. If the dialog is
                ' cancelled (_Ok false), nothing is saved and no message is shown.
                If txtPassword.Text = _Obj_Valida_Password.txtValor._Encriptar(txtNick.Text) Then
                    vGuardar = True
                Else
                    MsgBox("La validación de la Contraseña es incorrecta", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Me.Text)
                End If
            End If
        Else
            vGuardar = True
        End If

        If vGuardar = True Then
            If vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Nuevo Then
                _Procedimiento = vProcedimiento_Guardar
                'Obtener el identificador 
                Dim _Obj_Datos As New NorveLor.Procedimientos
                ' The folio is read again right before the insert, replacing the one shown by
                ' _Nuevo.
                txtId_Usuario.Text = _Obj_Datos._Obtener_Folio_Siguiente(_Conexion, vProcedimiento_Folio_Sig, , , , txtId_Usuario.Mask)
                _Obj_Datos = Nothing
            ElseIf vFormulario_Estatus = NorveLor.Controles.enumFormulario_Estatus.Modificar Then
                _Procedimiento = vProcedimiento_Modificar
            End If

            If vControles._Guardar_Datos(_Conexion, _Procedimiento, vLista_Controles) = True Then
                ' Reloading with Buscar makes _Cargar_Datos take the saved id from txtId_Usuario,
                ' and _Consultar then moves to that row in the fresh data.
                _Cargar_Datos(mdiPrincipal.enumEventos.Buscar)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same type restriction as _Modificar. After a successful delete, the reload with
    ''' Eliminar keeps the index in range.
    ''' </summary>
    Private Sub _Eliminar()
        Dim vTipo As String

        vTipo = cboTipos_Usuarios.SelectedItem.ToString

        If vTipo = "RESPONSABLE" OrElse vTipo = "TITULAR" Then
            tsEstatus.Text = "Eliminar usuario"
            If MsgBox("¿Desea eliminar este registro?", CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), Me.Text) = MsgBoxResult.Yes Then
                If vControles._Eliminar_Datos(_Conexion, vProcedimiento_Eliminar, vLista_Controles) = True Then
                    _Cargar_Datos(mdiPrincipal.enumEventos.Eliminar)
                    MsgBox("Registro eliminado", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Me.Text)
                End If
            End If
            tsEstatus.Text = "Consultar"
        Else
            MsgBox("Este usuario no se puede eliminar en esta versión del sistema", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Me.Text)
        End If
    End Sub

    Private Sub _Imprimir_VistaPreliminar(ByVal _Enviar_A As NorveLor.Data_Table.enumImprimir)
        'Filtramos la información en el dataview
        vRs_Datos.DefaultView.RowFilter = "Id_Usuario='" + txtId_Usuario.Text + "'"

        mdlFunciones.__Generar_Reporte(New rptCat_Usuarios, vRs_Datos, Me.Text, , _Enviar_A)

        vRs_Datos.DefaultView.RowFilter = ""
    End Sub

    Private Sub _Buscar()
        ' Seven columns, indices 0 to 6, describe the grid of the search dialog.
        Dim _Columnas(6) As NorveLor.Data_Grid.struc_Estilo_Columna
        Dim vParametros_Busqueda As mdlFunciones.strucGenerar_Busqueda
        Dim vResultado As String

        _Columnas(0).Agregar_Columna("Nombre", "Nombre", True, DataGridViewAutoSizeColumnMode.AllCells, 0)
        _Columnas(1).Agregar_Columna("Paterno", "Ape. Paterno", True, DataGridViewAutoSizeColumnMode.AllCells, 0)
        _Columnas(2).Agregar_Columna("Materno", "Ape. Materno", True, DataGridViewAutoSizeColumnMode.AllCells, 0)
        _Columnas(3).Agregar_Columna("Nick", "Nick", True, DataGridViewAutoSizeColumnMode.AllCells, 0)
        _Columnas(4).Agregar_Columna("Dependencia", "Dependencia", True, DataGridViewAutoSizeColumnMode.AllCells, 0)
        _Columnas(5).Agregar_Columna("Tipo_Usuario", "Tipo de Usuario", True, DataGridViewAutoSizeColumnMode.AllCells, 0)
        _Columnas(6).Agregar_Columna("Estatus", "Estatus", True, DataGridViewAutoSizeColumnMode.AllCells, 0)
        vParametros_Busqueda = New mdlFunciones.strucGenerar_Busqueda
        ' The search runs on the key column with a Like comparison and shows the columns defined
        ' above.
        vParametros_Busqueda._Agregar(vId_Campo, NorveLor.Consultas.enumOperadores_Comparacion.Like, True, True, True, True, _Columnas)

        _Columnas = Nothing

        ' Here __Generar_Reporte returns the chosen id. A Nothing or empty result leaves the
        ' current row as it is.
        vResultado = mdlFunciones.__Generar_Reporte(New rptCat_Usuarios, vRs_Datos, Me.Text, , , vParametros_Busqueda)
        vParametros_Busqueda = Nothing

        If Not IsNothing(vResultado) = True Then
            vId_Valor = vResultado

            If vId_Valor <> "" Then
                _Consultar(mdiPrincipal.enumEventos.Buscar)
            End If
        End If


    End Sub

#End Region

#Region "Procedimientos_Locales"

    ''' <summary>
    ''' Runs once through the aConfiguracion_Inicial event. It registers the menus to keep in step
    ''' and binds each control to its column, then loads the data positioned on the first row. Any
    ''' exception is only shown in a message.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            ' Index 0 is the key, and its order in the list sets what _Guardar_Datos and
            ' _Eliminar_Datos receive.
            vLista_Controles(0).Agregar_Control(txtId_Usuario, True, True, False, "No. de Usuario", "Id_Usuario")  'Siempre es la llave primaria
            vLista_Controles(1).Agregar_Control(txtClave_Usuario, True, True, True, "Clave de Usuario", "Clave_Usuario")
            vLista_Controles(2).Agregar_Control(txtNombre, True, True, True, "Nombre del Usuario", "Nombre")
            vLista_Controles(3).Agregar_Control(txtPaterno, True, False, True, "Apellido Paterno", "Paterno")
            vLista_Controles(4).Agregar_Control(txtMaterno, True, False, True, "Apellido Materno", "Materno")
            vLista_Controles(5).Agregar_Control(txtIniciales, True, False, True, "Iniciales", "Iniciales")
            vLista_Controles(6).Agregar_Control(cboTipos_Usuarios, True, True, True, "Tipo de Usuario", "Tipo_Usuario")
            vLista_Controles(7).Agregar_Control(txtNick, True, True, True, "Nombre de Usuario", "Nick")
            vLista_Controles(8).Agregar_Control(txtPassword, True, True, True, "Contraseña", "Pass")
            vLista_Controles(9).Agregar_Control(cboDependencias, True, True, False, "Dependencia", "Id_Dependencia", "Dependencia")
            vLista_Controles(10).Agregar_Control(txtFecha_Ingreso, True, True, False, "Fecha de Ingreso", "Fecha_Ingreso")
            vLista_Controles(11).Agregar_Control(txtFecha_Baja, True, False, False, "Fecha de Baja", "Fecha_Baja")
            vLista_Controles(12).Agregar_Control(cboEstatus, True, True, True, "Estatus", "Estatus")
            vLista_Controles(13).Agregar_Control(Fotografia, True, False, True, "Fotografia del Usuario", "Foto")
            vLista_Controles(14).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico")

            Call _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Puts the form back in consult mode, enables the toolbar to match the data, picks the row
    ''' index from _Posicion and displays it.
    ''' </summary>
    Private Sub _Consultar(ByVal _Posicion As mdiPrincipal.enumEventos)
        vFormulario_Estatus = 0  'Consultar
        vControles._Configurar(vLista_Controles, 0, , "Consultar")
        vBarra_Herramientas._Aplicar_Enabled(mdiPrincipal.Barra_Acciones, False)

        'Verificar si hay datos para asignar el Indice, si no mandar error al control correspondiente
        If vRs_Datos.Rows.Count = 0 Then
            vId_Indice = -1
            mdiPrincipal.tbR_Nuevo.Enabled = True
            GoTo Siguiente
        Else
            mdiPrincipal.tbR_Nuevo.Enabled = True
            mdiPrincipal.tbR_Modificar.Enabled = True
            mdiPrincipal.tbR_Eliminar.Enabled = True
            mdiPrincipal.tbR_Imprimir.Enabled = True
            mdiPrincipal.tbR_Vista_Previa.Enabled = True
            mdiPrincipal.tbR_Buscar.Enabled = True
        End If

        'Determinamos el desplazamiento a realizar con el control de Datos
        If _Posicion = mdiPrincipal.enumEventos.R_Inicial Then
            vId_Indice = 0
        ElseIf _Posicion = mdiPrincipal.enumEventos.R_Final Then
            vId_Indice = vRs_Datos.Rows.Count - 1
        ElseIf _Posicion = mdiPrincipal.enumEventos.Buscar Then
            vId_Indice = vControles._Mover_Registro_xBusqueda(vRs_Datos, vId_Campo, vId_Valor)
        ElseIf _Posicion = mdiPrincipal.enumEventos.Eliminar Then
            ' For example, deleting the last of 5 rows at index 4 reloads 4 rows, so the index
            ' drops to 3.
            If vId_Indice > vRs_Datos.Rows.Count - 1 Then  'Si es por eliminación validamos que el vId_Indice exista en el data
                vId_Indice -= 1
            End If
        End If

        'Validar si hay mas de un dato en el Resulset para activar los botones de Mover_Registro.
        If vRs_Datos.Rows.Count > 1 Then
            If vId_Indice = 0 Then
                mdiPrincipal.tbR_Inicial.Enabled = False
                mdiPrincipal.tbR_Anterior.Enabled = False
                mdiPrincipal.tbR_Siguiente.Enabled = True
                mdiPrincipal.tbR_Final.Enabled = True
            ElseIf vId_Indice > 0 And vId_Indice < vRs_Datos.Rows.Count - 1 Then
                mdiPrincipal.tbR_Inicial.Enabled = True
                mdiPrincipal.tbR_Anterior.Enabled = True
                mdiPrincipal.tbR_Siguiente.Enabled = True
                mdiPrincipal.tbR_Final.Enabled = True
            ElseIf vId_Indice = vRs_Datos.Rows.Count - 1 Then
                mdiPrincipal.tbR_Inicial.Enabled = True
                mdiPrincipal.tbR_Anterior.Enabled = True
                mdiPrincipal.tbR_Siguiente.Enabled = False
                mdiPrincipal.tbR_Final.Enabled = False
            End If
        End If

Siguiente:
        'Desaparecer el botón de dependencias
        cmdDependencias.Visible = False
        vControles._Mostrar_Datos(vLista_Controles, vRs_Datos, vId_Indice)
        ' For example, a table of 12 rows shows "12 registros".
        tsNo_Registros.Text = CStr(vRs_Datos.Rows.Count) + " registros"
    End Sub

    ''' <summary>
    ''' Rereads every user from the database, decrypts the passwords held in the table, and hands
    ''' over to _Consultar with the given position. On a read error, a message is shown and the form
    ''' stays as it was.
    ''' </summary>
    Private Sub _Cargar_Datos(ByVal _Evento As mdiPrincipal.enumEventos)
        Dim _Obj_Datos As New NorveLor.Procedimientos
        Dim vRow As DataRow
        ' This control is never placed on the form; it serves only to reach _Desencriptar for each
        ' row.
        Dim txtPass As New JaltaRix.TextBox  'Utilizado solo para las contraseñas encriptadas

        _Obj_Datos._Obtener_Datos(vRs_Datos, _Conexion, vProcedimiento_Consultar, , True)

        If _Obj_Datos._Exito = Procedimientos.enumExito._Error Then MsgBox(_Obj_Datos._Mensaje_Error, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, Me.Text) : GoTo Salir

        'Modificar los passwrs (una vez por lectura: _Consultar también se llama sin volver a leer)
        For Each vRow In vRs_Datos.Rows
            ' The encrypted value in column 8 is put into the helper box and replaced with the
            ' result of decrypting it, passing column 7 of the same row as the argument.
            txtPass.Text = vRow.Item(8).ToString
            vRow.Item(8) = txtPass._Desencriptar(vRow.Item(7).ToString)
        Next
        ' Saves the displayed id so that a reload with the Buscar position returns to the same
        ' user.
        vId_Valor = txtId_Usuario.Text

        Call _Consultar(_Evento)

Salir:
        _Obj_Datos = Nothing
    End Sub

#End Region

#Region "Procedimientos_Locales_Validaciones"

    ''' <summary>
    ''' In consult mode, a double click shows the photo in a viewer. In create or edit mode it lets
    ''' the user pick a new JPG.
    ''' </summary>
    Private Sub Fotografia_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fotografia.DoubleClick
        If vFormulario_Estatus = 0 Then
            frmImagenes.PictureBox1.Image = Fotografia.Image
            frmImagenes.ShowDialog()
        Else
            Dim vOpen_Dialog As New OpenFileDialog

            vOpen_Dialog.Filter = "Archivo de Imagen (*.jpg)|*.jpg"
            If vOpen_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The extension is checked on the last three characters in upper case, so
                ' "foto.JPG" and "foto.jpg" both pass.
                If Mid(vOpen_Dialog.FileName, vOpen_Dialog.FileName.Length - 2).ToUpper = "JPG" Then
                    Using _Imagen As Image = Image.FromFile(vOpen_Dialog.FileName)
                        ' Each side must be below 100 pixels: 99x99 is accepted, while 100x80 is
                        ' rejected.
                        If _Imagen.Width < 100 And _Imagen.Height < 100 Then
                            ' The copy into a new Bitmap lets the Using block dispose the image
                            ' loaded from the file, which releases the file.
                            Fotografia.Image = New Bitmap(_Imagen)
                        Else
                            MsgBox("El tamaño máximo de la imagen es de : 100x100 pixeles")
                        End If
                    End Using
                Else
                    MsgBox("El archivo de imagen debe de tener la extensión JPG", MsgBoxStyle.Critical, Me.Text)
                End If
            End If
        End If
    End Sub

    Private Sub txtNick_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNick.KeyDown
    End Sub

    Private Sub txtNick_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNick.KeyPress
        ' Accepts Backspace (8), Enter (13) and codes 33 to 122 ('!' to 'z'). A space (32), '{' to
        ' '~' (123-126) and accented letters are refused with a message.
        If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) < 33 Or Asc(e.KeyChar) > 122) Then
            e.Handled = True
            e = Nothing
            MsgBox("No se permiten caracteres especiales ni acentos", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
    End Sub
    Private Sub txtNick_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNick.TextChanged
        ' The stored password is encrypted with the nick as argument, so changing the nick empties
        ' the password field.
        txtPassword.Text = ""
    End Sub

    ''' <summary>
    ''' While editing, the password is shown decrypted on focus and encrypted again on LostFocus. In
    ''' consult mode the box is left as it is.
    ''' </summary>
    Private Sub txtPassword_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.GotFocus
        If vFormulario_Estatus <> NorveLor.Controles.enumFormulario_Estatus.Consulta Then
            If txtPassword.Text.Trim <> "" Then
                txtPassword.Text = txtPassword._Desencriptar(txtNick.Text)
            End If
        End If
    End Sub

    Private Sub txtPassword_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPassword.KeyPress
        ' Applies the same character rule as txtNick_KeyPress.
        If (Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 13) AndAlso (Asc(e.KeyChar) < 33 Or Asc(e.KeyChar) > 122) Then
            e.Handled = True
            e = Nothing
            MsgBox("No se permiten caracteres especiales ni acentos", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If
    End Sub

    Private Sub txtPassword_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.LostFocus
        If vFormulario_Estatus <> NorveLor.Controles.enumFormulario_Estatus.Consulta Then
            If txtPassword.Text.Trim <> "" Then
                txtPassword.Text = txtPassword._Encriptar(txtNick.Text)
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Lets the user pick a subdependency from a search dialog and replaces the dependency combo
    ''' with a single selected entry.
    ''' </summary>
    Private Sub cmdDependencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDependencias.Click
        Dim _Datos_Dependencias As DataTable
        Dim _Obj_Datos As NorveLor.Procedimientos
        Dim _Obj_Buscar As frmBusquedas_Combos
        Dim vColumnas() As String, vEncabezados() As String

        _Datos_Dependencias = New DataTable
        _Obj_Datos = New NorveLor.Procedimientos
        _Obj_Datos._Obtener_Datos(_Datos_Dependencias, _Conexion, "_Cat_SubDependencias", , True)

        ' If the read fails, the method jumps to the cleanup below and the combo is left
        ' unchanged.
        If _Obj_Datos._Exito = Procedimientos.enumExito._Error Then MsgBox(_Obj_Datos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text) : GoTo Salir

        _Obj_Buscar = New frmBusquedas_Combos
        vColumnas = {"Id_subDependencia", "Num_subDependencia", "subDependencia"}
        vEncabezados = {"", "Num.", "subDependencia"}

        ' Ids of zero or below are excluded; ToTable passes the dialog a separate copy that holds
        ' only the filtered rows.
        _Datos_Dependencias.DefaultView.RowFilter = "Id_subDependencia>0"
        _Obj_Buscar._Configurar("DEPENDENCIAS", _
                                    _Datos_Dependencias.DefaultView.ToTable, _
                                    vColumnas, vEncabezados, "Dependencia", 600, 500, 100)

        _Obj_Buscar.ShowDialog()
        If _Obj_Buscar._Ok = True Then
            cboDependencias.Items.Clear()
            cboDependencias._Valores.Clear()

            cboDependencias.Items.Add(vEncabezados(2))
            cboDependencias._Valores.Add(vEncabezados(0))
            cboDependencias.SelectedIndex = 0
        End If

        ' The dialog is closed and disposed on every path that opened it, whether or not a choice
        ' was made.
        _Obj_Buscar.Close()
        _Obj_Buscar.Dispose()
        _Obj_Buscar = Nothing

Salir:
        _Datos_Dependencias.Dispose()
        _Datos_Dependencias = Nothing
        _Obj_Datos = Nothing
    End Sub
End Class
