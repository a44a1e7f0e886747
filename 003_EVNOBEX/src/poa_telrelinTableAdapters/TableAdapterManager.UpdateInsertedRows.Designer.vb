Option Strict Off
Option Explicit On

Namespace poa_telrelinTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As poa_telrelin, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._cat_DES_EDUTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_DES_EDU.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_DES_EDUTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_DependenciasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_DependenciasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_UsuariosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Usuarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_UsuariosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_FuncionesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Funciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_FuncionesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_SubdependenciasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Subdependencias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_SubdependenciasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_ProgramasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Programas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_ProgramasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_SubprogramasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Subprogramas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_SubprogramasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_ObjetivosEspecificos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_ObjetivosEspecificosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_FuentesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Fuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_FuentesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_RegionesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Regiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_RegionesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDITableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_MetasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Metas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_MetasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_ActividadesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Actividades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_ActividadesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._correosAsuntosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CorreosAsuntos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._correosAsuntosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI_Retos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDI_RetosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI_Objetivos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._correosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Correos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._correosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_SubfuentesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Subfuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_SubfuentesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_MunicipiosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Municipios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_MunicipiosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Politicas_Institucionales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_Politicas_InstitucionalesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._configuracionesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Configuraciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._configuracionesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.CorreosAsuntos_Detalle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._correosAsuntos_DetalleTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._empresaTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Empresa.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._empresaTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Subfuentes_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_Subfuentes_PartidasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_SucursalesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Sucursales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_SucursalesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Tipos_Usuarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_Tipos_UsuariosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Memorias_Detalle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_Memorias_DetalleTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_PA_2010TableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PA_2010.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_PA_2010TableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_PartidasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_PartidasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Adjuntos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_AdjuntosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Beneficiarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_BeneficiariosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_MemoriasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Memorias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_MemoriasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_ProyectosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Proyectos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_ProyectosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_ColoniasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Colonias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_ColoniasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias_Funciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_Dependencias_FuncionesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias_Subprogramas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_Dependencias_SubprogramasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._ayudaTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Ayuda.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._ayudaTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_BeneficiariosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Beneficiarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_BeneficiariosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_CapitulosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Capitulos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_CapitulosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_MedidasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Medidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_MedidasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_PartidasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_PartidasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_ProveedoresTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Proveedores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_ProveedoresTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_GestionesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Gestiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_GestionesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_indicadoresTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.cat_indicadores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_indicadoresTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._cat_LocalidadesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Cat_Localidades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._cat_LocalidadesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PDI_2018_Objetivos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_PDI_2018_ObjetivosTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._sysdiagramsTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.sysdiagrams.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._sysdiagramsTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PATableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PATableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Linea.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_LineaTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PDI_2018_Politicas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_PDI_2018_PoliticasTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_RegionesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Regiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_RegionesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Subfuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._proyectos_SubfuentesTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Reto.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_RetoTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing) Then
                Dim affectedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Subprograma.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (affectedRows) Is Nothing)  _
                            AndAlso (0 < affectedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_SubprogramaTableAdapter.Update(affectedRows))
                    allAddedRows.AddRange(affectedRows)
                End If
            End If
            Return result
        End Function
    End Class
    
End Namespace
