<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mdiPrincipal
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

    Friend WithEvents mnuP_Ayuda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAyuda_Contenido As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAyuda__AcercaDe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents tsVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuBarra_Estatus As System.Windows.Forms.StatusStrip
    Friend WithEvents mnuR_Vista_Previa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Imprimir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparador02 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSalir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparador03 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuR_Nuevo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuP_Archivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Modificar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparador01 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuR_Guardar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuP_Edicion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbSeparador04 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuP_Herramientas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbR_Cancelar As System.Windows.Forms.ToolStripButton
    Friend WithEvents Barra_Acciones As System.Windows.Forms.ToolStrip
    Friend WithEvents tbR_Inicial As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Anterior As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Siguiente As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Final As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Buscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Nuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Guardar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Eliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Cerrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Vista_Previa As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Cobrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Autorizar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbR_Inicializar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbSeparador02 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbSeparador01 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbSeparador03 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuP_Catalogos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Eliminar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Autorizar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Inicializar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Cancelar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparador04 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuR_Cerrar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Inicial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Anterior As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Siguiente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Final As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHer_Cambiar_Password As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHer_Respaldar_Sistema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSucursal As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tbR_Modificar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsGestion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuR_Buscar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCat_Usuarios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Barra_Lateral As System.Windows.Forms.ToolStrip
    Friend WithEvents tbSeguimiento_Evaluacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsExtra As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHer_Reconectar_BD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuP_Configuraciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCat_Capitulos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCat_Dependencias As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCat_Programas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCat_Fuentes_Financiamiento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCat_Funciones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuP_Reportes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbProyectos As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuVision_Estrategica_PA_2010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVision_Estrategica_PDI_2018 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuS_Proyecto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRPT_Proyecto_Completo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRPT_Proyecto_Planteamiento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRPT_Proyecto_Desglose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRPT_Proyecto_ResumenCodigos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRPT_Proyecto_MemoriasCalculo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCat_Proveedores As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuS_Concentrados As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRPT_Concentrado_DepenFinanProy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRPT_Concentrado_FinanDepenProy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCat_DES_EDU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCat_Regiones As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCat_Colonias As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCambiar_Dependencia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuConfig_Firmas_Correo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConfig_Asuntos_Correos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuS_Resumen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResumen_Exportacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCat_Subprogramas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResumen_Presupuestos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuResumen_Tecnico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResumen_ControlProyectos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCiclo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuR_Cobrar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCiclo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuRPT_Proyecto_ResumenPartidas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHer_ProyectosEliminados As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsUsuario As System.Windows.Forms.ToolStripStatusLabel
End Class
