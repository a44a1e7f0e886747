Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        Me._schemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Ayuda")) Is Nothing) Then
                MyBase.Tables.Add(New AyudaDataTable(ds.Tables("Ayuda")))
            End If
            If (Not (ds.Tables("Cat_Beneficiarios")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_BeneficiariosDataTable(ds.Tables("Cat_Beneficiarios")))
            End If
            If (Not (ds.Tables("Cat_Capitulos")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_CapitulosDataTable(ds.Tables("Cat_Capitulos")))
            End If
            If (Not (ds.Tables("Cat_Colonias")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_ColoniasDataTable(ds.Tables("Cat_Colonias")))
            End If
            If (Not (ds.Tables("Cat_Dependencias")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_DependenciasDataTable(ds.Tables("Cat_Dependencias")))
            End If
            If (Not (ds.Tables("Cat_Dependencias_Funciones")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_Dependencias_FuncionesDataTable(ds.Tables("Cat_Dependencias_Funciones")))
            End If
            If (Not (ds.Tables("Cat_Dependencias_Subprogramas")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_Dependencias_SubprogramasDataTable(ds.Tables("Cat_Dependencias_Subprogramas")))
            End If
            If (Not (ds.Tables("Cat_DES_EDU")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_DES_EDUDataTable(ds.Tables("Cat_DES_EDU")))
            End If
            If (Not (ds.Tables("Cat_Fuentes")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_FuentesDataTable(ds.Tables("Cat_Fuentes")))
            End If
            If (Not (ds.Tables("Cat_Funciones")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_FuncionesDataTable(ds.Tables("Cat_Funciones")))
            End If
            If (Not (ds.Tables("Cat_Gestiones")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_GestionesDataTable(ds.Tables("Cat_Gestiones")))
            End If
            If (Not (ds.Tables("cat_indicadores")) Is Nothing) Then
                MyBase.Tables.Add(New cat_indicadoresDataTable(ds.Tables("cat_indicadores")))
            End If
            If (Not (ds.Tables("Cat_Localidades")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_LocalidadesDataTable(ds.Tables("Cat_Localidades")))
            End If
            If (Not (ds.Tables("Cat_Medidas")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_MedidasDataTable(ds.Tables("Cat_Medidas")))
            End If
            If (Not (ds.Tables("Cat_Municipios")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_MunicipiosDataTable(ds.Tables("Cat_Municipios")))
            End If
            If (Not (ds.Tables("Cat_Partidas")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_PartidasDataTable(ds.Tables("Cat_Partidas")))
            End If
            If (Not (ds.Tables("Cat_Politicas_Institucionales")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_Politicas_InstitucionalesDataTable(ds.Tables("Cat_Politicas_Institucionales")))
            End If
            If (Not (ds.Tables("Cat_Programas")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_ProgramasDataTable(ds.Tables("Cat_Programas")))
            End If
            If (Not (ds.Tables("Cat_Proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_ProveedoresDataTable(ds.Tables("Cat_Proveedores")))
            End If
            If (Not (ds.Tables("Cat_Proyectos")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_ProyectosDataTable(ds.Tables("Cat_Proyectos")))
            End If
            If (Not (ds.Tables("Cat_Regiones")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_RegionesDataTable(ds.Tables("Cat_Regiones")))
            End If
            If (Not (ds.Tables("Cat_Subdependencias")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_SubdependenciasDataTable(ds.Tables("Cat_Subdependencias")))
            End If
            If (Not (ds.Tables("Cat_Subfuentes")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_SubfuentesDataTable(ds.Tables("Cat_Subfuentes")))
            End If
            If (Not (ds.Tables("Cat_Subfuentes_Partidas")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_Subfuentes_PartidasDataTable(ds.Tables("Cat_Subfuentes_Partidas")))
            End If
            If (Not (ds.Tables("Cat_Subprogramas")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_SubprogramasDataTable(ds.Tables("Cat_Subprogramas")))
            End If
            If (Not (ds.Tables("Cat_Sucursales")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_SucursalesDataTable(ds.Tables("Cat_Sucursales")))
            End If
            If (Not (ds.Tables("Cat_Tipos_Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_Tipos_UsuariosDataTable(ds.Tables("Cat_Tipos_Usuarios")))
            End If
            If (Not (ds.Tables("Cat_Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_UsuariosDataTable(ds.Tables("Cat_Usuarios")))
            End If
            If (Not (ds.Tables("Configuraciones")) Is Nothing) Then
                MyBase.Tables.Add(New ConfiguracionesDataTable(ds.Tables("Configuraciones")))
            End If
            If (Not (ds.Tables("Correos")) Is Nothing) Then
                MyBase.Tables.Add(New CorreosDataTable(ds.Tables("Correos")))
            End If
            If (Not (ds.Tables("CorreosAsuntos")) Is Nothing) Then
                MyBase.Tables.Add(New CorreosAsuntosDataTable(ds.Tables("CorreosAsuntos")))
            End If
            If (Not (ds.Tables("CorreosAsuntos_Detalle")) Is Nothing) Then
                MyBase.Tables.Add(New CorreosAsuntos_DetalleDataTable(ds.Tables("CorreosAsuntos_Detalle")))
            End If
            If (Not (ds.Tables("Empresa")) Is Nothing) Then
                MyBase.Tables.Add(New EmpresaDataTable(ds.Tables("Empresa")))
            End If
            If (Not (ds.Tables("Proyectos")) Is Nothing) Then
                MyBase.Tables.Add(New ProyectosDataTable(ds.Tables("Proyectos")))
            End If
            If (Not (ds.Tables("Proyectos_Actividades")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_ActividadesDataTable(ds.Tables("Proyectos_Actividades")))
            End If
            If (Not (ds.Tables("Proyectos_Adjuntos")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_AdjuntosDataTable(ds.Tables("Proyectos_Adjuntos")))
            End If
            If (Not (ds.Tables("Proyectos_Beneficiarios")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_BeneficiariosDataTable(ds.Tables("Proyectos_Beneficiarios")))
            End If
            If (Not (ds.Tables("Proyectos_Memorias")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_MemoriasDataTable(ds.Tables("Proyectos_Memorias")))
            End If
            If (Not (ds.Tables("Proyectos_Memorias_Detalle")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_Memorias_DetalleDataTable(ds.Tables("Proyectos_Memorias_Detalle")))
            End If
            If (Not (ds.Tables("Proyectos_Metas")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_MetasDataTable(ds.Tables("Proyectos_Metas")))
            End If
            If (Not (ds.Tables("Proyectos_ObjetivosEspecificos")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_ObjetivosEspecificosDataTable(ds.Tables("Proyectos_ObjetivosEspecificos")))
            End If
            If (Not (ds.Tables("Proyectos_PA_2010")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_PA_2010DataTable(ds.Tables("Proyectos_PA_2010")))
            End If
            If (Not (ds.Tables("Proyectos_Partidas")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_PartidasDataTable(ds.Tables("Proyectos_Partidas")))
            End If
            If (Not (ds.Tables("Proyectos_PDI_2018_Objetivos")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_PDI_2018_ObjetivosDataTable(ds.Tables("Proyectos_PDI_2018_Objetivos")))
            End If
            If (Not (ds.Tables("Proyectos_PDI_2018_Politicas")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_PDI_2018_PoliticasDataTable(ds.Tables("Proyectos_PDI_2018_Politicas")))
            End If
            If (Not (ds.Tables("Proyectos_Regiones")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_RegionesDataTable(ds.Tables("Proyectos_Regiones")))
            End If
            If (Not (ds.Tables("Proyectos_Subfuentes")) Is Nothing) Then
                MyBase.Tables.Add(New Proyectos_SubfuentesDataTable(ds.Tables("Proyectos_Subfuentes")))
            End If
            If (Not (ds.Tables("sysdiagrams")) Is Nothing) Then
                MyBase.Tables.Add(New sysdiagramsDataTable(ds.Tables("sysdiagrams")))
            End If
            If (Not (ds.Tables("Vision_Estrategica_PA")) Is Nothing) Then
                MyBase.Tables.Add(New Vision_Estrategica_PADataTable(ds.Tables("Vision_Estrategica_PA")))
            End If
            If (Not (ds.Tables("Vision_Estrategica_PA_Linea")) Is Nothing) Then
                MyBase.Tables.Add(New Vision_Estrategica_PA_LineaDataTable(ds.Tables("Vision_Estrategica_PA_Linea")))
            End If
            If (Not (ds.Tables("Vision_Estrategica_PA_Reto")) Is Nothing) Then
                MyBase.Tables.Add(New Vision_Estrategica_PA_RetoDataTable(ds.Tables("Vision_Estrategica_PA_Reto")))
            End If
            If (Not (ds.Tables("Vision_Estrategica_PA_Subprograma")) Is Nothing) Then
                MyBase.Tables.Add(New Vision_Estrategica_PA_SubprogramaDataTable(ds.Tables("Vision_Estrategica_PA_Subprograma")))
            End If
            If (Not (ds.Tables("Vision_Estrategica_PDI")) Is Nothing) Then
                MyBase.Tables.Add(New Vision_Estrategica_PDIDataTable(ds.Tables("Vision_Estrategica_PDI")))
            End If
            If (Not (ds.Tables("Vision_Estrategica_PDI_Objetivos")) Is Nothing) Then
                MyBase.Tables.Add(New Vision_Estrategica_PDI_ObjetivosDataTable(ds.Tables("Vision_Estrategica_PDI_Objetivos")))
            End If
            If (Not (ds.Tables("Vision_Estrategica_PDI_Retos")) Is Nothing) Then
                MyBase.Tables.Add(New Vision_Estrategica_PDI_RetosDataTable(ds.Tables("Vision_Estrategica_PDI_Retos")))
            End If
            If (Not (ds.Tables("vsAyuda")) Is Nothing) Then
                MyBase.Tables.Add(New vsAyudaDataTable(ds.Tables("vsAyuda")))
            End If
            If (Not (ds.Tables("vsCat_Beneficiarios")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_BeneficiariosDataTable(ds.Tables("vsCat_Beneficiarios")))
            End If
            If (Not (ds.Tables("vsCat_Capitulos")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_CapitulosDataTable(ds.Tables("vsCat_Capitulos")))
            End If
            If (Not (ds.Tables("vsCat_Colonias")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_ColoniasDataTable(ds.Tables("vsCat_Colonias")))
            End If
            If (Not (ds.Tables("vsCat_Dependencias")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_DependenciasDataTable(ds.Tables("vsCat_Dependencias")))
            End If
            If (Not (ds.Tables("vsCat_DES_EDU")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_DES_EDUDataTable(ds.Tables("vsCat_DES_EDU")))
            End If
            If (Not (ds.Tables("vsCat_Fuentes")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_FuentesDataTable(ds.Tables("vsCat_Fuentes")))
            End If
            If (Not (ds.Tables("vsCat_Funciones")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_FuncionesDataTable(ds.Tables("vsCat_Funciones")))
            End If
            If (Not (ds.Tables("vsCat_Localidades")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_LocalidadesDataTable(ds.Tables("vsCat_Localidades")))
            End If
            If (Not (ds.Tables("vsCat_Medidas")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_MedidasDataTable(ds.Tables("vsCat_Medidas")))
            End If
            If (Not (ds.Tables("vsCat_Municipios")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_MunicipiosDataTable(ds.Tables("vsCat_Municipios")))
            End If
            If (Not (ds.Tables("vsCat_Partidas")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_PartidasDataTable(ds.Tables("vsCat_Partidas")))
            End If
            If (Not (ds.Tables("vsCat_Politicas_Institucionales")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_Politicas_InstitucionalesDataTable(ds.Tables("vsCat_Politicas_Institucionales")))
            End If
            If (Not (ds.Tables("vsCat_Programas")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_ProgramasDataTable(ds.Tables("vsCat_Programas")))
            End If
            If (Not (ds.Tables("vsCat_Proveedores")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_ProveedoresDataTable(ds.Tables("vsCat_Proveedores")))
            End If
            If (Not (ds.Tables("vsCat_Proyectos")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_ProyectosDataTable(ds.Tables("vsCat_Proyectos")))
            End If
            If (Not (ds.Tables("vsCat_Regiones")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_RegionesDataTable(ds.Tables("vsCat_Regiones")))
            End If
            If (Not (ds.Tables("vsCat_Subdependencias")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_SubdependenciasDataTable(ds.Tables("vsCat_Subdependencias")))
            End If
            If (Not (ds.Tables("vsCat_Subfuentes")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_SubfuentesDataTable(ds.Tables("vsCat_Subfuentes")))
            End If
            If (Not (ds.Tables("vsCat_Subprogramas")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_SubprogramasDataTable(ds.Tables("vsCat_Subprogramas")))
            End If
            If (Not (ds.Tables("vsCat_Sucursales")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_SucursalesDataTable(ds.Tables("vsCat_Sucursales")))
            End If
            If (Not (ds.Tables("vsCat_Tipos_Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_Tipos_UsuariosDataTable(ds.Tables("vsCat_Tipos_Usuarios")))
            End If
            If (Not (ds.Tables("vsCat_Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New vsCat_UsuariosDataTable(ds.Tables("vsCat_Usuarios")))
            End If
            If (Not (ds.Tables("vsConfiguraciones")) Is Nothing) Then
                MyBase.Tables.Add(New vsConfiguracionesDataTable(ds.Tables("vsConfiguraciones")))
            End If
            If (Not (ds.Tables("vsEmpresa")) Is Nothing) Then
                MyBase.Tables.Add(New vsEmpresaDataTable(ds.Tables("vsEmpresa")))
            End If
            If (Not (ds.Tables("vsExportacion_Presupuestos")) Is Nothing) Then
                MyBase.Tables.Add(New vsExportacion_PresupuestosDataTable(ds.Tables("vsExportacion_Presupuestos")))
            End If
            If (Not (ds.Tables("vsProyectos")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectosDataTable(ds.Tables("vsProyectos")))
            End If
            If (Not (ds.Tables("vsProyectos_Actividades")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_ActividadesDataTable(ds.Tables("vsProyectos_Actividades")))
            End If
            If (Not (ds.Tables("vsProyectos_Adjuntos")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_AdjuntosDataTable(ds.Tables("vsProyectos_Adjuntos")))
            End If
            If (Not (ds.Tables("vsProyectos_Beneficiarios")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_BeneficiariosDataTable(ds.Tables("vsProyectos_Beneficiarios")))
            End If
            If (Not (ds.Tables("vsProyectos_Concentrados")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_ConcentradosDataTable(ds.Tables("vsProyectos_Concentrados")))
            End If
            If (Not (ds.Tables("vsProyectos_conLineasAccion")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_conLineasAccionDataTable(ds.Tables("vsProyectos_conLineasAccion")))
            End If
            If (Not (ds.Tables("vsProyectos_conPartidas")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_conPartidasDataTable(ds.Tables("vsProyectos_conPartidas")))
            End If
            If (Not (ds.Tables("vsProyectos_Control")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_ControlDataTable(ds.Tables("vsProyectos_Control")))
            End If
            If (Not (ds.Tables("vsProyectos_Memorias")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_MemoriasDataTable(ds.Tables("vsProyectos_Memorias")))
            End If
            If (Not (ds.Tables("vsProyectos_Memorias_Detalle")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_Memorias_DetalleDataTable(ds.Tables("vsProyectos_Memorias_Detalle")))
            End If
            If (Not (ds.Tables("vsProyectos_Memorias_Reporte")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_Memorias_ReporteDataTable(ds.Tables("vsProyectos_Memorias_Reporte")))
            End If
            If (Not (ds.Tables("vsProyectos_Metas")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_MetasDataTable(ds.Tables("vsProyectos_Metas")))
            End If
            If (Not (ds.Tables("vsProyectos_ObjetivosEspecificos")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_ObjetivosEspecificosDataTable(ds.Tables("vsProyectos_ObjetivosEspecificos")))
            End If
            If (Not (ds.Tables("vsProyectos_PA_2010")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_PA_2010DataTable(ds.Tables("vsProyectos_PA_2010")))
            End If
            If (Not (ds.Tables("vsProyectos_Partidas")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_PartidasDataTable(ds.Tables("vsProyectos_Partidas")))
            End If
            If (Not (ds.Tables("vsProyectos_PDI_2018_Objetivos")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_PDI_2018_ObjetivosDataTable(ds.Tables("vsProyectos_PDI_2018_Objetivos")))
            End If
            If (Not (ds.Tables("vsProyectos_PDI_2018_Politicas")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_PDI_2018_PoliticasDataTable(ds.Tables("vsProyectos_PDI_2018_Politicas")))
            End If
            If (Not (ds.Tables("vsProyectos_Regiones")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_RegionesDataTable(ds.Tables("vsProyectos_Regiones")))
            End If
            If (Not (ds.Tables("vsProyectos_Subfuentes")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_SubfuentesDataTable(ds.Tables("vsProyectos_Subfuentes")))
            End If
            If (Not (ds.Tables("vsProyectos_Subfuentes_Sumas")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectos_Subfuentes_SumasDataTable(ds.Tables("vsProyectos_Subfuentes_Sumas")))
            End If
            If (Not (ds.Tables("vsProyectosPartidas_Codigos")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectosPartidas_CodigosDataTable(ds.Tables("vsProyectosPartidas_Codigos")))
            End If
            If (Not (ds.Tables("vsProyectosPartidas_Resumen")) Is Nothing) Then
                MyBase.Tables.Add(New vsProyectosPartidas_ResumenDataTable(ds.Tables("vsProyectosPartidas_Resumen")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_Codigos_Exportacion")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_Codigos_ExportacionDataTable(ds.Tables("vsResumenPresupuestal_Codigos_Exportacion")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xCapitulo_xDependencia")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xCapitulo_xDependenciaDataTable(ds.Tables("vsResumenPresupuestal_xCapitulo_xDependencia")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xCapitulo_xInstitucion")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xCapitulo_xInstitucionDataTable(ds.Tables("vsResumenPresupuestal_xCapitulo_xInstitucion")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xCapitulo_xProyecto")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xCapitulo_xProyectoDataTable(ds.Tables("vsResumenPresupuestal_xCapitulo_xProyecto")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xCapitulo_xProyecto_xCodigo")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoDataTable(ds.Tables("vsResumenPresupuestal_xCapitulo_xProyecto_xCodigo")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xCapitulo_xProyecto_xFuente")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable(ds.Tables("vsResumenPresupuestal_xCapitulo_xProyecto_xFuente")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xCapitulo_xSubdependencia")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable(ds.Tables("vsResumenPresupuestal_xCapitulo_xSubdependencia")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xCapituloSumas")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xCapituloSumasDataTable(ds.Tables("vsResumenPresupuestal_xCapituloSumas")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xMes_xDependencia")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xMes_xDependenciaDataTable(ds.Tables("vsResumenPresupuestal_xMes_xDependencia")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xMes_xInstitucion")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xMes_xInstitucionDataTable(ds.Tables("vsResumenPresupuestal_xMes_xInstitucion")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xMes_xProyecto")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xMes_xProyectoDataTable(ds.Tables("vsResumenPresupuestal_xMes_xProyecto")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xMes_xProyecto_xCodigo")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xMes_xProyecto_xCodigoDataTable(ds.Tables("vsResumenPresupuestal_xMes_xProyecto_xCodigo")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xMes_xProyecto_xFuente")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xMes_xProyecto_xFuenteDataTable(ds.Tables("vsResumenPresupuestal_xMes_xProyecto_xFuente")))
            End If
            If (Not (ds.Tables("vsResumenPresupuestal_xMes_xSubdependencia")) Is Nothing) Then
                MyBase.Tables.Add(New vsResumenPresupuestal_xMes_xSubdependenciaDataTable(ds.Tables("vsResumenPresupuestal_xMes_xSubdependencia")))
            End If
            If (Not (ds.Tables("vsVision_Estrategica_PA")) Is Nothing) Then
                MyBase.Tables.Add(New vsVision_Estrategica_PADataTable(ds.Tables("vsVision_Estrategica_PA")))
            End If
            If (Not (ds.Tables("vsVision_Estrategica_PA_Linea")) Is Nothing) Then
                MyBase.Tables.Add(New vsVision_Estrategica_PA_LineaDataTable(ds.Tables("vsVision_Estrategica_PA_Linea")))
            End If
            If (Not (ds.Tables("vsVision_Estrategica_PA_Subprograma")) Is Nothing) Then
                MyBase.Tables.Add(New vsVision_Estrategica_PA_SubprogramaDataTable(ds.Tables("vsVision_Estrategica_PA_Subprograma")))
            End If
            If (Not (ds.Tables("vsVision_Estrategica_PDI")) Is Nothing) Then
                MyBase.Tables.Add(New vsVision_Estrategica_PDIDataTable(ds.Tables("vsVision_Estrategica_PDI")))
            End If
            If (Not (ds.Tables("vsVision_Estrategica_PDI_Objetivos")) Is Nothing) Then
                MyBase.Tables.Add(New vsVision_Estrategica_PDI_ObjetivosDataTable(ds.Tables("vsVision_Estrategica_PDI_Objetivos")))
            End If
            If (Not (ds.Tables("vsVision_Estrategica_PDI_Retos")) Is Nothing) Then
                MyBase.Tables.Add(New vsVision_Estrategica_PDI_RetosDataTable(ds.Tables("vsVision_Estrategica_PDI_Retos")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
End Class
