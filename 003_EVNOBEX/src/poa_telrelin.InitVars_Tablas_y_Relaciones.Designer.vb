Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAyuda = CType(MyBase.Tables("Ayuda"),AyudaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyuda) Is Nothing) Then
                Me.tableAyuda.InitVars
            End If
        End If
        Me.tableCat_Beneficiarios = CType(MyBase.Tables("Cat_Beneficiarios"),Cat_BeneficiariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Beneficiarios) Is Nothing) Then
                Me.tableCat_Beneficiarios.InitVars
            End If
        End If
        Me.tableCat_Capitulos = CType(MyBase.Tables("Cat_Capitulos"),Cat_CapitulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Capitulos) Is Nothing) Then
                Me.tableCat_Capitulos.InitVars
            End If
        End If
        Me.tableCat_Colonias = CType(MyBase.Tables("Cat_Colonias"),Cat_ColoniasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Colonias) Is Nothing) Then
                Me.tableCat_Colonias.InitVars
            End If
        End If
        Me.tableCat_Dependencias = CType(MyBase.Tables("Cat_Dependencias"),Cat_DependenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Dependencias) Is Nothing) Then
                Me.tableCat_Dependencias.InitVars
            End If
        End If
        Me.tableCat_Dependencias_Funciones = CType(MyBase.Tables("Cat_Dependencias_Funciones"),Cat_Dependencias_FuncionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Dependencias_Funciones) Is Nothing) Then
                Me.tableCat_Dependencias_Funciones.InitVars
            End If
        End If
        Me.tableCat_Dependencias_Subprogramas = CType(MyBase.Tables("Cat_Dependencias_Subprogramas"),Cat_Dependencias_SubprogramasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Dependencias_Subprogramas) Is Nothing) Then
                Me.tableCat_Dependencias_Subprogramas.InitVars
            End If
        End If
        Me.tableCat_DES_EDU = CType(MyBase.Tables("Cat_DES_EDU"),Cat_DES_EDUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_DES_EDU) Is Nothing) Then
                Me.tableCat_DES_EDU.InitVars
            End If
        End If
        Me.tableCat_Fuentes = CType(MyBase.Tables("Cat_Fuentes"),Cat_FuentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Fuentes) Is Nothing) Then
                Me.tableCat_Fuentes.InitVars
            End If
        End If
        Me.tableCat_Funciones = CType(MyBase.Tables("Cat_Funciones"),Cat_FuncionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Funciones) Is Nothing) Then
                Me.tableCat_Funciones.InitVars
            End If
        End If
        Me.tableCat_Gestiones = CType(MyBase.Tables("Cat_Gestiones"),Cat_GestionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Gestiones) Is Nothing) Then
                Me.tableCat_Gestiones.InitVars
            End If
        End If
        Me.tablecat_indicadores = CType(MyBase.Tables("cat_indicadores"),cat_indicadoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecat_indicadores) Is Nothing) Then
                Me.tablecat_indicadores.InitVars
            End If
        End If
        Me.tableCat_Localidades = CType(MyBase.Tables("Cat_Localidades"),Cat_LocalidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Localidades) Is Nothing) Then
                Me.tableCat_Localidades.InitVars
            End If
        End If
        Me.tableCat_Medidas = CType(MyBase.Tables("Cat_Medidas"),Cat_MedidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Medidas) Is Nothing) Then
                Me.tableCat_Medidas.InitVars
            End If
        End If
        Me.tableCat_Municipios = CType(MyBase.Tables("Cat_Municipios"),Cat_MunicipiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Municipios) Is Nothing) Then
                Me.tableCat_Municipios.InitVars
            End If
        End If
        Me.tableCat_Partidas = CType(MyBase.Tables("Cat_Partidas"),Cat_PartidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Partidas) Is Nothing) Then
                Me.tableCat_Partidas.InitVars
            End If
        End If
        Me.tableCat_Politicas_Institucionales = CType(MyBase.Tables("Cat_Politicas_Institucionales"),Cat_Politicas_InstitucionalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Politicas_Institucionales) Is Nothing) Then
                Me.tableCat_Politicas_Institucionales.InitVars
            End If
        End If
        Me.tableCat_Programas = CType(MyBase.Tables("Cat_Programas"),Cat_ProgramasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Programas) Is Nothing) Then
                Me.tableCat_Programas.InitVars
            End If
        End If
        Me.tableCat_Proveedores = CType(MyBase.Tables("Cat_Proveedores"),Cat_ProveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Proveedores) Is Nothing) Then
                Me.tableCat_Proveedores.InitVars
            End If
        End If
        Me.tableCat_Proyectos = CType(MyBase.Tables("Cat_Proyectos"),Cat_ProyectosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Proyectos) Is Nothing) Then
                Me.tableCat_Proyectos.InitVars
            End If
        End If
        Me.tableCat_Regiones = CType(MyBase.Tables("Cat_Regiones"),Cat_RegionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Regiones) Is Nothing) Then
                Me.tableCat_Regiones.InitVars
            End If
        End If
        Me.tableCat_Subdependencias = CType(MyBase.Tables("Cat_Subdependencias"),Cat_SubdependenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Subdependencias) Is Nothing) Then
                Me.tableCat_Subdependencias.InitVars
            End If
        End If
        Me.tableCat_Subfuentes = CType(MyBase.Tables("Cat_Subfuentes"),Cat_SubfuentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Subfuentes) Is Nothing) Then
                Me.tableCat_Subfuentes.InitVars
            End If
        End If
        Me.tableCat_Subfuentes_Partidas = CType(MyBase.Tables("Cat_Subfuentes_Partidas"),Cat_Subfuentes_PartidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Subfuentes_Partidas) Is Nothing) Then
                Me.tableCat_Subfuentes_Partidas.InitVars
            End If
        End If
        Me.tableCat_Subprogramas = CType(MyBase.Tables("Cat_Subprogramas"),Cat_SubprogramasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Subprogramas) Is Nothing) Then
                Me.tableCat_Subprogramas.InitVars
            End If
        End If
        Me.tableCat_Sucursales = CType(MyBase.Tables("Cat_Sucursales"),Cat_SucursalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Sucursales) Is Nothing) Then
                Me.tableCat_Sucursales.InitVars
            End If
        End If
        Me.tableCat_Tipos_Usuarios = CType(MyBase.Tables("Cat_Tipos_Usuarios"),Cat_Tipos_UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Tipos_Usuarios) Is Nothing) Then
                Me.tableCat_Tipos_Usuarios.InitVars
            End If
        End If
        Me.tableCat_Usuarios = CType(MyBase.Tables("Cat_Usuarios"),Cat_UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_Usuarios) Is Nothing) Then
                Me.tableCat_Usuarios.InitVars
            End If
        End If
        Me.tableConfiguraciones = CType(MyBase.Tables("Configuraciones"),ConfiguracionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfiguraciones) Is Nothing) Then
                Me.tableConfiguraciones.InitVars
            End If
        End If
        Me.tableCorreos = CType(MyBase.Tables("Correos"),CorreosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCorreos) Is Nothing) Then
                Me.tableCorreos.InitVars
            End If
        End If
        Me.tableCorreosAsuntos = CType(MyBase.Tables("CorreosAsuntos"),CorreosAsuntosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCorreosAsuntos) Is Nothing) Then
                Me.tableCorreosAsuntos.InitVars
            End If
        End If
        Me.tableCorreosAsuntos_Detalle = CType(MyBase.Tables("CorreosAsuntos_Detalle"),CorreosAsuntos_DetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCorreosAsuntos_Detalle) Is Nothing) Then
                Me.tableCorreosAsuntos_Detalle.InitVars
            End If
        End If
        Me.tableEmpresa = CType(MyBase.Tables("Empresa"),EmpresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpresa) Is Nothing) Then
                Me.tableEmpresa.InitVars
            End If
        End If
        Me.tableProyectos = CType(MyBase.Tables("Proyectos"),ProyectosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos) Is Nothing) Then
                Me.tableProyectos.InitVars
            End If
        End If
        Me.tableProyectos_Actividades = CType(MyBase.Tables("Proyectos_Actividades"),Proyectos_ActividadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Actividades) Is Nothing) Then
                Me.tableProyectos_Actividades.InitVars
            End If
        End If
        Me.tableProyectos_Adjuntos = CType(MyBase.Tables("Proyectos_Adjuntos"),Proyectos_AdjuntosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Adjuntos) Is Nothing) Then
                Me.tableProyectos_Adjuntos.InitVars
            End If
        End If
        Me.tableProyectos_Beneficiarios = CType(MyBase.Tables("Proyectos_Beneficiarios"),Proyectos_BeneficiariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Beneficiarios) Is Nothing) Then
                Me.tableProyectos_Beneficiarios.InitVars
            End If
        End If
        Me.tableProyectos_Memorias = CType(MyBase.Tables("Proyectos_Memorias"),Proyectos_MemoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Memorias) Is Nothing) Then
                Me.tableProyectos_Memorias.InitVars
            End If
        End If
        Me.tableProyectos_Memorias_Detalle = CType(MyBase.Tables("Proyectos_Memorias_Detalle"),Proyectos_Memorias_DetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Memorias_Detalle) Is Nothing) Then
                Me.tableProyectos_Memorias_Detalle.InitVars
            End If
        End If
        Me.tableProyectos_Metas = CType(MyBase.Tables("Proyectos_Metas"),Proyectos_MetasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Metas) Is Nothing) Then
                Me.tableProyectos_Metas.InitVars
            End If
        End If
        Me.tableProyectos_ObjetivosEspecificos = CType(MyBase.Tables("Proyectos_ObjetivosEspecificos"),Proyectos_ObjetivosEspecificosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_ObjetivosEspecificos) Is Nothing) Then
                Me.tableProyectos_ObjetivosEspecificos.InitVars
            End If
        End If
        Me.tableProyectos_PA_2010 = CType(MyBase.Tables("Proyectos_PA_2010"),Proyectos_PA_2010DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_PA_2010) Is Nothing) Then
                Me.tableProyectos_PA_2010.InitVars
            End If
        End If
        Me.tableProyectos_Partidas = CType(MyBase.Tables("Proyectos_Partidas"),Proyectos_PartidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Partidas) Is Nothing) Then
                Me.tableProyectos_Partidas.InitVars
            End If
        End If
        Me.tableProyectos_PDI_2018_Objetivos = CType(MyBase.Tables("Proyectos_PDI_2018_Objetivos"),Proyectos_PDI_2018_ObjetivosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_PDI_2018_Objetivos) Is Nothing) Then
                Me.tableProyectos_PDI_2018_Objetivos.InitVars
            End If
        End If
        Me.tableProyectos_PDI_2018_Politicas = CType(MyBase.Tables("Proyectos_PDI_2018_Politicas"),Proyectos_PDI_2018_PoliticasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_PDI_2018_Politicas) Is Nothing) Then
                Me.tableProyectos_PDI_2018_Politicas.InitVars
            End If
        End If
        Me.tableProyectos_Regiones = CType(MyBase.Tables("Proyectos_Regiones"),Proyectos_RegionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Regiones) Is Nothing) Then
                Me.tableProyectos_Regiones.InitVars
            End If
        End If
        Me.tableProyectos_Subfuentes = CType(MyBase.Tables("Proyectos_Subfuentes"),Proyectos_SubfuentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProyectos_Subfuentes) Is Nothing) Then
                Me.tableProyectos_Subfuentes.InitVars
            End If
        End If
        Me.tablesysdiagrams = CType(MyBase.Tables("sysdiagrams"),sysdiagramsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysdiagrams) Is Nothing) Then
                Me.tablesysdiagrams.InitVars
            End If
        End If
        Me.tableVision_Estrategica_PA = CType(MyBase.Tables("Vision_Estrategica_PA"),Vision_Estrategica_PADataTable)
        If (initTable = true) Then
            If (Not (Me.tableVision_Estrategica_PA) Is Nothing) Then
                Me.tableVision_Estrategica_PA.InitVars
            End If
        End If
        Me.tableVision_Estrategica_PA_Linea = CType(MyBase.Tables("Vision_Estrategica_PA_Linea"),Vision_Estrategica_PA_LineaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVision_Estrategica_PA_Linea) Is Nothing) Then
                Me.tableVision_Estrategica_PA_Linea.InitVars
            End If
        End If
        Me.tableVision_Estrategica_PA_Reto = CType(MyBase.Tables("Vision_Estrategica_PA_Reto"),Vision_Estrategica_PA_RetoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVision_Estrategica_PA_Reto) Is Nothing) Then
                Me.tableVision_Estrategica_PA_Reto.InitVars
            End If
        End If
        Me.tableVision_Estrategica_PA_Subprograma = CType(MyBase.Tables("Vision_Estrategica_PA_Subprograma"),Vision_Estrategica_PA_SubprogramaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVision_Estrategica_PA_Subprograma) Is Nothing) Then
                Me.tableVision_Estrategica_PA_Subprograma.InitVars
            End If
        End If
        Me.tableVision_Estrategica_PDI = CType(MyBase.Tables("Vision_Estrategica_PDI"),Vision_Estrategica_PDIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVision_Estrategica_PDI) Is Nothing) Then
                Me.tableVision_Estrategica_PDI.InitVars
            End If
        End If
        Me.tableVision_Estrategica_PDI_Objetivos = CType(MyBase.Tables("Vision_Estrategica_PDI_Objetivos"),Vision_Estrategica_PDI_ObjetivosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVision_Estrategica_PDI_Objetivos) Is Nothing) Then
                Me.tableVision_Estrategica_PDI_Objetivos.InitVars
            End If
        End If
        Me.tableVision_Estrategica_PDI_Retos = CType(MyBase.Tables("Vision_Estrategica_PDI_Retos"),Vision_Estrategica_PDI_RetosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVision_Estrategica_PDI_Retos) Is Nothing) Then
                Me.tableVision_Estrategica_PDI_Retos.InitVars
            End If
        End If
        Me.tablevsAyuda = CType(MyBase.Tables("vsAyuda"),vsAyudaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsAyuda) Is Nothing) Then
                Me.tablevsAyuda.InitVars
            End If
        End If
        Me.tablevsCat_Beneficiarios = CType(MyBase.Tables("vsCat_Beneficiarios"),vsCat_BeneficiariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Beneficiarios) Is Nothing) Then
                Me.tablevsCat_Beneficiarios.InitVars
            End If
        End If
        Me.tablevsCat_Capitulos = CType(MyBase.Tables("vsCat_Capitulos"),vsCat_CapitulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Capitulos) Is Nothing) Then
                Me.tablevsCat_Capitulos.InitVars
            End If
        End If
        Me.tablevsCat_Colonias = CType(MyBase.Tables("vsCat_Colonias"),vsCat_ColoniasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Colonias) Is Nothing) Then
                Me.tablevsCat_Colonias.InitVars
            End If
        End If
        Me.tablevsCat_Dependencias = CType(MyBase.Tables("vsCat_Dependencias"),vsCat_DependenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Dependencias) Is Nothing) Then
                Me.tablevsCat_Dependencias.InitVars
            End If
        End If
        Me.tablevsCat_DES_EDU = CType(MyBase.Tables("vsCat_DES_EDU"),vsCat_DES_EDUDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_DES_EDU) Is Nothing) Then
                Me.tablevsCat_DES_EDU.InitVars
            End If
        End If
        Me.tablevsCat_Fuentes = CType(MyBase.Tables("vsCat_Fuentes"),vsCat_FuentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Fuentes) Is Nothing) Then
                Me.tablevsCat_Fuentes.InitVars
            End If
        End If
        Me.tablevsCat_Funciones = CType(MyBase.Tables("vsCat_Funciones"),vsCat_FuncionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Funciones) Is Nothing) Then
                Me.tablevsCat_Funciones.InitVars
            End If
        End If
        Me.tablevsCat_Localidades = CType(MyBase.Tables("vsCat_Localidades"),vsCat_LocalidadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Localidades) Is Nothing) Then
                Me.tablevsCat_Localidades.InitVars
            End If
        End If
        Me.tablevsCat_Medidas = CType(MyBase.Tables("vsCat_Medidas"),vsCat_MedidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Medidas) Is Nothing) Then
                Me.tablevsCat_Medidas.InitVars
            End If
        End If
        Me.tablevsCat_Municipios = CType(MyBase.Tables("vsCat_Municipios"),vsCat_MunicipiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Municipios) Is Nothing) Then
                Me.tablevsCat_Municipios.InitVars
            End If
        End If
        Me.tablevsCat_Partidas = CType(MyBase.Tables("vsCat_Partidas"),vsCat_PartidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Partidas) Is Nothing) Then
                Me.tablevsCat_Partidas.InitVars
            End If
        End If
        Me.tablevsCat_Politicas_Institucionales = CType(MyBase.Tables("vsCat_Politicas_Institucionales"),vsCat_Politicas_InstitucionalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Politicas_Institucionales) Is Nothing) Then
                Me.tablevsCat_Politicas_Institucionales.InitVars
            End If
        End If
        Me.tablevsCat_Programas = CType(MyBase.Tables("vsCat_Programas"),vsCat_ProgramasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Programas) Is Nothing) Then
                Me.tablevsCat_Programas.InitVars
            End If
        End If
        Me.tablevsCat_Proveedores = CType(MyBase.Tables("vsCat_Proveedores"),vsCat_ProveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Proveedores) Is Nothing) Then
                Me.tablevsCat_Proveedores.InitVars
            End If
        End If
        Me.tablevsCat_Proyectos = CType(MyBase.Tables("vsCat_Proyectos"),vsCat_ProyectosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Proyectos) Is Nothing) Then
                Me.tablevsCat_Proyectos.InitVars
            End If
        End If
        Me.tablevsCat_Regiones = CType(MyBase.Tables("vsCat_Regiones"),vsCat_RegionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Regiones) Is Nothing) Then
                Me.tablevsCat_Regiones.InitVars
            End If
        End If
        Me.tablevsCat_Subdependencias = CType(MyBase.Tables("vsCat_Subdependencias"),vsCat_SubdependenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Subdependencias) Is Nothing) Then
                Me.tablevsCat_Subdependencias.InitVars
            End If
        End If
        Me.tablevsCat_Subfuentes = CType(MyBase.Tables("vsCat_Subfuentes"),vsCat_SubfuentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Subfuentes) Is Nothing) Then
                Me.tablevsCat_Subfuentes.InitVars
            End If
        End If
        Me.tablevsCat_Subprogramas = CType(MyBase.Tables("vsCat_Subprogramas"),vsCat_SubprogramasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Subprogramas) Is Nothing) Then
                Me.tablevsCat_Subprogramas.InitVars
            End If
        End If
        Me.tablevsCat_Sucursales = CType(MyBase.Tables("vsCat_Sucursales"),vsCat_SucursalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Sucursales) Is Nothing) Then
                Me.tablevsCat_Sucursales.InitVars
            End If
        End If
        Me.tablevsCat_Tipos_Usuarios = CType(MyBase.Tables("vsCat_Tipos_Usuarios"),vsCat_Tipos_UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Tipos_Usuarios) Is Nothing) Then
                Me.tablevsCat_Tipos_Usuarios.InitVars
            End If
        End If
        Me.tablevsCat_Usuarios = CType(MyBase.Tables("vsCat_Usuarios"),vsCat_UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsCat_Usuarios) Is Nothing) Then
                Me.tablevsCat_Usuarios.InitVars
            End If
        End If
        Me.tablevsConfiguraciones = CType(MyBase.Tables("vsConfiguraciones"),vsConfiguracionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsConfiguraciones) Is Nothing) Then
                Me.tablevsConfiguraciones.InitVars
            End If
        End If
        Me.tablevsEmpresa = CType(MyBase.Tables("vsEmpresa"),vsEmpresaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsEmpresa) Is Nothing) Then
                Me.tablevsEmpresa.InitVars
            End If
        End If
        Me.tablevsExportacion_Presupuestos = CType(MyBase.Tables("vsExportacion_Presupuestos"),vsExportacion_PresupuestosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsExportacion_Presupuestos) Is Nothing) Then
                Me.tablevsExportacion_Presupuestos.InitVars
            End If
        End If
        Me.tablevsProyectos = CType(MyBase.Tables("vsProyectos"),vsProyectosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos) Is Nothing) Then
                Me.tablevsProyectos.InitVars
            End If
        End If
        Me.tablevsProyectos_Actividades = CType(MyBase.Tables("vsProyectos_Actividades"),vsProyectos_ActividadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Actividades) Is Nothing) Then
                Me.tablevsProyectos_Actividades.InitVars
            End If
        End If
        Me.tablevsProyectos_Adjuntos = CType(MyBase.Tables("vsProyectos_Adjuntos"),vsProyectos_AdjuntosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Adjuntos) Is Nothing) Then
                Me.tablevsProyectos_Adjuntos.InitVars
            End If
        End If
        Me.tablevsProyectos_Beneficiarios = CType(MyBase.Tables("vsProyectos_Beneficiarios"),vsProyectos_BeneficiariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Beneficiarios) Is Nothing) Then
                Me.tablevsProyectos_Beneficiarios.InitVars
            End If
        End If
        Me.tablevsProyectos_Concentrados = CType(MyBase.Tables("vsProyectos_Concentrados"),vsProyectos_ConcentradosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Concentrados) Is Nothing) Then
                Me.tablevsProyectos_Concentrados.InitVars
            End If
        End If
        Me.tablevsProyectos_conLineasAccion = CType(MyBase.Tables("vsProyectos_conLineasAccion"),vsProyectos_conLineasAccionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_conLineasAccion) Is Nothing) Then
                Me.tablevsProyectos_conLineasAccion.InitVars
            End If
        End If
        Me.tablevsProyectos_conPartidas = CType(MyBase.Tables("vsProyectos_conPartidas"),vsProyectos_conPartidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_conPartidas) Is Nothing) Then
                Me.tablevsProyectos_conPartidas.InitVars
            End If
        End If
        Me.tablevsProyectos_Control = CType(MyBase.Tables("vsProyectos_Control"),vsProyectos_ControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Control) Is Nothing) Then
                Me.tablevsProyectos_Control.InitVars
            End If
        End If
        Me.tablevsProyectos_Memorias = CType(MyBase.Tables("vsProyectos_Memorias"),vsProyectos_MemoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Memorias) Is Nothing) Then
                Me.tablevsProyectos_Memorias.InitVars
            End If
        End If
        Me.tablevsProyectos_Memorias_Detalle = CType(MyBase.Tables("vsProyectos_Memorias_Detalle"),vsProyectos_Memorias_DetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Memorias_Detalle) Is Nothing) Then
                Me.tablevsProyectos_Memorias_Detalle.InitVars
            End If
        End If
        Me.tablevsProyectos_Memorias_Reporte = CType(MyBase.Tables("vsProyectos_Memorias_Reporte"),vsProyectos_Memorias_ReporteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Memorias_Reporte) Is Nothing) Then
                Me.tablevsProyectos_Memorias_Reporte.InitVars
            End If
        End If
        Me.tablevsProyectos_Metas = CType(MyBase.Tables("vsProyectos_Metas"),vsProyectos_MetasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Metas) Is Nothing) Then
                Me.tablevsProyectos_Metas.InitVars
            End If
        End If
        Me.tablevsProyectos_ObjetivosEspecificos = CType(MyBase.Tables("vsProyectos_ObjetivosEspecificos"),vsProyectos_ObjetivosEspecificosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_ObjetivosEspecificos) Is Nothing) Then
                Me.tablevsProyectos_ObjetivosEspecificos.InitVars
            End If
        End If
        Me.tablevsProyectos_PA_2010 = CType(MyBase.Tables("vsProyectos_PA_2010"),vsProyectos_PA_2010DataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_PA_2010) Is Nothing) Then
                Me.tablevsProyectos_PA_2010.InitVars
            End If
        End If
        Me.tablevsProyectos_Partidas = CType(MyBase.Tables("vsProyectos_Partidas"),vsProyectos_PartidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Partidas) Is Nothing) Then
                Me.tablevsProyectos_Partidas.InitVars
            End If
        End If
        Me.tablevsProyectos_PDI_2018_Objetivos = CType(MyBase.Tables("vsProyectos_PDI_2018_Objetivos"),vsProyectos_PDI_2018_ObjetivosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_PDI_2018_Objetivos) Is Nothing) Then
                Me.tablevsProyectos_PDI_2018_Objetivos.InitVars
            End If
        End If
        Me.tablevsProyectos_PDI_2018_Politicas = CType(MyBase.Tables("vsProyectos_PDI_2018_Politicas"),vsProyectos_PDI_2018_PoliticasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_PDI_2018_Politicas) Is Nothing) Then
                Me.tablevsProyectos_PDI_2018_Politicas.InitVars
            End If
        End If
        Me.tablevsProyectos_Regiones = CType(MyBase.Tables("vsProyectos_Regiones"),vsProyectos_RegionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Regiones) Is Nothing) Then
                Me.tablevsProyectos_Regiones.InitVars
            End If
        End If
        Me.tablevsProyectos_Subfuentes = CType(MyBase.Tables("vsProyectos_Subfuentes"),vsProyectos_SubfuentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Subfuentes) Is Nothing) Then
                Me.tablevsProyectos_Subfuentes.InitVars
            End If
        End If
        Me.tablevsProyectos_Subfuentes_Sumas = CType(MyBase.Tables("vsProyectos_Subfuentes_Sumas"),vsProyectos_Subfuentes_SumasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectos_Subfuentes_Sumas) Is Nothing) Then
                Me.tablevsProyectos_Subfuentes_Sumas.InitVars
            End If
        End If
        Me.tablevsProyectosPartidas_Codigos = CType(MyBase.Tables("vsProyectosPartidas_Codigos"),vsProyectosPartidas_CodigosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectosPartidas_Codigos) Is Nothing) Then
                Me.tablevsProyectosPartidas_Codigos.InitVars
            End If
        End If
        Me.tablevsProyectosPartidas_Resumen = CType(MyBase.Tables("vsProyectosPartidas_Resumen"),vsProyectosPartidas_ResumenDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsProyectosPartidas_Resumen) Is Nothing) Then
                Me.tablevsProyectosPartidas_Resumen.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_Codigos_Exportacion = CType(MyBase.Tables("vsResumenPresupuestal_Codigos_Exportacion"),vsResumenPresupuestal_Codigos_ExportacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_Codigos_Exportacion) Is Nothing) Then
                Me.tablevsResumenPresupuestal_Codigos_Exportacion.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xCapitulo_xDependencia = CType(MyBase.Tables("vsResumenPresupuestal_xCapitulo_xDependencia"),vsResumenPresupuestal_xCapitulo_xDependenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xCapitulo_xDependencia) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xCapitulo_xDependencia.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion = CType(MyBase.Tables("vsResumenPresupuestal_xCapitulo_xInstitucion"),vsResumenPresupuestal_xCapitulo_xInstitucionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xCapitulo_xProyecto = CType(MyBase.Tables("vsResumenPresupuestal_xCapitulo_xProyecto"),vsResumenPresupuestal_xCapitulo_xProyectoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xCapitulo_xProyecto) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xCodigo = CType(MyBase.Tables("vsResumenPresupuestal_xCapitulo_xProyecto_xCodigo"),vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xCodigo) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xCodigo.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xFuente = CType(MyBase.Tables("vsResumenPresupuestal_xCapitulo_xProyecto_xFuente"),vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xFuente) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xFuente.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia = CType(MyBase.Tables("vsResumenPresupuestal_xCapitulo_xSubdependencia"),vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xCapituloSumas = CType(MyBase.Tables("vsResumenPresupuestal_xCapituloSumas"),vsResumenPresupuestal_xCapituloSumasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xCapituloSumas) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xCapituloSumas.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xMes_xDependencia = CType(MyBase.Tables("vsResumenPresupuestal_xMes_xDependencia"),vsResumenPresupuestal_xMes_xDependenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xMes_xDependencia) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xMes_xDependencia.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xMes_xInstitucion = CType(MyBase.Tables("vsResumenPresupuestal_xMes_xInstitucion"),vsResumenPresupuestal_xMes_xInstitucionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xMes_xInstitucion) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xMes_xInstitucion.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xMes_xProyecto = CType(MyBase.Tables("vsResumenPresupuestal_xMes_xProyecto"),vsResumenPresupuestal_xMes_xProyectoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xMes_xProyecto) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xMes_xProyecto.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xMes_xProyecto_xCodigo = CType(MyBase.Tables("vsResumenPresupuestal_xMes_xProyecto_xCodigo"),vsResumenPresupuestal_xMes_xProyecto_xCodigoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xMes_xProyecto_xCodigo) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xMes_xProyecto_xCodigo.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente = CType(MyBase.Tables("vsResumenPresupuestal_xMes_xProyecto_xFuente"),vsResumenPresupuestal_xMes_xProyecto_xFuenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.InitVars
            End If
        End If
        Me.tablevsResumenPresupuestal_xMes_xSubdependencia = CType(MyBase.Tables("vsResumenPresupuestal_xMes_xSubdependencia"),vsResumenPresupuestal_xMes_xSubdependenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsResumenPresupuestal_xMes_xSubdependencia) Is Nothing) Then
                Me.tablevsResumenPresupuestal_xMes_xSubdependencia.InitVars
            End If
        End If
        Me.tablevsVision_Estrategica_PA = CType(MyBase.Tables("vsVision_Estrategica_PA"),vsVision_Estrategica_PADataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsVision_Estrategica_PA) Is Nothing) Then
                Me.tablevsVision_Estrategica_PA.InitVars
            End If
        End If
        Me.tablevsVision_Estrategica_PA_Linea = CType(MyBase.Tables("vsVision_Estrategica_PA_Linea"),vsVision_Estrategica_PA_LineaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsVision_Estrategica_PA_Linea) Is Nothing) Then
                Me.tablevsVision_Estrategica_PA_Linea.InitVars
            End If
        End If
        Me.tablevsVision_Estrategica_PA_Subprograma = CType(MyBase.Tables("vsVision_Estrategica_PA_Subprograma"),vsVision_Estrategica_PA_SubprogramaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsVision_Estrategica_PA_Subprograma) Is Nothing) Then
                Me.tablevsVision_Estrategica_PA_Subprograma.InitVars
            End If
        End If
        Me.tablevsVision_Estrategica_PDI = CType(MyBase.Tables("vsVision_Estrategica_PDI"),vsVision_Estrategica_PDIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsVision_Estrategica_PDI) Is Nothing) Then
                Me.tablevsVision_Estrategica_PDI.InitVars
            End If
        End If
        Me.tablevsVision_Estrategica_PDI_Objetivos = CType(MyBase.Tables("vsVision_Estrategica_PDI_Objetivos"),vsVision_Estrategica_PDI_ObjetivosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsVision_Estrategica_PDI_Objetivos) Is Nothing) Then
                Me.tablevsVision_Estrategica_PDI_Objetivos.InitVars
            End If
        End If
        Me.tablevsVision_Estrategica_PDI_Retos = CType(MyBase.Tables("vsVision_Estrategica_PDI_Retos"),vsVision_Estrategica_PDI_RetosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevsVision_Estrategica_PDI_Retos) Is Nothing) Then
                Me.tablevsVision_Estrategica_PDI_Retos.InitVars
            End If
        End If
        Me.relationFK_Cat_Dependencias_Cat_DES_EDU = Me.Relations("FK_Cat_Dependencias_Cat_DES_EDU")
        Me.relationFK_Cat_Localidades_Cat_Municipios = Me.Relations("FK_Cat_Localidades_Cat_Municipios")
        Me.relationFK_Cat_Municipios_Cat_Regiones = Me.Relations("FK_Cat_Municipios_Cat_Regiones")
        Me.relationFK_Cat_Politicas_Institucionales_Cat_Funciones = Me.Relations("FK_Cat_Politicas_Institucionales_Cat_Funciones")
        Me.relationFK_Cat_Programas_Cat_Funciones = Me.Relations("FK_Cat_Programas_Cat_Funciones")
        Me.relationFK_Cat_Subdependencias_Cat_Dependencias = Me.Relations("FK_Cat_Subdependencias_Cat_Dependencias")
        Me.relationFK_Cat_Subfuentes_Cat_Fuentes = Me.Relations("FK_Cat_Subfuentes_Cat_Fuentes")
        Me.relationFK_Correos_AsuntosDetalle_Correos = Me.Relations("FK_Correos_AsuntosDetalle_Correos")
        Me.relationFK_Correos_AsuntosDetalle_Correos_Asuntos = Me.Relations("FK_Correos_AsuntosDetalle_Correos_Asuntos")
        Me.relationFK_Proyectos_Cat_Subdependencias = Me.Relations("FK_Proyectos_Cat_Subdependencias")
        Me.relationFK_Proyectos_Cat_Usuarios = Me.Relations("FK_Proyectos_Cat_Usuarios")
        Me.relationFK_Proyectos_Actividades_Proyectos_Metas = Me.Relations("FK_Proyectos_Actividades_Proyectos_Metas")
        Me.relationFK_Proyectos_Metas_Proyectos_ObjetivosEspecificos = Me.Relations("FK_Proyectos_Metas_Proyectos_ObjetivosEspecificos")
        Me.relationFK_Proyectos_ObjetivosEspecificos_Cat_Programas = Me.Relations("FK_Proyectos_ObjetivosEspecificos_Cat_Programas")
        Me.relationFK_Proyectos_ObjetivosEspecificos_Cat_Subprogramas = Me.Relations("FK_Proyectos_ObjetivosEspecificos_Cat_Subprogramas")
        Me.relationFK_Proyectos_ObjetivosEspecificos_Proyectos = Me.Relations("FK_Proyectos_ObjetivosEspecificos_Proyectos")
        Me.relationFK_Proyectos_PA_2010_Proyectos = Me.Relations("FK_Proyectos_PA_2010_Proyectos")
        Me.relationFK_Proyectos_Partidas_Proyectos_Actividades = Me.Relations("FK_Proyectos_Partidas_Proyectos_Actividades")
        Me.relationFK_Proyectos_PDI_2018_Objetivos_Proyectos = Me.Relations("FK_Proyectos_PDI_2018_Objetivos_Proyectos")
        Me.relationFK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Objetivos = Me.Relations("FK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Objetivos")
        Me.relationFK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Retos = Me.Relations("FK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Retos")
        Me.relationFK_Proyectos_PDI_2018_Politicas_Cat_Politicas_Institucionales = Me.Relations("FK_Proyectos_PDI_2018_Politicas_Cat_Politicas_Institucionales")
        Me.relationFK_Proyectos_PDI_2018_Politicas_Proyectos = Me.Relations("FK_Proyectos_PDI_2018_Politicas_Proyectos")
        Me.relationFK_Proyectos_Regiones_Proyectos = Me.Relations("FK_Proyectos_Regiones_Proyectos")
        Me.relationFK_Proyectos_Subfuentes_Cat_Subfuentes = Me.Relations("FK_Proyectos_Subfuentes_Cat_Subfuentes")
        Me.relationFK_Proyectos_Subfuentes_Proyectos = Me.Relations("FK_Proyectos_Subfuentes_Proyectos")
        Me.relationFK_Vision_Estrategica_PA_Cat_Funciones = Me.Relations("FK_Vision_Estrategica_PA_Cat_Funciones")
        Me.relationFK_Vision_Estrategica_PDI_Objetivos_Vision_Estrategica_PDI = Me.Relations("FK_Vision_Estrategica_PDI_Objetivos_Vision_Estrategica_PDI")
        Me.relationFK_Vision_Estrategica_PDI_Retos_Vision_Estrategica_PDI = Me.Relations("FK_Vision_Estrategica_PDI_Retos_Vision_Estrategica_PDI")
    End Sub
    
End Class
