Namespace poa_telrelinTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As poa_telrelin) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._ayudaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ayudaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_BeneficiariosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_BeneficiariosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_CapitulosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_CapitulosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_ColoniasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_ColoniasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_DependenciasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_DependenciasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_Dependencias_FuncionesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_Dependencias_SubprogramasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_DES_EDUTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_DES_EDUTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_FuentesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_FuentesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_FuncionesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_FuncionesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_GestionesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_GestionesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_indicadoresTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_indicadoresTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_LocalidadesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_LocalidadesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_MedidasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_MedidasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_MunicipiosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_MunicipiosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_PartidasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_PartidasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_Politicas_InstitucionalesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_ProgramasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_ProgramasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_ProveedoresTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_ProveedoresTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_ProyectosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_ProyectosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_RegionesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_RegionesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_SubdependenciasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_SubdependenciasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_SubfuentesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_SubfuentesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_Subfuentes_PartidasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_SubprogramasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_SubprogramasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_SucursalesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_SucursalesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_Tipos_UsuariosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._cat_UsuariosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cat_UsuariosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._configuracionesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._configuracionesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._correosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._correosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._correosAsuntosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._correosAsuntosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._correosAsuntos_DetalleTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._empresaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._empresaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_ActividadesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_ActividadesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_AdjuntosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_BeneficiariosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_MemoriasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_MemoriasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_Memorias_DetalleTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_MetasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_MetasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_ObjetivosEspecificosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_PA_2010TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_PA_2010TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_PartidasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_PartidasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_PDI_2018_ObjetivosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_PDI_2018_PoliticasTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_RegionesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_RegionesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._proyectos_SubfuentesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._sysdiagramsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sysdiagramsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._vision_Estrategica_PATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vision_Estrategica_PATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vision_Estrategica_PA_LineaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vision_Estrategica_PA_RetoTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vision_Estrategica_PA_SubprogramaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vision_Estrategica_PDITableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            If ((Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vision_Estrategica_PDI_RetosTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Todos los TableAdapters administrados por un TableAdapterManager deben usar la misma c"& _ 
                        "adena de conexión.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager no contiene información de conexión. Establezca cada propiedad Tab"& _ 
                        "leAdapterManager TableAdapter en una instancia TableAdapter válida.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("La transacción no puede comenzar. La conexión de datos actual no es compatible con la"& _ 
                        "s transacciones o el estado actual no permite que comience la transacción.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Preparar para actualizar Ayuda
                '
                If (Not (Me._ayudaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ayudaTableAdapter, Me._ayudaTableAdapter.Connection)
                    Me._ayudaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._ayudaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._ayudaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ayudaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ayudaTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Beneficiarios
                '
                If (Not (Me._cat_BeneficiariosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_BeneficiariosTableAdapter, Me._cat_BeneficiariosTableAdapter.Connection)
                    Me._cat_BeneficiariosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_BeneficiariosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_BeneficiariosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_BeneficiariosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_BeneficiariosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Capitulos
                '
                If (Not (Me._cat_CapitulosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_CapitulosTableAdapter, Me._cat_CapitulosTableAdapter.Connection)
                    Me._cat_CapitulosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_CapitulosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_CapitulosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_CapitulosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_CapitulosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Colonias
                '
                If (Not (Me._cat_ColoniasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_ColoniasTableAdapter, Me._cat_ColoniasTableAdapter.Connection)
                    Me._cat_ColoniasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ColoniasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_ColoniasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_ColoniasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_ColoniasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Dependencias
                '
                If (Not (Me._cat_DependenciasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_DependenciasTableAdapter, Me._cat_DependenciasTableAdapter.Connection)
                    Me._cat_DependenciasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_DependenciasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_DependenciasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_DependenciasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_DependenciasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Dependencias_Funciones
                '
                If (Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_Dependencias_FuncionesTableAdapter, Me._cat_Dependencias_FuncionesTableAdapter.Connection)
                    Me._cat_Dependencias_FuncionesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Dependencias_FuncionesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_Dependencias_FuncionesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_Dependencias_FuncionesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_Dependencias_FuncionesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Dependencias_Subprogramas
                '
                If (Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_Dependencias_SubprogramasTableAdapter, Me._cat_Dependencias_SubprogramasTableAdapter.Connection)
                    Me._cat_Dependencias_SubprogramasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Dependencias_SubprogramasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_Dependencias_SubprogramasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_Dependencias_SubprogramasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_Dependencias_SubprogramasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_DES_EDU
                '
                If (Not (Me._cat_DES_EDUTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_DES_EDUTableAdapter, Me._cat_DES_EDUTableAdapter.Connection)
                    Me._cat_DES_EDUTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_DES_EDUTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_DES_EDUTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_DES_EDUTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_DES_EDUTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Fuentes
                '
                If (Not (Me._cat_FuentesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_FuentesTableAdapter, Me._cat_FuentesTableAdapter.Connection)
                    Me._cat_FuentesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_FuentesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_FuentesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_FuentesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_FuentesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Funciones
                '
                If (Not (Me._cat_FuncionesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_FuncionesTableAdapter, Me._cat_FuncionesTableAdapter.Connection)
                    Me._cat_FuncionesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_FuncionesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_FuncionesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_FuncionesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_FuncionesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Gestiones
                '
                If (Not (Me._cat_GestionesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_GestionesTableAdapter, Me._cat_GestionesTableAdapter.Connection)
                    Me._cat_GestionesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_GestionesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_GestionesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_GestionesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_GestionesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_indicadores
                '
                If (Not (Me._cat_indicadoresTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_indicadoresTableAdapter, Me._cat_indicadoresTableAdapter.Connection)
                    Me._cat_indicadoresTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_indicadoresTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_indicadoresTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_indicadoresTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_indicadoresTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Localidades
                '
                If (Not (Me._cat_LocalidadesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_LocalidadesTableAdapter, Me._cat_LocalidadesTableAdapter.Connection)
                    Me._cat_LocalidadesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_LocalidadesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_LocalidadesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_LocalidadesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_LocalidadesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Medidas
                '
                If (Not (Me._cat_MedidasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_MedidasTableAdapter, Me._cat_MedidasTableAdapter.Connection)
                    Me._cat_MedidasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_MedidasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_MedidasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_MedidasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_MedidasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Municipios
                '
                If (Not (Me._cat_MunicipiosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_MunicipiosTableAdapter, Me._cat_MunicipiosTableAdapter.Connection)
                    Me._cat_MunicipiosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_MunicipiosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_MunicipiosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_MunicipiosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_MunicipiosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Partidas
                '
                If (Not (Me._cat_PartidasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_PartidasTableAdapter, Me._cat_PartidasTableAdapter.Connection)
                    Me._cat_PartidasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_PartidasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_PartidasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_PartidasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_PartidasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Politicas_Institucionales
                '
                If (Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_Politicas_InstitucionalesTableAdapter, Me._cat_Politicas_InstitucionalesTableAdapter.Connection)
                    Me._cat_Politicas_InstitucionalesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Politicas_InstitucionalesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_Politicas_InstitucionalesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_Politicas_InstitucionalesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_Politicas_InstitucionalesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Programas
                '
                If (Not (Me._cat_ProgramasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_ProgramasTableAdapter, Me._cat_ProgramasTableAdapter.Connection)
                    Me._cat_ProgramasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ProgramasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_ProgramasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_ProgramasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_ProgramasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Proveedores
                '
                If (Not (Me._cat_ProveedoresTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_ProveedoresTableAdapter, Me._cat_ProveedoresTableAdapter.Connection)
                    Me._cat_ProveedoresTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ProveedoresTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_ProveedoresTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_ProveedoresTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_ProveedoresTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Proyectos
                '
                If (Not (Me._cat_ProyectosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_ProyectosTableAdapter, Me._cat_ProyectosTableAdapter.Connection)
                    Me._cat_ProyectosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ProyectosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_ProyectosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_ProyectosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_ProyectosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Regiones
                '
                If (Not (Me._cat_RegionesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_RegionesTableAdapter, Me._cat_RegionesTableAdapter.Connection)
                    Me._cat_RegionesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_RegionesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_RegionesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_RegionesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_RegionesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Subdependencias
                '
                If (Not (Me._cat_SubdependenciasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_SubdependenciasTableAdapter, Me._cat_SubdependenciasTableAdapter.Connection)
                    Me._cat_SubdependenciasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SubdependenciasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_SubdependenciasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_SubdependenciasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_SubdependenciasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Subfuentes
                '
                If (Not (Me._cat_SubfuentesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_SubfuentesTableAdapter, Me._cat_SubfuentesTableAdapter.Connection)
                    Me._cat_SubfuentesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SubfuentesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_SubfuentesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_SubfuentesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_SubfuentesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Subfuentes_Partidas
                '
                If (Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_Subfuentes_PartidasTableAdapter, Me._cat_Subfuentes_PartidasTableAdapter.Connection)
                    Me._cat_Subfuentes_PartidasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Subfuentes_PartidasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_Subfuentes_PartidasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_Subfuentes_PartidasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_Subfuentes_PartidasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Subprogramas
                '
                If (Not (Me._cat_SubprogramasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_SubprogramasTableAdapter, Me._cat_SubprogramasTableAdapter.Connection)
                    Me._cat_SubprogramasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SubprogramasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_SubprogramasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_SubprogramasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_SubprogramasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Sucursales
                '
                If (Not (Me._cat_SucursalesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_SucursalesTableAdapter, Me._cat_SucursalesTableAdapter.Connection)
                    Me._cat_SucursalesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SucursalesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_SucursalesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_SucursalesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_SucursalesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Tipos_Usuarios
                '
                If (Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_Tipos_UsuariosTableAdapter, Me._cat_Tipos_UsuariosTableAdapter.Connection)
                    Me._cat_Tipos_UsuariosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Tipos_UsuariosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_Tipos_UsuariosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_Tipos_UsuariosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_Tipos_UsuariosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar cat_Usuarios
                '
                If (Not (Me._cat_UsuariosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cat_UsuariosTableAdapter, Me._cat_UsuariosTableAdapter.Connection)
                    Me._cat_UsuariosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_UsuariosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._cat_UsuariosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cat_UsuariosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cat_UsuariosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar configuraciones
                '
                If (Not (Me._configuracionesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._configuracionesTableAdapter, Me._configuracionesTableAdapter.Connection)
                    Me._configuracionesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._configuracionesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._configuracionesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._configuracionesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._configuracionesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar correos
                '
                If (Not (Me._correosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._correosTableAdapter, Me._correosTableAdapter.Connection)
                    Me._correosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._correosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._correosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._correosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._correosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar correosAsuntos
                '
                If (Not (Me._correosAsuntosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._correosAsuntosTableAdapter, Me._correosAsuntosTableAdapter.Connection)
                    Me._correosAsuntosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._correosAsuntosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._correosAsuntosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._correosAsuntosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._correosAsuntosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar correosAsuntos_Detalle
                '
                If (Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._correosAsuntos_DetalleTableAdapter, Me._correosAsuntos_DetalleTableAdapter.Connection)
                    Me._correosAsuntos_DetalleTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._correosAsuntos_DetalleTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._correosAsuntos_DetalleTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._correosAsuntos_DetalleTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._correosAsuntos_DetalleTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar empresa
                '
                If (Not (Me._empresaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._empresaTableAdapter, Me._empresaTableAdapter.Connection)
                    Me._empresaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._empresaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._empresaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._empresaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._empresaTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos
                '
                If (Not (Me._proyectosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectosTableAdapter, Me._proyectosTableAdapter.Connection)
                    Me._proyectosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Actividades
                '
                If (Not (Me._proyectos_ActividadesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_ActividadesTableAdapter, Me._proyectos_ActividadesTableAdapter.Connection)
                    Me._proyectos_ActividadesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_ActividadesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_ActividadesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_ActividadesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_ActividadesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Adjuntos
                '
                If (Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_AdjuntosTableAdapter, Me._proyectos_AdjuntosTableAdapter.Connection)
                    Me._proyectos_AdjuntosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_AdjuntosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_AdjuntosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_AdjuntosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_AdjuntosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Beneficiarios
                '
                If (Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_BeneficiariosTableAdapter, Me._proyectos_BeneficiariosTableAdapter.Connection)
                    Me._proyectos_BeneficiariosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_BeneficiariosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_BeneficiariosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_BeneficiariosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_BeneficiariosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Memorias
                '
                If (Not (Me._proyectos_MemoriasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_MemoriasTableAdapter, Me._proyectos_MemoriasTableAdapter.Connection)
                    Me._proyectos_MemoriasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_MemoriasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_MemoriasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_MemoriasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_MemoriasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Memorias_Detalle
                '
                If (Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_Memorias_DetalleTableAdapter, Me._proyectos_Memorias_DetalleTableAdapter.Connection)
                    Me._proyectos_Memorias_DetalleTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_Memorias_DetalleTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_Memorias_DetalleTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_Memorias_DetalleTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_Memorias_DetalleTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Metas
                '
                If (Not (Me._proyectos_MetasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_MetasTableAdapter, Me._proyectos_MetasTableAdapter.Connection)
                    Me._proyectos_MetasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_MetasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_MetasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_MetasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_MetasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_ObjetivosEspecificos
                '
                If (Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_ObjetivosEspecificosTableAdapter, Me._proyectos_ObjetivosEspecificosTableAdapter.Connection)
                    Me._proyectos_ObjetivosEspecificosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_ObjetivosEspecificosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_ObjetivosEspecificosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_ObjetivosEspecificosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_ObjetivosEspecificosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_PA_2010
                '
                If (Not (Me._proyectos_PA_2010TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_PA_2010TableAdapter, Me._proyectos_PA_2010TableAdapter.Connection)
                    Me._proyectos_PA_2010TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PA_2010TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_PA_2010TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_PA_2010TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_PA_2010TableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Partidas
                '
                If (Not (Me._proyectos_PartidasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_PartidasTableAdapter, Me._proyectos_PartidasTableAdapter.Connection)
                    Me._proyectos_PartidasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PartidasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_PartidasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_PartidasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_PartidasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_PDI_2018_Objetivos
                '
                If (Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_PDI_2018_ObjetivosTableAdapter, Me._proyectos_PDI_2018_ObjetivosTableAdapter.Connection)
                    Me._proyectos_PDI_2018_ObjetivosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PDI_2018_ObjetivosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_PDI_2018_ObjetivosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_PDI_2018_ObjetivosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_PDI_2018_ObjetivosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_PDI_2018_Politicas
                '
                If (Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_PDI_2018_PoliticasTableAdapter, Me._proyectos_PDI_2018_PoliticasTableAdapter.Connection)
                    Me._proyectos_PDI_2018_PoliticasTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PDI_2018_PoliticasTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_PDI_2018_PoliticasTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_PDI_2018_PoliticasTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_PDI_2018_PoliticasTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Regiones
                '
                If (Not (Me._proyectos_RegionesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_RegionesTableAdapter, Me._proyectos_RegionesTableAdapter.Connection)
                    Me._proyectos_RegionesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_RegionesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_RegionesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_RegionesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_RegionesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar proyectos_Subfuentes
                '
                If (Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._proyectos_SubfuentesTableAdapter, Me._proyectos_SubfuentesTableAdapter.Connection)
                    Me._proyectos_SubfuentesTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_SubfuentesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._proyectos_SubfuentesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._proyectos_SubfuentesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._proyectos_SubfuentesTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar sysdiagrams
                '
                If (Not (Me._sysdiagramsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sysdiagramsTableAdapter, Me._sysdiagramsTableAdapter.Connection)
                    Me._sysdiagramsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sysdiagramsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sysdiagramsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sysdiagramsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sysdiagramsTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar vision_Estrategica_PA
                '
                If (Not (Me._vision_Estrategica_PATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vision_Estrategica_PATableAdapter, Me._vision_Estrategica_PATableAdapter.Connection)
                    Me._vision_Estrategica_PATableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PATableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vision_Estrategica_PATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vision_Estrategica_PATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vision_Estrategica_PATableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar vision_Estrategica_PA_Linea
                '
                If (Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vision_Estrategica_PA_LineaTableAdapter, Me._vision_Estrategica_PA_LineaTableAdapter.Connection)
                    Me._vision_Estrategica_PA_LineaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PA_LineaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vision_Estrategica_PA_LineaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vision_Estrategica_PA_LineaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vision_Estrategica_PA_LineaTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar vision_Estrategica_PA_Reto
                '
                If (Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vision_Estrategica_PA_RetoTableAdapter, Me._vision_Estrategica_PA_RetoTableAdapter.Connection)
                    Me._vision_Estrategica_PA_RetoTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PA_RetoTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vision_Estrategica_PA_RetoTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vision_Estrategica_PA_RetoTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vision_Estrategica_PA_RetoTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar vision_Estrategica_PA_Subprograma
                '
                If (Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vision_Estrategica_PA_SubprogramaTableAdapter, Me._vision_Estrategica_PA_SubprogramaTableAdapter.Connection)
                    Me._vision_Estrategica_PA_SubprogramaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PA_SubprogramaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vision_Estrategica_PA_SubprogramaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vision_Estrategica_PA_SubprogramaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vision_Estrategica_PA_SubprogramaTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar vision_Estrategica_PDI
                '
                If (Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vision_Estrategica_PDITableAdapter, Me._vision_Estrategica_PDITableAdapter.Connection)
                    Me._vision_Estrategica_PDITableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PDITableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vision_Estrategica_PDITableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vision_Estrategica_PDITableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vision_Estrategica_PDITableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar vision_Estrategica_PDI_Objetivos
                '
                If (Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vision_Estrategica_PDI_ObjetivosTableAdapter, Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Connection)
                    Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Preparar para actualizar vision_Estrategica_PDI_Retos
                '
                If (Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vision_Estrategica_PDI_RetosTableAdapter, Me._vision_Estrategica_PDI_RetosTableAdapter.Connection)
                    Me._vision_Estrategica_PDI_RetosTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PDI_RetosTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._vision_Estrategica_PDI_RetosTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vision_Estrategica_PDI_RetosTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vision_Estrategica_PDI_RetosTableAdapter.Adapter)
                    End If
                End If
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Confirmar la actualización.
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Comportamiento si hay un error.
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._ayudaTableAdapter) Is Nothing) Then
                    Me._ayudaTableAdapter.Connection = CType(revertConnections(Me._ayudaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._ayudaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_BeneficiariosTableAdapter) Is Nothing) Then
                    Me._cat_BeneficiariosTableAdapter.Connection = CType(revertConnections(Me._cat_BeneficiariosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_BeneficiariosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_CapitulosTableAdapter) Is Nothing) Then
                    Me._cat_CapitulosTableAdapter.Connection = CType(revertConnections(Me._cat_CapitulosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_CapitulosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_ColoniasTableAdapter) Is Nothing) Then
                    Me._cat_ColoniasTableAdapter.Connection = CType(revertConnections(Me._cat_ColoniasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ColoniasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_DependenciasTableAdapter) Is Nothing) Then
                    Me._cat_DependenciasTableAdapter.Connection = CType(revertConnections(Me._cat_DependenciasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_DependenciasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing) Then
                    Me._cat_Dependencias_FuncionesTableAdapter.Connection = CType(revertConnections(Me._cat_Dependencias_FuncionesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Dependencias_FuncionesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing) Then
                    Me._cat_Dependencias_SubprogramasTableAdapter.Connection = CType(revertConnections(Me._cat_Dependencias_SubprogramasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Dependencias_SubprogramasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_DES_EDUTableAdapter) Is Nothing) Then
                    Me._cat_DES_EDUTableAdapter.Connection = CType(revertConnections(Me._cat_DES_EDUTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_DES_EDUTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_FuentesTableAdapter) Is Nothing) Then
                    Me._cat_FuentesTableAdapter.Connection = CType(revertConnections(Me._cat_FuentesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_FuentesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_FuncionesTableAdapter) Is Nothing) Then
                    Me._cat_FuncionesTableAdapter.Connection = CType(revertConnections(Me._cat_FuncionesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_FuncionesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_GestionesTableAdapter) Is Nothing) Then
                    Me._cat_GestionesTableAdapter.Connection = CType(revertConnections(Me._cat_GestionesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_GestionesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_indicadoresTableAdapter) Is Nothing) Then
                    Me._cat_indicadoresTableAdapter.Connection = CType(revertConnections(Me._cat_indicadoresTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_indicadoresTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_LocalidadesTableAdapter) Is Nothing) Then
                    Me._cat_LocalidadesTableAdapter.Connection = CType(revertConnections(Me._cat_LocalidadesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_LocalidadesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_MedidasTableAdapter) Is Nothing) Then
                    Me._cat_MedidasTableAdapter.Connection = CType(revertConnections(Me._cat_MedidasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_MedidasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_MunicipiosTableAdapter) Is Nothing) Then
                    Me._cat_MunicipiosTableAdapter.Connection = CType(revertConnections(Me._cat_MunicipiosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_MunicipiosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_PartidasTableAdapter) Is Nothing) Then
                    Me._cat_PartidasTableAdapter.Connection = CType(revertConnections(Me._cat_PartidasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_PartidasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing) Then
                    Me._cat_Politicas_InstitucionalesTableAdapter.Connection = CType(revertConnections(Me._cat_Politicas_InstitucionalesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Politicas_InstitucionalesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_ProgramasTableAdapter) Is Nothing) Then
                    Me._cat_ProgramasTableAdapter.Connection = CType(revertConnections(Me._cat_ProgramasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ProgramasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_ProveedoresTableAdapter) Is Nothing) Then
                    Me._cat_ProveedoresTableAdapter.Connection = CType(revertConnections(Me._cat_ProveedoresTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ProveedoresTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_ProyectosTableAdapter) Is Nothing) Then
                    Me._cat_ProyectosTableAdapter.Connection = CType(revertConnections(Me._cat_ProyectosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_ProyectosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_RegionesTableAdapter) Is Nothing) Then
                    Me._cat_RegionesTableAdapter.Connection = CType(revertConnections(Me._cat_RegionesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_RegionesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_SubdependenciasTableAdapter) Is Nothing) Then
                    Me._cat_SubdependenciasTableAdapter.Connection = CType(revertConnections(Me._cat_SubdependenciasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SubdependenciasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_SubfuentesTableAdapter) Is Nothing) Then
                    Me._cat_SubfuentesTableAdapter.Connection = CType(revertConnections(Me._cat_SubfuentesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SubfuentesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing) Then
                    Me._cat_Subfuentes_PartidasTableAdapter.Connection = CType(revertConnections(Me._cat_Subfuentes_PartidasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Subfuentes_PartidasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_SubprogramasTableAdapter) Is Nothing) Then
                    Me._cat_SubprogramasTableAdapter.Connection = CType(revertConnections(Me._cat_SubprogramasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SubprogramasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_SucursalesTableAdapter) Is Nothing) Then
                    Me._cat_SucursalesTableAdapter.Connection = CType(revertConnections(Me._cat_SucursalesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_SucursalesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing) Then
                    Me._cat_Tipos_UsuariosTableAdapter.Connection = CType(revertConnections(Me._cat_Tipos_UsuariosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_Tipos_UsuariosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cat_UsuariosTableAdapter) Is Nothing) Then
                    Me._cat_UsuariosTableAdapter.Connection = CType(revertConnections(Me._cat_UsuariosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._cat_UsuariosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._configuracionesTableAdapter) Is Nothing) Then
                    Me._configuracionesTableAdapter.Connection = CType(revertConnections(Me._configuracionesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._configuracionesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._correosTableAdapter) Is Nothing) Then
                    Me._correosTableAdapter.Connection = CType(revertConnections(Me._correosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._correosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._correosAsuntosTableAdapter) Is Nothing) Then
                    Me._correosAsuntosTableAdapter.Connection = CType(revertConnections(Me._correosAsuntosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._correosAsuntosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing) Then
                    Me._correosAsuntos_DetalleTableAdapter.Connection = CType(revertConnections(Me._correosAsuntos_DetalleTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._correosAsuntos_DetalleTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._empresaTableAdapter) Is Nothing) Then
                    Me._empresaTableAdapter.Connection = CType(revertConnections(Me._empresaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._empresaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectosTableAdapter) Is Nothing) Then
                    Me._proyectosTableAdapter.Connection = CType(revertConnections(Me._proyectosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_ActividadesTableAdapter) Is Nothing) Then
                    Me._proyectos_ActividadesTableAdapter.Connection = CType(revertConnections(Me._proyectos_ActividadesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_ActividadesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing) Then
                    Me._proyectos_AdjuntosTableAdapter.Connection = CType(revertConnections(Me._proyectos_AdjuntosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_AdjuntosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing) Then
                    Me._proyectos_BeneficiariosTableAdapter.Connection = CType(revertConnections(Me._proyectos_BeneficiariosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_BeneficiariosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_MemoriasTableAdapter) Is Nothing) Then
                    Me._proyectos_MemoriasTableAdapter.Connection = CType(revertConnections(Me._proyectos_MemoriasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_MemoriasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing) Then
                    Me._proyectos_Memorias_DetalleTableAdapter.Connection = CType(revertConnections(Me._proyectos_Memorias_DetalleTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_Memorias_DetalleTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_MetasTableAdapter) Is Nothing) Then
                    Me._proyectos_MetasTableAdapter.Connection = CType(revertConnections(Me._proyectos_MetasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_MetasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing) Then
                    Me._proyectos_ObjetivosEspecificosTableAdapter.Connection = CType(revertConnections(Me._proyectos_ObjetivosEspecificosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_ObjetivosEspecificosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_PA_2010TableAdapter) Is Nothing) Then
                    Me._proyectos_PA_2010TableAdapter.Connection = CType(revertConnections(Me._proyectos_PA_2010TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PA_2010TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_PartidasTableAdapter) Is Nothing) Then
                    Me._proyectos_PartidasTableAdapter.Connection = CType(revertConnections(Me._proyectos_PartidasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PartidasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing) Then
                    Me._proyectos_PDI_2018_ObjetivosTableAdapter.Connection = CType(revertConnections(Me._proyectos_PDI_2018_ObjetivosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PDI_2018_ObjetivosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing) Then
                    Me._proyectos_PDI_2018_PoliticasTableAdapter.Connection = CType(revertConnections(Me._proyectos_PDI_2018_PoliticasTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_PDI_2018_PoliticasTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_RegionesTableAdapter) Is Nothing) Then
                    Me._proyectos_RegionesTableAdapter.Connection = CType(revertConnections(Me._proyectos_RegionesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_RegionesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing) Then
                    Me._proyectos_SubfuentesTableAdapter.Connection = CType(revertConnections(Me._proyectos_SubfuentesTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._proyectos_SubfuentesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sysdiagramsTableAdapter) Is Nothing) Then
                    Me._sysdiagramsTableAdapter.Connection = CType(revertConnections(Me._sysdiagramsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sysdiagramsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vision_Estrategica_PATableAdapter) Is Nothing) Then
                    Me._vision_Estrategica_PATableAdapter.Connection = CType(revertConnections(Me._vision_Estrategica_PATableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing) Then
                    Me._vision_Estrategica_PA_LineaTableAdapter.Connection = CType(revertConnections(Me._vision_Estrategica_PA_LineaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PA_LineaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing) Then
                    Me._vision_Estrategica_PA_RetoTableAdapter.Connection = CType(revertConnections(Me._vision_Estrategica_PA_RetoTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PA_RetoTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing) Then
                    Me._vision_Estrategica_PA_SubprogramaTableAdapter.Connection = CType(revertConnections(Me._vision_Estrategica_PA_SubprogramaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PA_SubprogramaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing) Then
                    Me._vision_Estrategica_PDITableAdapter.Connection = CType(revertConnections(Me._vision_Estrategica_PDITableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PDITableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing) Then
                    Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Connection = CType(revertConnections(Me._vision_Estrategica_PDI_ObjetivosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing) Then
                    Me._vision_Estrategica_PDI_RetosTableAdapter.Connection = CType(revertConnections(Me._vision_Estrategica_PDI_RetosTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._vision_Estrategica_PDI_RetosTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
