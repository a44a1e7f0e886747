'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("poa_telrelin"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Private tableAyuda As AyudaDataTable
    
    Private tableCat_Beneficiarios As Cat_BeneficiariosDataTable
    
    Private tableCat_Capitulos As Cat_CapitulosDataTable
    
    Private tableCat_Colonias As Cat_ColoniasDataTable
    
    Private tableCat_Dependencias As Cat_DependenciasDataTable
    
    Private tableCat_Dependencias_Funciones As Cat_Dependencias_FuncionesDataTable
    
    Private tableCat_Dependencias_Subprogramas As Cat_Dependencias_SubprogramasDataTable
    
    Private tableCat_DES_EDU As Cat_DES_EDUDataTable
    
    Private tableCat_Fuentes As Cat_FuentesDataTable
    
    Private tableCat_Funciones As Cat_FuncionesDataTable
    
    Private tableCat_Gestiones As Cat_GestionesDataTable
    
    Private tablecat_indicadores As cat_indicadoresDataTable
    
    Private tableCat_Localidades As Cat_LocalidadesDataTable
    
    Private tableCat_Medidas As Cat_MedidasDataTable
    
    Private tableCat_Municipios As Cat_MunicipiosDataTable
    
    Private tableCat_Partidas As Cat_PartidasDataTable
    
    Private tableCat_Politicas_Institucionales As Cat_Politicas_InstitucionalesDataTable
    
    Private tableCat_Programas As Cat_ProgramasDataTable
    
    Private tableCat_Proveedores As Cat_ProveedoresDataTable
    
    Private tableCat_Proyectos As Cat_ProyectosDataTable
    
    Private tableCat_Regiones As Cat_RegionesDataTable
    
    Private tableCat_Subdependencias As Cat_SubdependenciasDataTable
    
    Private tableCat_Subfuentes As Cat_SubfuentesDataTable
    
    Private tableCat_Subfuentes_Partidas As Cat_Subfuentes_PartidasDataTable
    
    Private tableCat_Subprogramas As Cat_SubprogramasDataTable
    
    Private tableCat_Sucursales As Cat_SucursalesDataTable
    
    Private tableCat_Tipos_Usuarios As Cat_Tipos_UsuariosDataTable
    
    Private tableCat_Usuarios As Cat_UsuariosDataTable
    
    Private tableConfiguraciones As ConfiguracionesDataTable
    
    Private tableCorreos As CorreosDataTable
    
    Private tableCorreosAsuntos As CorreosAsuntosDataTable
    
    Private tableCorreosAsuntos_Detalle As CorreosAsuntos_DetalleDataTable
    
    Private tableEmpresa As EmpresaDataTable
    
    Private tableProyectos As ProyectosDataTable
    
    Private tableProyectos_Actividades As Proyectos_ActividadesDataTable
    
    Private tableProyectos_Adjuntos As Proyectos_AdjuntosDataTable
    
    Private tableProyectos_Beneficiarios As Proyectos_BeneficiariosDataTable
    
    Private tableProyectos_Memorias As Proyectos_MemoriasDataTable
    
    Private tableProyectos_Memorias_Detalle As Proyectos_Memorias_DetalleDataTable
    
    Private tableProyectos_Metas As Proyectos_MetasDataTable
    
    Private tableProyectos_ObjetivosEspecificos As Proyectos_ObjetivosEspecificosDataTable
    
    Private tableProyectos_PA_2010 As Proyectos_PA_2010DataTable
    
    Private tableProyectos_Partidas As Proyectos_PartidasDataTable
    
    Private tableProyectos_PDI_2018_Objetivos As Proyectos_PDI_2018_ObjetivosDataTable
    
    Private tableProyectos_PDI_2018_Politicas As Proyectos_PDI_2018_PoliticasDataTable
    
    Private tableProyectos_Regiones As Proyectos_RegionesDataTable
    
    Private tableProyectos_Subfuentes As Proyectos_SubfuentesDataTable
    
    Private tablesysdiagrams As sysdiagramsDataTable
    
    Private tableVision_Estrategica_PA As Vision_Estrategica_PADataTable
    
    Private tableVision_Estrategica_PA_Linea As Vision_Estrategica_PA_LineaDataTable
    
    Private tableVision_Estrategica_PA_Reto As Vision_Estrategica_PA_RetoDataTable
    
    Private tableVision_Estrategica_PA_Subprograma As Vision_Estrategica_PA_SubprogramaDataTable
    
    Private tableVision_Estrategica_PDI As Vision_Estrategica_PDIDataTable
    
    Private tableVision_Estrategica_PDI_Objetivos As Vision_Estrategica_PDI_ObjetivosDataTable
    
    Private tableVision_Estrategica_PDI_Retos As Vision_Estrategica_PDI_RetosDataTable
    
    Private tablevsAyuda As vsAyudaDataTable
    
    Private tablevsCat_Beneficiarios As vsCat_BeneficiariosDataTable
    
    Private tablevsCat_Capitulos As vsCat_CapitulosDataTable
    
    Private tablevsCat_Colonias As vsCat_ColoniasDataTable
    
    Private tablevsCat_Dependencias As vsCat_DependenciasDataTable
    
    Private tablevsCat_DES_EDU As vsCat_DES_EDUDataTable
    
    Private tablevsCat_Fuentes As vsCat_FuentesDataTable
    
    Private tablevsCat_Funciones As vsCat_FuncionesDataTable
    
    Private tablevsCat_Localidades As vsCat_LocalidadesDataTable
    
    Private tablevsCat_Medidas As vsCat_MedidasDataTable
    
    Private tablevsCat_Municipios As vsCat_MunicipiosDataTable
    
    Private tablevsCat_Partidas As vsCat_PartidasDataTable
    
    Private tablevsCat_Politicas_Institucionales As vsCat_Politicas_InstitucionalesDataTable
    
    Private tablevsCat_Programas As vsCat_ProgramasDataTable
    
    Private tablevsCat_Proveedores As vsCat_ProveedoresDataTable
    
    Private tablevsCat_Proyectos As vsCat_ProyectosDataTable
    
    Private tablevsCat_Regiones As vsCat_RegionesDataTable
    
    Private tablevsCat_Subdependencias As vsCat_SubdependenciasDataTable
    
    Private tablevsCat_Subfuentes As vsCat_SubfuentesDataTable
    
    Private tablevsCat_Subprogramas As vsCat_SubprogramasDataTable
    
    Private tablevsCat_Sucursales As vsCat_SucursalesDataTable
    
    Private tablevsCat_Tipos_Usuarios As vsCat_Tipos_UsuariosDataTable
    
    Private tablevsCat_Usuarios As vsCat_UsuariosDataTable
    
    Private tablevsConfiguraciones As vsConfiguracionesDataTable
    
    Private tablevsEmpresa As vsEmpresaDataTable
    
    Private tablevsExportacion_Presupuestos As vsExportacion_PresupuestosDataTable
    
    Private tablevsProyectos As vsProyectosDataTable
    
    Private tablevsProyectos_Actividades As vsProyectos_ActividadesDataTable
    
    Private tablevsProyectos_Adjuntos As vsProyectos_AdjuntosDataTable
    
    Private tablevsProyectos_Beneficiarios As vsProyectos_BeneficiariosDataTable
    
    Private tablevsProyectos_Concentrados As vsProyectos_ConcentradosDataTable
    
    Private tablevsProyectos_conLineasAccion As vsProyectos_conLineasAccionDataTable
    
    Private tablevsProyectos_conPartidas As vsProyectos_conPartidasDataTable
    
    Private tablevsProyectos_Control As vsProyectos_ControlDataTable
    
    Private tablevsProyectos_Memorias As vsProyectos_MemoriasDataTable
    
    Private tablevsProyectos_Memorias_Detalle As vsProyectos_Memorias_DetalleDataTable
    
    Private tablevsProyectos_Memorias_Reporte As vsProyectos_Memorias_ReporteDataTable
    
    Private tablevsProyectos_Metas As vsProyectos_MetasDataTable
    
    Private tablevsProyectos_ObjetivosEspecificos As vsProyectos_ObjetivosEspecificosDataTable
    
    Private tablevsProyectos_PA_2010 As vsProyectos_PA_2010DataTable
    
    Private tablevsProyectos_Partidas As vsProyectos_PartidasDataTable
    
    Private tablevsProyectos_PDI_2018_Objetivos As vsProyectos_PDI_2018_ObjetivosDataTable
    
    Private tablevsProyectos_PDI_2018_Politicas As vsProyectos_PDI_2018_PoliticasDataTable
    
    Private tablevsProyectos_Regiones As vsProyectos_RegionesDataTable
    
    Private tablevsProyectos_Subfuentes As vsProyectos_SubfuentesDataTable
    
    Private tablevsProyectos_Subfuentes_Sumas As vsProyectos_Subfuentes_SumasDataTable
    
    Private tablevsProyectosPartidas_Codigos As vsProyectosPartidas_CodigosDataTable
    
    Private tablevsProyectosPartidas_Resumen As vsProyectosPartidas_ResumenDataTable
    
    Private tablevsResumenPresupuestal_Codigos_Exportacion As vsResumenPresupuestal_Codigos_ExportacionDataTable
    
    Private tablevsResumenPresupuestal_xCapitulo_xDependencia As vsResumenPresupuestal_xCapitulo_xDependenciaDataTable
    
    Private tablevsResumenPresupuestal_xCapitulo_xInstitucion As vsResumenPresupuestal_xCapitulo_xInstitucionDataTable
    
    Private tablevsResumenPresupuestal_xCapitulo_xProyecto As vsResumenPresupuestal_xCapitulo_xProyectoDataTable
    
    Private tablevsResumenPresupuestal_xCapitulo_xProyecto_xCodigo As vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoDataTable
    
    Private tablevsResumenPresupuestal_xCapitulo_xProyecto_xFuente As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable
    
    Private tablevsResumenPresupuestal_xCapitulo_xSubdependencia As vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable
    
    Private tablevsResumenPresupuestal_xCapituloSumas As vsResumenPresupuestal_xCapituloSumasDataTable
    
    Private tablevsResumenPresupuestal_xMes_xDependencia As vsResumenPresupuestal_xMes_xDependenciaDataTable
    
    Private tablevsResumenPresupuestal_xMes_xInstitucion As vsResumenPresupuestal_xMes_xInstitucionDataTable
    
    Private tablevsResumenPresupuestal_xMes_xProyecto As vsResumenPresupuestal_xMes_xProyectoDataTable
    
    Private tablevsResumenPresupuestal_xMes_xProyecto_xCodigo As vsResumenPresupuestal_xMes_xProyecto_xCodigoDataTable
    
    Private tablevsResumenPresupuestal_xMes_xProyecto_xFuente As vsResumenPresupuestal_xMes_xProyecto_xFuenteDataTable
    
    Private tablevsResumenPresupuestal_xMes_xSubdependencia As vsResumenPresupuestal_xMes_xSubdependenciaDataTable
    
    Private tablevsVision_Estrategica_PA As vsVision_Estrategica_PADataTable
    
    Private tablevsVision_Estrategica_PA_Linea As vsVision_Estrategica_PA_LineaDataTable
    
    Private tablevsVision_Estrategica_PA_Subprograma As vsVision_Estrategica_PA_SubprogramaDataTable
    
    Private tablevsVision_Estrategica_PDI As vsVision_Estrategica_PDIDataTable
    
    Private tablevsVision_Estrategica_PDI_Objetivos As vsVision_Estrategica_PDI_ObjetivosDataTable
    
    Private tablevsVision_Estrategica_PDI_Retos As vsVision_Estrategica_PDI_RetosDataTable
    
    Private relationFK_Cat_Dependencias_Cat_DES_EDU As Global.System.Data.DataRelation
    
    Private relationFK_Cat_Localidades_Cat_Municipios As Global.System.Data.DataRelation
    
    Private relationFK_Cat_Municipios_Cat_Regiones As Global.System.Data.DataRelation
    
    Private relationFK_Cat_Politicas_Institucionales_Cat_Funciones As Global.System.Data.DataRelation
    
    Private relationFK_Cat_Programas_Cat_Funciones As Global.System.Data.DataRelation
    
    Private relationFK_Cat_Subdependencias_Cat_Dependencias As Global.System.Data.DataRelation
    
    Private relationFK_Cat_Subfuentes_Cat_Fuentes As Global.System.Data.DataRelation
    
    Private relationFK_Correos_AsuntosDetalle_Correos As Global.System.Data.DataRelation
    
    Private relationFK_Correos_AsuntosDetalle_Correos_Asuntos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Cat_Subdependencias As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Cat_Usuarios As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Actividades_Proyectos_Metas As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Metas_Proyectos_ObjetivosEspecificos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_ObjetivosEspecificos_Cat_Programas As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_ObjetivosEspecificos_Cat_Subprogramas As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_ObjetivosEspecificos_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_PA_2010_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Partidas_Proyectos_Actividades As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_PDI_2018_Objetivos_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Objetivos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_PDI_2018_Objetivos_Vision_Estrategica_PDI_Retos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_PDI_2018_Politicas_Cat_Politicas_Institucionales As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_PDI_2018_Politicas_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Regiones_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Subfuentes_Cat_Subfuentes As Global.System.Data.DataRelation
    
    Private relationFK_Proyectos_Subfuentes_Proyectos As Global.System.Data.DataRelation
    
    Private relationFK_Vision_Estrategica_PA_Cat_Funciones As Global.System.Data.DataRelation
    
    Private relationFK_Vision_Estrategica_PDI_Objetivos_Vision_Estrategica_PDI As Global.System.Data.DataRelation
    
    Private relationFK_Vision_Estrategica_PDI_Retos_Vision_Estrategica_PDI As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
