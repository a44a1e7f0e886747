Namespace poa_telrelinTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _ayudaTableAdapter As AyudaTableAdapter
        
        Private _cat_BeneficiariosTableAdapter As Cat_BeneficiariosTableAdapter
        
        Private _cat_CapitulosTableAdapter As Cat_CapitulosTableAdapter
        
        Private _cat_ColoniasTableAdapter As Cat_ColoniasTableAdapter
        
        Private _cat_DependenciasTableAdapter As Cat_DependenciasTableAdapter
        
        Private _cat_Dependencias_FuncionesTableAdapter As Cat_Dependencias_FuncionesTableAdapter
        
        Private _cat_Dependencias_SubprogramasTableAdapter As Cat_Dependencias_SubprogramasTableAdapter
        
        Private _cat_DES_EDUTableAdapter As Cat_DES_EDUTableAdapter
        
        Private _cat_FuentesTableAdapter As Cat_FuentesTableAdapter
        
        Private _cat_FuncionesTableAdapter As Cat_FuncionesTableAdapter
        
        Private _cat_GestionesTableAdapter As Cat_GestionesTableAdapter
        
        Private _cat_indicadoresTableAdapter As cat_indicadoresTableAdapter
        
        Private _cat_LocalidadesTableAdapter As Cat_LocalidadesTableAdapter
        
        Private _cat_MedidasTableAdapter As Cat_MedidasTableAdapter
        
        Private _cat_MunicipiosTableAdapter As Cat_MunicipiosTableAdapter
        
        Private _cat_PartidasTableAdapter As Cat_PartidasTableAdapter
        
        Private _cat_Politicas_InstitucionalesTableAdapter As Cat_Politicas_InstitucionalesTableAdapter
        
        Private _cat_ProgramasTableAdapter As Cat_ProgramasTableAdapter
        
        Private _cat_ProveedoresTableAdapter As Cat_ProveedoresTableAdapter
        
        Private _cat_ProyectosTableAdapter As Cat_ProyectosTableAdapter
        
        Private _cat_RegionesTableAdapter As Cat_RegionesTableAdapter
        
        Private _cat_SubdependenciasTableAdapter As Cat_SubdependenciasTableAdapter
        
        Private _cat_SubfuentesTableAdapter As Cat_SubfuentesTableAdapter
        
        Private _cat_Subfuentes_PartidasTableAdapter As Cat_Subfuentes_PartidasTableAdapter
        
        Private _cat_SubprogramasTableAdapter As Cat_SubprogramasTableAdapter
        
        Private _cat_SucursalesTableAdapter As Cat_SucursalesTableAdapter
        
        Private _cat_Tipos_UsuariosTableAdapter As Cat_Tipos_UsuariosTableAdapter
        
        Private _cat_UsuariosTableAdapter As Cat_UsuariosTableAdapter
        
        Private _configuracionesTableAdapter As ConfiguracionesTableAdapter
        
        Private _correosTableAdapter As CorreosTableAdapter
        
        Private _correosAsuntosTableAdapter As CorreosAsuntosTableAdapter
        
        Private _correosAsuntos_DetalleTableAdapter As CorreosAsuntos_DetalleTableAdapter
        
        Private _empresaTableAdapter As EmpresaTableAdapter
        
        Private _proyectosTableAdapter As ProyectosTableAdapter
        
        Private _proyectos_ActividadesTableAdapter As Proyectos_ActividadesTableAdapter
        
        Private _proyectos_AdjuntosTableAdapter As Proyectos_AdjuntosTableAdapter
        
        Private _proyectos_BeneficiariosTableAdapter As Proyectos_BeneficiariosTableAdapter
        
        Private _proyectos_MemoriasTableAdapter As Proyectos_MemoriasTableAdapter
        
        Private _proyectos_Memorias_DetalleTableAdapter As Proyectos_Memorias_DetalleTableAdapter
        
        Private _proyectos_MetasTableAdapter As Proyectos_MetasTableAdapter
        
        Private _proyectos_ObjetivosEspecificosTableAdapter As Proyectos_ObjetivosEspecificosTableAdapter
        
        Private _proyectos_PA_2010TableAdapter As Proyectos_PA_2010TableAdapter
        
        Private _proyectos_PartidasTableAdapter As Proyectos_PartidasTableAdapter
        
        Private _proyectos_PDI_2018_ObjetivosTableAdapter As Proyectos_PDI_2018_ObjetivosTableAdapter
        
        Private _proyectos_PDI_2018_PoliticasTableAdapter As Proyectos_PDI_2018_PoliticasTableAdapter
        
        Private _proyectos_RegionesTableAdapter As Proyectos_RegionesTableAdapter
        
        Private _proyectos_SubfuentesTableAdapter As Proyectos_SubfuentesTableAdapter
        
        Private _sysdiagramsTableAdapter As sysdiagramsTableAdapter
        
        Private _vision_Estrategica_PATableAdapter As Vision_Estrategica_PATableAdapter
        
        Private _vision_Estrategica_PA_LineaTableAdapter As Vision_Estrategica_PA_LineaTableAdapter
        
        Private _vision_Estrategica_PA_RetoTableAdapter As Vision_Estrategica_PA_RetoTableAdapter
        
        Private _vision_Estrategica_PA_SubprogramaTableAdapter As Vision_Estrategica_PA_SubprogramaTableAdapter
        
        Private _vision_Estrategica_PDITableAdapter As Vision_Estrategica_PDITableAdapter
        
        Private _vision_Estrategica_PDI_ObjetivosTableAdapter As Vision_Estrategica_PDI_ObjetivosTableAdapter
        
        Private _vision_Estrategica_PDI_RetosTableAdapter As Vision_Estrategica_PDI_RetosTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._ayudaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_BeneficiariosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_CapitulosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_ColoniasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_DependenciasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_DES_EDUTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_FuentesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_FuncionesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_GestionesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_indicadoresTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_LocalidadesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_MedidasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_MunicipiosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_PartidasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_ProgramasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_ProveedoresTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_ProyectosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_RegionesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_SubdependenciasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_SubfuentesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_SubprogramasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_SucursalesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cat_UsuariosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._configuracionesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._correosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._correosAsuntosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._empresaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_ActividadesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_MemoriasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_MetasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_PA_2010TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_PartidasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_RegionesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sysdiagramsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vision_Estrategica_PATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
