Partial Class mdiPrincipal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mdiPrincipal))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.mnuP_Archivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Nuevo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Modificar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSeparador01 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuR_Guardar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Eliminar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSeparador02 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuR_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Vista_Previa = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSeparador03 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuR_Cobrar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Autorizar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Inicializar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Cancelar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSeparador04 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSalir = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP_Edicion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Buscar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuR_Inicial = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Anterior = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Siguiente = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuR_Final = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuR_Cerrar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP_Catalogos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Usuarios = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCat_Programas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Subprogramas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Capitulos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Fuentes_Financiamiento = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Funciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVision_Estrategica_PA_2010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVision_Estrategica_PDI_2018 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_DES_EDU = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Dependencias = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCat_Proveedores = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Regiones = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCat_Colonias = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuP_Reportes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCiclo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuS_Proyecto = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRPT_Proyecto_Completo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRPT_Proyecto_Planteamiento = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRPT_Proyecto_Desglose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRPT_Proyecto_ResumenCodigos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRPT_Proyecto_ResumenPartidas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRPT_Proyecto_MemoriasCalculo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuS_Resumen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResumen_Presupuestos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResumen_Tecnico = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResumen_ControlProyectos = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuResumen_Exportacion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuS_Concentrados = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRPT_Concentrado_DepenFinanProy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRPT_Concentrado_FinanDepenProy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP_Herramientas = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCambiar_Dependencia = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHer_Cambiar_Password = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHer_ProyectosEliminados = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHer_Reconectar_BD = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHer_Respaldar_Sistema = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP_Configuraciones = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuConfig_Firmas_Correo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConfig_Asuntos_Correos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuP_Ayuda = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAyuda_Contenido = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAyuda__AcercaDe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbSeparador04 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBarra_Estatus = New System.Windows.Forms.StatusStrip()
        Me.tsVersion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsUsuario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsGestion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsExtra = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsSucursal = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensajes = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsCiclo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbR_Cancelar = New System.Windows.Forms.ToolStripButton()
        Me.Barra_Acciones = New System.Windows.Forms.ToolStrip()
        Me.tbR_Inicial = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Anterior = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Siguiente = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Final = New System.Windows.Forms.ToolStripButton()
        Me.tbSeparador01 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbR_Buscar = New System.Windows.Forms.ToolStripButton()
        Me.tbSeparador02 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbR_Nuevo = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Modificar = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Guardar = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Eliminar = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Cerrar = New System.Windows.Forms.ToolStripButton()
        Me.tbSeparador03 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbR_Imprimir = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Vista_Previa = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Cobrar = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Autorizar = New System.Windows.Forms.ToolStripButton()
        Me.tbR_Inicializar = New System.Windows.Forms.ToolStripButton()
        Me.Barra_Lateral = New System.Windows.Forms.ToolStrip()
        Me.tbProyectos = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbSeguimiento_Evaluacion = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip.SuspendLayout()
        Me.mnuBarra_Estatus.SuspendLayout()
        Me.Barra_Acciones.SuspendLayout()
        Me.Barra_Lateral.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuP_Archivo, Me.mnuP_Edicion, Me.mnuP_Catalogos, Me.mnuP_Reportes, Me.mnuP_Herramientas, Me.mnuP_Configuraciones, Me.mnuP_Ayuda})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(928, 25)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuP_Archivo
        '
        Me.mnuP_Archivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuR_Nuevo, Me.mnuR_Modificar, Me.mnuSeparador01, Me.mnuR_Guardar, Me.mnuR_Eliminar, Me.mnuSeparador02, Me.mnuR_Imprimir, Me.mnuR_Vista_Previa, Me.mnuSeparador03, Me.mnuR_Cobrar, Me.mnuR_Autorizar, Me.mnuR_Inicializar, Me.mnuR_Cancelar, Me.mnuSeparador04, Me.mnuSalir})
        Me.mnuP_Archivo.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.mnuP_Archivo.Name = "mnuP_Archivo"
        Me.mnuP_Archivo.Size = New System.Drawing.Size(63, 21)
        Me.mnuP_Archivo.Text = "&Archivo"
        '
        'mnuR_Nuevo
        '
        Me.mnuR_Nuevo.Image = CType(resources.GetObject("mnuR_Nuevo.Image"), System.Drawing.Image)
        Me.mnuR_Nuevo.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuR_Nuevo.Name = "mnuR_Nuevo"
        Me.mnuR_Nuevo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuR_Nuevo.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Nuevo.Text = "&Nuevo"
        '
        'mnuR_Modificar
        '
        Me.mnuR_Modificar.Image = CType(resources.GetObject("mnuR_Modificar.Image"), System.Drawing.Image)
        Me.mnuR_Modificar.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuR_Modificar.Name = "mnuR_Modificar"
        Me.mnuR_Modificar.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuR_Modificar.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Modificar.Text = "&Modificar"
        '
        'mnuSeparador01
        '
        Me.mnuSeparador01.Name = "mnuSeparador01"
        Me.mnuSeparador01.Size = New System.Drawing.Size(185, 6)
        '
        'mnuR_Guardar
        '
        Me.mnuR_Guardar.Image = CType(resources.GetObject("mnuR_Guardar.Image"), System.Drawing.Image)
        Me.mnuR_Guardar.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuR_Guardar.Name = "mnuR_Guardar"
        Me.mnuR_Guardar.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.mnuR_Guardar.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Guardar.Text = "&Guardar"
        '
        'mnuR_Eliminar
        '
        Me.mnuR_Eliminar.Image = My.Resources.Resources.Eliminar_16
        Me.mnuR_Eliminar.Name = "mnuR_Eliminar"
        Me.mnuR_Eliminar.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuR_Eliminar.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Eliminar.Text = "&Eliminar"
        '
        'mnuSeparador02
        '
        Me.mnuSeparador02.Name = "mnuSeparador02"
        Me.mnuSeparador02.Size = New System.Drawing.Size(185, 6)
        '
        'mnuR_Imprimir
        '
        Me.mnuR_Imprimir.Image = CType(resources.GetObject("mnuR_Imprimir.Image"), System.Drawing.Image)
        Me.mnuR_Imprimir.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuR_Imprimir.Name = "mnuR_Imprimir"
        Me.mnuR_Imprimir.ShortcutKeyDisplayString = ""
        Me.mnuR_Imprimir.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuR_Imprimir.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Imprimir.Text = "&Imprimir"
        '
        'mnuR_Vista_Previa
        '
        Me.mnuR_Vista_Previa.Image = CType(resources.GetObject("mnuR_Vista_Previa.Image"), System.Drawing.Image)
        Me.mnuR_Vista_Previa.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuR_Vista_Previa.Name = "mnuR_Vista_Previa"
        Me.mnuR_Vista_Previa.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuR_Vista_Previa.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Vista_Previa.Text = "&Vista previa"
        '
        'mnuSeparador03
        '
        Me.mnuSeparador03.Name = "mnuSeparador03"
        Me.mnuSeparador03.Size = New System.Drawing.Size(185, 6)
        '
        'mnuR_Cobrar
        '
        Me.mnuR_Cobrar.Image = My.Resources.Resources.Recargar_16
        Me.mnuR_Cobrar.Name = "mnuR_Cobrar"
        Me.mnuR_Cobrar.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Cobrar.Text = "&Recargar"
        '
        'mnuR_Autorizar
        '
        Me.mnuR_Autorizar.Image = My.Resources.Resources.Autorizar_16
        Me.mnuR_Autorizar.Name = "mnuR_Autorizar"
        Me.mnuR_Autorizar.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Autorizar.Text = "&Autorizar"
        '
        'mnuR_Inicializar
        '
        Me.mnuR_Inicializar.Image = My.Resources.Resources.Inicializar_16
        Me.mnuR_Inicializar.Name = "mnuR_Inicializar"
        Me.mnuR_Inicializar.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Inicializar.Text = "&Inicializar"
        '
        'mnuR_Cancelar
        '
        Me.mnuR_Cancelar.Image = My.Resources.Resources.Cancelar_16
        Me.mnuR_Cancelar.Name = "mnuR_Cancelar"
        Me.mnuR_Cancelar.Size = New System.Drawing.Size(188, 22)
        Me.mnuR_Cancelar.Text = "&Cancelar"
        '
        'mnuSeparador04
        '
        Me.mnuSeparador04.Name = "mnuSeparador04"
        Me.mnuSeparador04.Size = New System.Drawing.Size(185, 6)
        '
        'mnuSalir
        '
        Me.mnuSalir.Name = "mnuSalir"
        Me.mnuSalir.Size = New System.Drawing.Size(188, 22)
        Me.mnuSalir.Text = "&Salir"
        '
        'mnuP_Edicion
        '
        Me.mnuP_Edicion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuR_Buscar, Me.ToolStripMenuItem2, Me.mnuR_Inicial, Me.mnuR_Anterior, Me.mnuR_Siguiente, Me.mnuR_Final, Me.ToolStripMenuItem3, Me.mnuR_Cerrar})
        Me.mnuP_Edicion.Name = "mnuP_Edicion"
        Me.mnuP_Edicion.Size = New System.Drawing.Size(54, 21)
        Me.mnuP_Edicion.Text = "&Editar"
        '
        'mnuR_Buscar
        '
        Me.mnuR_Buscar.Image = My.Resources.Resources.Lupa_16
        Me.mnuR_Buscar.Name = "mnuR_Buscar"
        Me.mnuR_Buscar.Size = New System.Drawing.Size(204, 22)
        Me.mnuR_Buscar.Text = "Buscar"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(201, 6)
        '
        'mnuR_Inicial
        '
        Me.mnuR_Inicial.Image = My.Resources.Resources.R_Inicio_16
        Me.mnuR_Inicial.Name = "mnuR_Inicial"
        Me.mnuR_Inicial.Size = New System.Drawing.Size(204, 22)
        Me.mnuR_Inicial.Text = "Ir al registro inicial"
        '
        'mnuR_Anterior
        '
        Me.mnuR_Anterior.Image = My.Resources.Resources.R_Anterior_16
        Me.mnuR_Anterior.Name = "mnuR_Anterior"
        Me.mnuR_Anterior.Size = New System.Drawing.Size(204, 22)
        Me.mnuR_Anterior.Text = "Ir al registro anterior"
        '
        'mnuR_Siguiente
        '
        Me.mnuR_Siguiente.Image = My.Resources.Resources.R_Siguiente_16
        Me.mnuR_Siguiente.Name = "mnuR_Siguiente"
        Me.mnuR_Siguiente.Size = New System.Drawing.Size(204, 22)
        Me.mnuR_Siguiente.Text = "Ir al registro siguiente"
        '
        'mnuR_Final
        '
        Me.mnuR_Final.Image = My.Resources.Resources.R_Final_16
        Me.mnuR_Final.Name = "mnuR_Final"
        Me.mnuR_Final.Size = New System.Drawing.Size(204, 22)
        Me.mnuR_Final.Text = "Ir al registro final"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(201, 6)
        '
        'mnuR_Cerrar
        '
        Me.mnuR_Cerrar.Name = "mnuR_Cerrar"
        Me.mnuR_Cerrar.Size = New System.Drawing.Size(204, 22)
        Me.mnuR_Cerrar.Text = "Cerrar ventana"
        '
        'mnuP_Catalogos
        '
        Me.mnuP_Catalogos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCat_Usuarios, Me.ToolStripMenuItem4, Me.mnuCat_Programas, Me.mnuCat_Subprogramas, Me.mnuCat_Capitulos, Me.mnuCat_Fuentes_Financiamiento, Me.mnuCat_Funciones, Me.mnuVision_Estrategica_PA_2010, Me.mnuVision_Estrategica_PDI_2018, Me.mnuCat_DES_EDU, Me.mnuCat_Dependencias, Me.ToolStripMenuItem8, Me.ToolStripMenuItem6, Me.mnuCat_Proveedores, Me.mnuCat_Regiones, Me.mnuCat_Colonias, Me.ToolStripMenuItem11})
        Me.mnuP_Catalogos.Name = "mnuP_Catalogos"
        Me.mnuP_Catalogos.Size = New System.Drawing.Size(79, 21)
        Me.mnuP_Catalogos.Text = "Catálogos"
        '
        'mnuCat_Usuarios
        '
        Me.mnuCat_Usuarios.Image = My.Resources.Resources.Usuarios_16
        Me.mnuCat_Usuarios.Name = "mnuCat_Usuarios"
        Me.mnuCat_Usuarios.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Usuarios.Text = "&Usuarios"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(398, 6)
        '
        'mnuCat_Programas
        '
        Me.mnuCat_Programas.Name = "mnuCat_Programas"
        Me.mnuCat_Programas.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Programas.Text = "Programas"
        '
        'mnuCat_Subprogramas
        '
        Me.mnuCat_Subprogramas.Name = "mnuCat_Subprogramas"
        Me.mnuCat_Subprogramas.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Subprogramas.Text = "Subprogramas"
        '
        'mnuCat_Capitulos
        '
        Me.mnuCat_Capitulos.Name = "mnuCat_Capitulos"
        Me.mnuCat_Capitulos.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Capitulos.Text = "Capítulos y partidas"
        '
        'mnuCat_Fuentes_Financiamiento
        '
        Me.mnuCat_Fuentes_Financiamiento.Name = "mnuCat_Fuentes_Financiamiento"
        Me.mnuCat_Fuentes_Financiamiento.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Fuentes_Financiamiento.Text = "Fuentes de financiamiento"
        '
        'mnuCat_Funciones
        '
        Me.mnuCat_Funciones.Name = "mnuCat_Funciones"
        Me.mnuCat_Funciones.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Funciones.Text = "Funciones y políticas institucionales (xxx)"
        '
        'mnuVision_Estrategica_PA_2010
        '
        Me.mnuVision_Estrategica_PA_2010.Name = "mnuVision_Estrategica_PA_2010"
        Me.mnuVision_Estrategica_PA_2010.Size = New System.Drawing.Size(401, 22)
        Me.mnuVision_Estrategica_PA_2010.Text = "Visión estratégica PA xxxx-xxxx"
        '
        'mnuVision_Estrategica_PDI_2018
        '
        Me.mnuVision_Estrategica_PDI_2018.Name = "mnuVision_Estrategica_PDI_2018"
        Me.mnuVision_Estrategica_PDI_2018.Size = New System.Drawing.Size(401, 22)
        Me.mnuVision_Estrategica_PDI_2018.Text = "Visión estratégica PDI xxxx"
        '
        'mnuCat_DES_EDU
        '
        Me.mnuCat_DES_EDU.Name = "mnuCat_DES_EDU"
        Me.mnuCat_DES_EDU.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_DES_EDU.Text = "Dependencias de Educación Superior (DES)"
        '
        'mnuCat_Dependencias
        '
        Me.mnuCat_Dependencias.Name = "mnuCat_Dependencias"
        Me.mnuCat_Dependencias.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Dependencias.Text = "Dependencias (Unidades educativas o DEP académicas)"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(398, 6)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(398, 6)
        '
        'mnuCat_Proveedores
        '
        Me.mnuCat_Proveedores.Name = "mnuCat_Proveedores"
        Me.mnuCat_Proveedores.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Proveedores.Text = "Proveedores"
        '
        'mnuCat_Regiones
        '
        Me.mnuCat_Regiones.Name = "mnuCat_Regiones"
        Me.mnuCat_Regiones.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Regiones.Text = "Regiones, municipios y localidades"
        '
        'mnuCat_Colonias
        '
        Me.mnuCat_Colonias.Name = "mnuCat_Colonias"
        Me.mnuCat_Colonias.Size = New System.Drawing.Size(401, 22)
        Me.mnuCat_Colonias.Text = "Colonias"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(398, 6)
        '
        'mnuP_Reportes
        '
        Me.mnuP_Reportes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCiclo, Me.ToolStripMenuItem9, Me.mnuS_Proyecto, Me.ToolStripMenuItem13, Me.mnuS_Resumen, Me.mnuS_Concentrados})
        Me.mnuP_Reportes.Name = "mnuP_Reportes"
        Me.mnuP_Reportes.Size = New System.Drawing.Size(73, 21)
        Me.mnuP_Reportes.Text = "Reportes"
        '
        'mnuCiclo
        '
        Me.mnuCiclo.Name = "mnuCiclo"
        Me.mnuCiclo.Size = New System.Drawing.Size(178, 22)
        Me.mnuCiclo.Text = "Ciclo de consulta:"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(175, 6)
        '
        'mnuS_Proyecto
        '
        Me.mnuS_Proyecto.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRPT_Proyecto_Completo, Me.ToolStripMenuItem10, Me.mnuRPT_Proyecto_Planteamiento, Me.mnuRPT_Proyecto_Desglose, Me.mnuRPT_Proyecto_ResumenCodigos, Me.mnuRPT_Proyecto_ResumenPartidas, Me.mnuRPT_Proyecto_MemoriasCalculo})
        Me.mnuS_Proyecto.Name = "mnuS_Proyecto"
        Me.mnuS_Proyecto.Size = New System.Drawing.Size(178, 22)
        Me.mnuS_Proyecto.Text = "Proyecto"
        '
        'mnuRPT_Proyecto_Completo
        '
        Me.mnuRPT_Proyecto_Completo.Name = "mnuRPT_Proyecto_Completo"
        Me.mnuRPT_Proyecto_Completo.Size = New System.Drawing.Size(295, 22)
        Me.mnuRPT_Proyecto_Completo.Text = "Proyecto completo"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(292, 6)
        '
        'mnuRPT_Proyecto_Planteamiento
        '
        Me.mnuRPT_Proyecto_Planteamiento.Name = "mnuRPT_Proyecto_Planteamiento"
        Me.mnuRPT_Proyecto_Planteamiento.Size = New System.Drawing.Size(295, 22)
        Me.mnuRPT_Proyecto_Planteamiento.Text = "Planteamiento del proyecto"
        '
        'mnuRPT_Proyecto_Desglose
        '
        Me.mnuRPT_Proyecto_Desglose.Name = "mnuRPT_Proyecto_Desglose"
        Me.mnuRPT_Proyecto_Desglose.Size = New System.Drawing.Size(295, 22)
        Me.mnuRPT_Proyecto_Desglose.Text = "Desglose programático-presupuestal"
        '
        'mnuRPT_Proyecto_ResumenCodigos
        '
        Me.mnuRPT_Proyecto_ResumenCodigos.Name = "mnuRPT_Proyecto_ResumenCodigos"
        Me.mnuRPT_Proyecto_ResumenCodigos.Size = New System.Drawing.Size(295, 22)
        Me.mnuRPT_Proyecto_ResumenCodigos.Text = "Resumen por códigos programáticos"
        '
        'mnuRPT_Proyecto_ResumenPartidas
        '
        Me.mnuRPT_Proyecto_ResumenPartidas.Name = "mnuRPT_Proyecto_ResumenPartidas"
        Me.mnuRPT_Proyecto_ResumenPartidas.Size = New System.Drawing.Size(295, 22)
        Me.mnuRPT_Proyecto_ResumenPartidas.Text = "Resumen por partidas"
        '
        'mnuRPT_Proyecto_MemoriasCalculo
        '
        Me.mnuRPT_Proyecto_MemoriasCalculo.Name = "mnuRPT_Proyecto_MemoriasCalculo"
        Me.mnuRPT_Proyecto_MemoriasCalculo.Size = New System.Drawing.Size(295, 22)
        Me.mnuRPT_Proyecto_MemoriasCalculo.Text = "Memorias de cálculo"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(175, 6)
        '
        'mnuS_Resumen
        '
        Me.mnuS_Resumen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuResumen_Presupuestos, Me.mnuResumen_Tecnico, Me.mnuResumen_ControlProyectos, Me.ToolStripMenuItem14, Me.mnuResumen_Exportacion})
        Me.mnuS_Resumen.Name = "mnuS_Resumen"
        Me.mnuS_Resumen.Size = New System.Drawing.Size(178, 22)
        Me.mnuS_Resumen.Text = "Resumen"
        '
        'mnuResumen_Presupuestos
        '
        Me.mnuResumen_Presupuestos.Name = "mnuResumen_Presupuestos"
        Me.mnuResumen_Presupuestos.Size = New System.Drawing.Size(307, 22)
        Me.mnuResumen_Presupuestos.Text = "Resumen presupuestal"
        '
        'mnuResumen_Tecnico
        '
        Me.mnuResumen_Tecnico.Enabled = False
        Me.mnuResumen_Tecnico.Name = "mnuResumen_Tecnico"
        Me.mnuResumen_Tecnico.Size = New System.Drawing.Size(307, 22)
        Me.mnuResumen_Tecnico.Text = "Resumen técnico"
        '
        'mnuResumen_ControlProyectos
        '
        Me.mnuResumen_ControlProyectos.Name = "mnuResumen_ControlProyectos"
        Me.mnuResumen_ControlProyectos.Size = New System.Drawing.Size(307, 22)
        Me.mnuResumen_ControlProyectos.Text = "Control de proyectos"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(304, 6)
        '
        'mnuResumen_Exportacion
        '
        Me.mnuResumen_Exportacion.Name = "mnuResumen_Exportacion"
        Me.mnuResumen_Exportacion.Size = New System.Drawing.Size(307, 22)
        Me.mnuResumen_Exportacion.Text = "Exportación de códigos presupuestales"
        '
        'mnuS_Concentrados
        '
        Me.mnuS_Concentrados.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRPT_Concentrado_DepenFinanProy, Me.mnuRPT_Concentrado_FinanDepenProy})
        Me.mnuS_Concentrados.Name = "mnuS_Concentrados"
        Me.mnuS_Concentrados.Size = New System.Drawing.Size(178, 22)
        Me.mnuS_Concentrados.Text = "Ocultar"
        '
        'mnuRPT_Concentrado_DepenFinanProy
        '
        Me.mnuRPT_Concentrado_DepenFinanProy.Name = "mnuRPT_Concentrado_DepenFinanProy"
        Me.mnuRPT_Concentrado_DepenFinanProy.Size = New System.Drawing.Size(394, 22)
        Me.mnuRPT_Concentrado_DepenFinanProy.Text = "Proyectos por dependencia y fuente de financiamiento"
        '
        'mnuRPT_Concentrado_FinanDepenProy
        '
        Me.mnuRPT_Concentrado_FinanDepenProy.Name = "mnuRPT_Concentrado_FinanDepenProy"
        Me.mnuRPT_Concentrado_FinanDepenProy.Size = New System.Drawing.Size(394, 22)
        Me.mnuRPT_Concentrado_FinanDepenProy.Text = "Proyectos por fuente de financiamiento y dependencia"
        '
        'mnuP_Herramientas
        '
        Me.mnuP_Herramientas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCambiar_Dependencia, Me.mnuHer_Cambiar_Password, Me.mnuHer_ProyectosEliminados, Me.ToolStripMenuItem7, Me.mnuHer_Reconectar_BD, Me.mnuHer_Respaldar_Sistema})
        Me.mnuP_Herramientas.Name = "mnuP_Herramientas"
        Me.mnuP_Herramientas.Size = New System.Drawing.Size(98, 21)
        Me.mnuP_Herramientas.Text = "&Herramientas"
        '
        'mnuCambiar_Dependencia
        '
        Me.mnuCambiar_Dependencia.Image = My.Resources.Resources.Casa_16
        Me.mnuCambiar_Dependencia.Name = "mnuCambiar_Dependencia"
        Me.mnuCambiar_Dependencia.Size = New System.Drawing.Size(224, 22)
        Me.mnuCambiar_Dependencia.Text = "Cambiar de Dependencia"
        '
        'mnuHer_Cambiar_Password
        '
        Me.mnuHer_Cambiar_Password.Image = My.Resources.Resources.Llave2_16
        Me.mnuHer_Cambiar_Password.Name = "mnuHer_Cambiar_Password"
        Me.mnuHer_Cambiar_Password.Size = New System.Drawing.Size(224, 22)
        Me.mnuHer_Cambiar_Password.Text = "Cambiar contraseña"
        '
        'mnuHer_ProyectosEliminados
        '
        Me.mnuHer_ProyectosEliminados.Name = "mnuHer_ProyectosEliminados"
        Me.mnuHer_ProyectosEliminados.Size = New System.Drawing.Size(224, 22)
        Me.mnuHer_ProyectosEliminados.Text = "Proyectos eliminados"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(221, 6)
        '
        'mnuHer_Reconectar_BD
        '
        Me.mnuHer_Reconectar_BD.Name = "mnuHer_Reconectar_BD"
        Me.mnuHer_Reconectar_BD.Size = New System.Drawing.Size(224, 22)
        Me.mnuHer_Reconectar_BD.Text = "Reconectar Sistema"
        '
        'mnuHer_Respaldar_Sistema
        '
        Me.mnuHer_Respaldar_Sistema.Image = My.Resources.Resources.Autorizar_16
        Me.mnuHer_Respaldar_Sistema.Name = "mnuHer_Respaldar_Sistema"
        Me.mnuHer_Respaldar_Sistema.Size = New System.Drawing.Size(224, 22)
        Me.mnuHer_Respaldar_Sistema.Text = "Respaldar sistema"
        '
        'mnuP_Configuraciones
        '
        Me.mnuP_Configuraciones.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem12, Me.mnuConfig_Firmas_Correo, Me.mnuConfig_Asuntos_Correos})
        Me.mnuP_Configuraciones.Name = "mnuP_Configuraciones"
        Me.mnuP_Configuraciones.Size = New System.Drawing.Size(114, 21)
        Me.mnuP_Configuraciones.Text = "Configuraciones"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(199, 6)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(199, 6)
        '
        'mnuConfig_Firmas_Correo
        '
        Me.mnuConfig_Firmas_Correo.Name = "mnuConfig_Firmas_Correo"
        Me.mnuConfig_Firmas_Correo.Size = New System.Drawing.Size(202, 22)
        Me.mnuConfig_Firmas_Correo.Text = "Firmas, Correo"
        '
        'mnuConfig_Asuntos_Correos
        '
        Me.mnuConfig_Asuntos_Correos.Name = "mnuConfig_Asuntos_Correos"
        Me.mnuConfig_Asuntos_Correos.Size = New System.Drawing.Size(202, 22)
        Me.mnuConfig_Asuntos_Correos.Text = "Asuntos para correos"
        '
        'mnuP_Ayuda
        '
        Me.mnuP_Ayuda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAyuda_Contenido, Me.ToolStripSeparator8, Me.mnuAyuda__AcercaDe, Me.ToolStripMenuItem1})
        Me.mnuP_Ayuda.Name = "mnuP_Ayuda"
        Me.mnuP_Ayuda.Size = New System.Drawing.Size(56, 21)
        Me.mnuP_Ayuda.Text = "Ay&uda"
        '
        'mnuAyuda_Contenido
        '
        Me.mnuAyuda_Contenido.Image = CType(resources.GetObject("mnuAyuda_Contenido.Image"), System.Drawing.Image)
        Me.mnuAyuda_Contenido.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuAyuda_Contenido.Name = "mnuAyuda_Contenido"
        Me.mnuAyuda_Contenido.Size = New System.Drawing.Size(143, 22)
        Me.mnuAyuda_Contenido.Text = "&Contenido"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(140, 6)
        '
        'mnuAyuda__AcercaDe
        '
        Me.mnuAyuda__AcercaDe.Name = "mnuAyuda__AcercaDe"
        Me.mnuAyuda__AcercaDe.Size = New System.Drawing.Size(143, 22)
        Me.mnuAyuda__AcercaDe.Text = "&Acerca de..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(140, 6)
        '
        'tbSeparador04
        '
        Me.tbSeparador04.Name = "tbSeparador04"
        Me.tbSeparador04.Size = New System.Drawing.Size(6, 52)
        Me.tbSeparador04.Tag = "x"
        '
        'mnuBarra_Estatus
        '
        Me.mnuBarra_Estatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsVersion, Me.tsUsuario, Me.tsGestion, Me.tsExtra, Me.tsSucursal, Me.tsMensajes, Me.tsCiclo})
        Me.mnuBarra_Estatus.Location = New System.Drawing.Point(0, 482)
        Me.mnuBarra_Estatus.Name = "mnuBarra_Estatus"
        Me.mnuBarra_Estatus.Size = New System.Drawing.Size(928, 25)
        Me.mnuBarra_Estatus.TabIndex = 7
        Me.mnuBarra_Estatus.Text = "StatusStrip"
        '
        'tsVersion
        '
        Me.tsVersion.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsVersion.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedInner
        Me.tsVersion.Image = My.Resources.Resources.Autorizar_16
        Me.tsVersion.Name = "tsVersion"
        Me.tsVersion.Size = New System.Drawing.Size(66, 20)
        Me.tsVersion.Text = "Versión"
        '
        'tsUsuario
        '
        Me.tsUsuario.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsUsuario.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.tsUsuario.Image = My.Resources.Resources.Usuario_16
        Me.tsUsuario.Name = "tsUsuario"
        Me.tsUsuario.Size = New System.Drawing.Size(67, 20)
        Me.tsUsuario.Text = "Usuario"
        '
        'tsGestion
        '
        Me.tsGestion.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsGestion.BorderStyle = System.Windows.Forms.Border3DStyle.RaisedOuter
        Me.tsGestion.Image = My.Resources.Resources.Llave2_16
        Me.tsGestion.Name = "tsGestion"
        Me.tsGestion.Size = New System.Drawing.Size(67, 20)
        Me.tsGestion.Text = "Gestion"
        '
        'tsExtra
        '
        Me.tsExtra.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.tsExtra.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsExtra.Name = "tsExtra"
        Me.tsExtra.Size = New System.Drawing.Size(659, 20)
        Me.tsExtra.Spring = True
        '
        'tsSucursal
        '
        Me.tsSucursal.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsSucursal.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.tsSucursal.Image = My.Resources.Resources.Casa_16
        Me.tsSucursal.Name = "tsSucursal"
        Me.tsSucursal.Size = New System.Drawing.Size(71, 20)
        Me.tsSucursal.Text = "Sucursal"
        Me.tsSucursal.Visible = False
        '
        'tsMensajes
        '
        Me.tsMensajes.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsMensajes.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tsMensajes.Image = My.Resources.Resources.Mensaje_16
        Me.tsMensajes.Name = "tsMensajes"
        Me.tsMensajes.Size = New System.Drawing.Size(76, 20)
        Me.tsMensajes.Text = "Mensajes"
        Me.tsMensajes.Visible = False
        '
        'tsCiclo
        '
        Me.tsCiclo.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tsCiclo.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tsCiclo.Image = My.Resources.Resources.Autorizar_16
        Me.tsCiclo.Name = "tsCiclo"
        Me.tsCiclo.Size = New System.Drawing.Size(54, 20)
        Me.tsCiclo.Text = "Ciclo"
        '
        'tbR_Cancelar
        '
        Me.tbR_Cancelar.Image = My.Resources.Resources.Cancelar_32
        Me.tbR_Cancelar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Cancelar.Name = "tbR_Cancelar"
        Me.tbR_Cancelar.Size = New System.Drawing.Size(55, 49)
        Me.tbR_Cancelar.Tag = "mnuP_Archivo"
        Me.tbR_Cancelar.Text = "Cancelar"
        Me.tbR_Cancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Cancelar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Barra_Acciones
        '
        Me.Barra_Acciones.AutoSize = False
        Me.Barra_Acciones.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Barra_Acciones.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Acciones.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.Barra_Acciones.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbR_Inicial, Me.tbR_Anterior, Me.tbR_Siguiente, Me.tbR_Final, Me.tbSeparador01, Me.tbR_Buscar, Me.tbSeparador02, Me.tbR_Nuevo, Me.tbR_Modificar, Me.tbR_Guardar, Me.tbR_Eliminar, Me.tbR_Cerrar, Me.tbSeparador03, Me.tbR_Imprimir, Me.tbR_Vista_Previa, Me.tbSeparador04, Me.tbR_Cobrar, Me.tbR_Autorizar, Me.tbR_Inicializar, Me.tbR_Cancelar})
        Me.Barra_Acciones.Location = New System.Drawing.Point(0, 25)
        Me.Barra_Acciones.Name = "Barra_Acciones"
        Me.Barra_Acciones.Size = New System.Drawing.Size(928, 52)
        Me.Barra_Acciones.TabIndex = 10
        Me.Barra_Acciones.Text = "Barra de botones de acciones"
        '
        'tbR_Inicial
        '
        Me.tbR_Inicial.Image = My.Resources.Resources.R_Inicio_32
        Me.tbR_Inicial.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Inicial.Name = "tbR_Inicial"
        Me.tbR_Inicial.Size = New System.Drawing.Size(39, 49)
        Me.tbR_Inicial.Tag = "mnuP_Edicion"
        Me.tbR_Inicial.Text = "Inicio"
        Me.tbR_Inicial.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Inicial.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Anterior
        '
        Me.tbR_Anterior.Image = My.Resources.Resources.R_Anterior_32
        Me.tbR_Anterior.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Anterior.Name = "tbR_Anterior"
        Me.tbR_Anterior.Size = New System.Drawing.Size(53, 49)
        Me.tbR_Anterior.Tag = "mnuP_Edicion"
        Me.tbR_Anterior.Text = "Anterior"
        Me.tbR_Anterior.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Anterior.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Siguiente
        '
        Me.tbR_Siguiente.Image = My.Resources.Resources.R_Siguiente_32
        Me.tbR_Siguiente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Siguiente.Name = "tbR_Siguiente"
        Me.tbR_Siguiente.Size = New System.Drawing.Size(60, 49)
        Me.tbR_Siguiente.Tag = "mnuP_Edicion"
        Me.tbR_Siguiente.Text = "Siguiente"
        Me.tbR_Siguiente.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Siguiente.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Final
        '
        Me.tbR_Final.Image = My.Resources.Resources.R_Final_32
        Me.tbR_Final.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Final.Name = "tbR_Final"
        Me.tbR_Final.Size = New System.Drawing.Size(36, 49)
        Me.tbR_Final.Tag = "mnuP_Edicion"
        Me.tbR_Final.Text = "Final"
        Me.tbR_Final.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Final.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbSeparador01
        '
        Me.tbSeparador01.Name = "tbSeparador01"
        Me.tbSeparador01.Size = New System.Drawing.Size(6, 52)
        Me.tbSeparador01.Tag = "x"
        '
        'tbR_Buscar
        '
        Me.tbR_Buscar.Image = My.Resources.Resources.Lupa2_32
        Me.tbR_Buscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Buscar.Name = "tbR_Buscar"
        Me.tbR_Buscar.Size = New System.Drawing.Size(45, 49)
        Me.tbR_Buscar.Tag = "mnuP_Edicion"
        Me.tbR_Buscar.Text = "Buscar"
        Me.tbR_Buscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Buscar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbSeparador02
        '
        Me.tbSeparador02.Name = "tbSeparador02"
        Me.tbSeparador02.Size = New System.Drawing.Size(6, 52)
        Me.tbSeparador02.Tag = "x"
        '
        'tbR_Nuevo
        '
        Me.tbR_Nuevo.Image = My.Resources.Resources.Nuevo_32
        Me.tbR_Nuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Nuevo.Name = "tbR_Nuevo"
        Me.tbR_Nuevo.Size = New System.Drawing.Size(44, 49)
        Me.tbR_Nuevo.Tag = "mnuP_Archivo"
        Me.tbR_Nuevo.Text = "Nuevo"
        Me.tbR_Nuevo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Nuevo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Modificar
        '
        Me.tbR_Modificar.Image = My.Resources.Resources.Modificar1_32
        Me.tbR_Modificar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Modificar.Name = "tbR_Modificar"
        Me.tbR_Modificar.Size = New System.Drawing.Size(60, 49)
        Me.tbR_Modificar.Tag = "mnuP_Archivo"
        Me.tbR_Modificar.Text = "Modificar"
        Me.tbR_Modificar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Modificar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Guardar
        '
        Me.tbR_Guardar.Image = My.Resources.Resources.Guardar_32
        Me.tbR_Guardar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Guardar.Name = "tbR_Guardar"
        Me.tbR_Guardar.Size = New System.Drawing.Size(53, 49)
        Me.tbR_Guardar.Tag = "mnuP_Archivo"
        Me.tbR_Guardar.Text = "Guardar"
        Me.tbR_Guardar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Guardar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Eliminar
        '
        Me.tbR_Eliminar.Image = My.Resources.Resources.Eliminar_32
        Me.tbR_Eliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Eliminar.Name = "tbR_Eliminar"
        Me.tbR_Eliminar.Size = New System.Drawing.Size(52, 49)
        Me.tbR_Eliminar.Tag = "mnuP_Archivo"
        Me.tbR_Eliminar.Text = "Eliminar"
        Me.tbR_Eliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Eliminar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Cerrar
        '
        Me.tbR_Cerrar.Image = My.Resources.Resources.Deshacer_32
        Me.tbR_Cerrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Cerrar.Name = "tbR_Cerrar"
        Me.tbR_Cerrar.Size = New System.Drawing.Size(42, 49)
        Me.tbR_Cerrar.Tag = "mnuP_Edicion"
        Me.tbR_Cerrar.Text = "Cerrar"
        Me.tbR_Cerrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Cerrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbSeparador03
        '
        Me.tbSeparador03.Name = "tbSeparador03"
        Me.tbSeparador03.Size = New System.Drawing.Size(6, 52)
        Me.tbSeparador03.Tag = "x"
        '
        'tbR_Imprimir
        '
        Me.tbR_Imprimir.Image = My.Resources.Resources.Imprimir1_32
        Me.tbR_Imprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Imprimir.Name = "tbR_Imprimir"
        Me.tbR_Imprimir.Size = New System.Drawing.Size(53, 49)
        Me.tbR_Imprimir.Tag = "mnuP_Archivo"
        Me.tbR_Imprimir.Text = "Imprimir"
        Me.tbR_Imprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Imprimir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Vista_Previa
        '
        Me.tbR_Vista_Previa.Image = My.Resources.Resources.Vista_Preliminar_32
        Me.tbR_Vista_Previa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Vista_Previa.Name = "tbR_Vista_Previa"
        Me.tbR_Vista_Previa.Size = New System.Drawing.Size(69, 49)
        Me.tbR_Vista_Previa.Tag = "mnuP_Archivo"
        Me.tbR_Vista_Previa.Text = "Vista Previa"
        Me.tbR_Vista_Previa.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Vista_Previa.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Cobrar
        '
        Me.tbR_Cobrar.Image = My.Resources.Resources.Recargar_32
        Me.tbR_Cobrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Cobrar.Name = "tbR_Cobrar"
        Me.tbR_Cobrar.Size = New System.Drawing.Size(56, 49)
        Me.tbR_Cobrar.Tag = "mnuP_Archivo"
        Me.tbR_Cobrar.Text = "Recargar"
        Me.tbR_Cobrar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Cobrar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Autorizar
        '
        Me.tbR_Autorizar.Image = My.Resources.Resources.Terminar_32
        Me.tbR_Autorizar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Autorizar.Name = "tbR_Autorizar"
        Me.tbR_Autorizar.Size = New System.Drawing.Size(58, 49)
        Me.tbR_Autorizar.Tag = "mnuP_Archivo"
        Me.tbR_Autorizar.Text = "Autorizar"
        Me.tbR_Autorizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Autorizar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tbR_Inicializar
        '
        Me.tbR_Inicializar.Image = My.Resources.Resources.Inicializar_32
        Me.tbR_Inicializar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbR_Inicializar.Name = "tbR_Inicializar"
        Me.tbR_Inicializar.Size = New System.Drawing.Size(59, 49)
        Me.tbR_Inicializar.Tag = "mnuP_Archivo"
        Me.tbR_Inicializar.Text = "Inicializar"
        Me.tbR_Inicializar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbR_Inicializar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Barra_Lateral
        '
        Me.Barra_Lateral.Dock = System.Windows.Forms.DockStyle.Right
        Me.Barra_Lateral.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barra_Lateral.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.Barra_Lateral.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbProyectos, Me.ToolStripSeparator1, Me.tbSeguimiento_Evaluacion})
        Me.Barra_Lateral.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.Barra_Lateral.Location = New System.Drawing.Point(851, 77)
        Me.Barra_Lateral.Name = "Barra_Lateral"
        Me.Barra_Lateral.Size = New System.Drawing.Size(77, 405)
        Me.Barra_Lateral.TabIndex = 12
        Me.Barra_Lateral.Text = "Barra de botones de acciones"
        '
        'tbProyectos
        '
        Me.tbProyectos.Image = My.Resources.Resources.Defragmentar_48
        Me.tbProyectos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbProyectos.Name = "tbProyectos"
        Me.tbProyectos.Size = New System.Drawing.Size(74, 65)
        Me.tbProyectos.Tag = ""
        Me.tbProyectos.Text = "Proyectos"
        Me.tbProyectos.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbProyectos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(74, 6)
        Me.ToolStripSeparator1.Tag = "x"
        '
        'tbSeguimiento_Evaluacion
        '
        Me.tbSeguimiento_Evaluacion.Image = My.Resources.Resources.Apuntes_48
        Me.tbSeguimiento_Evaluacion.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbSeguimiento_Evaluacion.Name = "tbSeguimiento_Evaluacion"
        Me.tbSeguimiento_Evaluacion.Size = New System.Drawing.Size(74, 65)
        Me.tbSeguimiento_Evaluacion.Tag = ""
        Me.tbSeguimiento_Evaluacion.Text = "Seguimiento"
        Me.tbSeguimiento_Evaluacion.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tbSeguimiento_Evaluacion.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'mdiPrincipal
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.Fondo
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(928, 507)
        Me.Controls.Add(Me.Barra_Lateral)
        Me.Controls.Add(Me.Barra_Acciones)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.mnuBarra_Estatus)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "mdiPrincipal"
        Me.Text = "Linkers Principal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.mnuBarra_Estatus.ResumeLayout(False)
        Me.mnuBarra_Estatus.PerformLayout()
        Me.Barra_Acciones.ResumeLayout(False)
        Me.Barra_Acciones.PerformLayout()
        Me.Barra_Lateral.ResumeLayout(False)
        Me.Barra_Lateral.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
