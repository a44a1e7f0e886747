' Main MDI window that, on creation, hides and disables its action toolbar, hides the listed
' record, catalog, project, report, tool, configuration and help menu items and tabs, and deletes
' a fixed-name shortcut from the user's desktop. Nothing in this class shows those items again. On
' closing it closes, disposes and clears the shared _Conexion object declared elsewhere.
Partial Public Class mdiPrincipal
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        Dim _Ejecutar As String

        Dim _Barra As New NorveLor.Barra_Herramientas
        ' Passing False twice leaves the action toolbar both hidden and disabled when the window
        ' first appears.
        _Barra._Aplicar_Visible_Enabled(Barra_Acciones, False, False)
        _Barra = Nothing

        ' Record editing and navigation entries start hidden.
        mnuR_Nuevo.Visible = False
        mnuR_Modificar.Visible = False
        mnuR_Guardar.Visible = False
        mnuR_Eliminar.Visible = False
        mnuR_Imprimir.Visible = False
        mnuR_Vista_Previa.Visible = False
        mnuR_Autorizar.Visible = False
        mnuR_Inicializar.Visible = False
        mnuR_Cancelar.Visible = False
        mnuR_Cerrar.Visible = False
        mnuR_Inicial.Visible = False
        mnuR_Anterior.Visible = False
        mnuR_Siguiente.Visible = False
        mnuR_Final.Visible = False
        mnuR_Buscar.Visible = False

        '*** MENU CATALOGOS
        mnuP_Catalogos.Visible = False
        mnuCat_Usuarios.Visible = False
        mnuCat_Programas.Visible = False
        mnuCat_DES_EDU.Visible = False
        mnuCat_Dependencias.Visible = False
        mnuCat_Capitulos.Visible = False
        mnuCat_Fuentes_Financiamiento.Visible = False
        mnuCat_Funciones.Visible = False

        '*** MENU PROYECTOS
        mnuVision_Estrategica_PA_2010.Visible = False
        mnuVision_Estrategica_PDI_2018.Visible = False
        mnuCat_Proveedores.Visible = False
        tbProyectos.Visible = False
        tbSeguimiento_Evaluacion.Visible = False

        mnuP_Reportes.Visible = False
        mnuS_Proyecto.Visible = False
        mnuS_Resumen.Visible = False
        mnuResumen_ControlProyectos.Visible = False
        mnuResumen_Exportacion.Visible = False
        mnuS_Concentrados.Visible = False

        '*** MENU HERAMIENTAS
        mnuP_Herramientas.Visible = False
        mnuCambiar_Dependencia.Visible = False
        mnuHer_ProyectosEliminados.Visible = False
        mnuHer_Respaldar_Sistema.Visible = False

        '*** MENU CONFIGURACIONES
        mnuP_Configuraciones.Visible = False
        mnuConfig_Firmas_Correo.Visible = False
        mnuConfig_Asuntos_Correos.Visible = False

        '*** MENU AYUDA
        mnuAyuda__AcercaDe.Visible = False

        ' DesktopDirectory gives the current user's physical desktop folder, and the Exists check
        ' means a missing shortcut causes no error.
        _Ejecutar = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) + "\TELRELIN POA v5.5.13.lnk"
        If System.IO.File.Exists(_Ejecutar) Then
            System.IO.File.Delete(_Ejecutar)
        End If
    End Sub

    Private Sub mdiPrincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The Nothing check skips cleanup when no connection was created, and only an open
        ' connection is closed before it is disposed.
        If Not (IsNothing(_Conexion)) Then
            If _Conexion.State = ConnectionState.Open Then _Conexion.Close()
            _Conexion.Dispose()
            _Conexion = Nothing
        End If
    End Sub
End Class
