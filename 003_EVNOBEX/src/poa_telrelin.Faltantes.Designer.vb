Option Strict Off
Option Explicit On

'''<summary>
'''Piezas del código generado de poa_telrelin que faltaban: clases de filas, eventos de fila,
'''tablas y miembros que los demás archivos del conjunto de datos llaman.
'''</summary>
Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public ReadOnly Property Ayuda() As AyudaDataTable
        Get
            Return Me.tableAyuda
        End Get
    End Property

    Public ReadOnly Property Cat_Beneficiarios() As Cat_BeneficiariosDataTable
        Get
            Return Me.tableCat_Beneficiarios
        End Get
    End Property

    Public ReadOnly Property Cat_Capitulos() As Cat_CapitulosDataTable
        Get
            Return Me.tableCat_Capitulos
        End Get
    End Property

    Public ReadOnly Property Cat_Colonias() As Cat_ColoniasDataTable
        Get
            Return Me.tableCat_Colonias
        End Get
    End Property

    Public ReadOnly Property Cat_Dependencias() As Cat_DependenciasDataTable
        Get
            Return Me.tableCat_Dependencias
        End Get
    End Property

    Public ReadOnly Property Cat_Dependencias_Funciones() As Cat_Dependencias_FuncionesDataTable
        Get
            Return Me.tableCat_Dependencias_Funciones
        End Get
    End Property

    Public ReadOnly Property Cat_Dependencias_Subprogramas() As Cat_Dependencias_SubprogramasDataTable
        Get
            Return Me.tableCat_Dependencias_Subprogramas
        End Get
    End Property

    Public ReadOnly Property Cat_DES_EDU() As Cat_DES_EDUDataTable
        Get
            Return Me.tableCat_DES_EDU
        End Get
    End Property

    Public ReadOnly Property Cat_Fuentes() As Cat_FuentesDataTable
        Get
            Return Me.tableCat_Fuentes
        End Get
    End Property

    Public ReadOnly Property Cat_Funciones() As Cat_FuncionesDataTable
        Get
            Return Me.tableCat_Funciones
        End Get
    End Property

    Public ReadOnly Property Cat_Gestiones() As Cat_GestionesDataTable
        Get
            Return Me.tableCat_Gestiones
        End Get
    End Property

    Public ReadOnly Property cat_indicadores() As cat_indicadoresDataTable
        Get
            Return Me.tablecat_indicadores
        End Get
    End Property

    Public ReadOnly Property Cat_Localidades() As Cat_LocalidadesDataTable
        Get
            Return Me.tableCat_Localidades
        End Get
    End Property

    Public ReadOnly Property Cat_Medidas() As Cat_MedidasDataTable
        Get
            Return Me.tableCat_Medidas
        End Get
    End Property

    Public ReadOnly Property Cat_Municipios() As Cat_MunicipiosDataTable
        Get
            Return Me.tableCat_Municipios
        End Get
    End Property

    Public ReadOnly Property Cat_Partidas() As Cat_PartidasDataTable
        Get
            Return Me.tableCat_Partidas
        End Get
    End Property

    Public ReadOnly Property Cat_Politicas_Institucionales() As Cat_Politicas_InstitucionalesDataTable
        Get
            Return Me.tableCat_Politicas_Institucionales
        End Get
    End Property

    Public ReadOnly Property Cat_Programas() As Cat_ProgramasDataTable
        Get
            Return Me.tableCat_Programas
        End Get
    End Property

    Public ReadOnly Property Cat_Proveedores() As Cat_ProveedoresDataTable
        Get
            Return Me.tableCat_Proveedores
        End Get
    End Property

    Public ReadOnly Property Cat_Proyectos() As Cat_ProyectosDataTable
        Get
            Return Me.tableCat_Proyectos
        End Get
    End Property

    Public ReadOnly Property Cat_Regiones() As Cat_RegionesDataTable
        Get
            Return Me.tableCat_Regiones
        End Get
    End Property

    Public ReadOnly Property Cat_Subdependencias() As Cat_SubdependenciasDataTable
        Get
            Return Me.tableCat_Subdependencias
        End Get
    End Property

    Public ReadOnly Property Cat_Subfuentes() As Cat_SubfuentesDataTable
        Get
            Return Me.tableCat_Subfuentes
        End Get
    End Property

    Public ReadOnly Property Cat_Subfuentes_Partidas() As Cat_Subfuentes_PartidasDataTable
        Get
            Return Me.tableCat_Subfuentes_Partidas
        End Get
    End Property

    Public ReadOnly Property Cat_Subprogramas() As Cat_SubprogramasDataTable
        Get
            Return Me.tableCat_Subprogramas
        End Get
    End Property

    Public ReadOnly Property Cat_Sucursales() As Cat_SucursalesDataTable
        Get
            Return Me.tableCat_Sucursales
        End Get
    End Property

    Public ReadOnly Property Cat_Tipos_Usuarios() As Cat_Tipos_UsuariosDataTable
        Get
            Return Me.tableCat_Tipos_Usuarios
        End Get
    End Property

    Public ReadOnly Property Cat_Usuarios() As Cat_UsuariosDataTable
        Get
            Return Me.tableCat_Usuarios
        End Get
    End Property

    Public ReadOnly Property Configuraciones() As ConfiguracionesDataTable
        Get
            Return Me.tableConfiguraciones
        End Get
    End Property

    Public ReadOnly Property Correos() As CorreosDataTable
        Get
            Return Me.tableCorreos
        End Get
    End Property

    Public ReadOnly Property CorreosAsuntos() As CorreosAsuntosDataTable
        Get
            Return Me.tableCorreosAsuntos
        End Get
    End Property

    Public ReadOnly Property CorreosAsuntos_Detalle() As CorreosAsuntos_DetalleDataTable
        Get
            Return Me.tableCorreosAsuntos_Detalle
        End Get
    End Property

    Public ReadOnly Property Empresa() As EmpresaDataTable
        Get
            Return Me.tableEmpresa
        End Get
    End Property

    Public ReadOnly Property Proyectos() As ProyectosDataTable
        Get
            Return Me.tableProyectos
        End Get
    End Property

    Public ReadOnly Property Proyectos_Actividades() As Proyectos_ActividadesDataTable
        Get
            Return Me.tableProyectos_Actividades
        End Get
    End Property

    Public ReadOnly Property Proyectos_Adjuntos() As Proyectos_AdjuntosDataTable
        Get
            Return Me.tableProyectos_Adjuntos
        End Get
    End Property

    Public ReadOnly Property Proyectos_Beneficiarios() As Proyectos_BeneficiariosDataTable
        Get
            Return Me.tableProyectos_Beneficiarios
        End Get
    End Property

    Public ReadOnly Property Proyectos_Memorias() As Proyectos_MemoriasDataTable
        Get
            Return Me.tableProyectos_Memorias
        End Get
    End Property

    Public ReadOnly Property Proyectos_Memorias_Detalle() As Proyectos_Memorias_DetalleDataTable
        Get
            Return Me.tableProyectos_Memorias_Detalle
        End Get
    End Property

    Public ReadOnly Property Proyectos_Metas() As Proyectos_MetasDataTable
        Get
            Return Me.tableProyectos_Metas
        End Get
    End Property

    Public ReadOnly Property Proyectos_ObjetivosEspecificos() As Proyectos_ObjetivosEspecificosDataTable
        Get
            Return Me.tableProyectos_ObjetivosEspecificos
        End Get
    End Property

    Public ReadOnly Property Proyectos_PA_2010() As Proyectos_PA_2010DataTable
        Get
            Return Me.tableProyectos_PA_2010
        End Get
    End Property

    Public ReadOnly Property Proyectos_Partidas() As Proyectos_PartidasDataTable
        Get
            Return Me.tableProyectos_Partidas
        End Get
    End Property

    Public ReadOnly Property Proyectos_PDI_2018_Objetivos() As Proyectos_PDI_2018_ObjetivosDataTable
        Get
            Return Me.tableProyectos_PDI_2018_Objetivos
        End Get
    End Property

    Public ReadOnly Property Proyectos_PDI_2018_Politicas() As Proyectos_PDI_2018_PoliticasDataTable
        Get
            Return Me.tableProyectos_PDI_2018_Politicas
        End Get
    End Property

    Public ReadOnly Property Proyectos_Regiones() As Proyectos_RegionesDataTable
        Get
            Return Me.tableProyectos_Regiones
        End Get
    End Property

    Public ReadOnly Property Proyectos_Subfuentes() As Proyectos_SubfuentesDataTable
        Get
            Return Me.tableProyectos_Subfuentes
        End Get
    End Property

    Public ReadOnly Property sysdiagrams() As sysdiagramsDataTable
        Get
            Return Me.tablesysdiagrams
        End Get
    End Property

    Public ReadOnly Property Vision_Estrategica_PA() As Vision_Estrategica_PADataTable
        Get
            Return Me.tableVision_Estrategica_PA
        End Get
    End Property

    Public ReadOnly Property Vision_Estrategica_PA_Linea() As Vision_Estrategica_PA_LineaDataTable
        Get
            Return Me.tableVision_Estrategica_PA_Linea
        End Get
    End Property

    Public ReadOnly Property Vision_Estrategica_PA_Reto() As Vision_Estrategica_PA_RetoDataTable
        Get
            Return Me.tableVision_Estrategica_PA_Reto
        End Get
    End Property

    Public ReadOnly Property Vision_Estrategica_PA_Subprograma() As Vision_Estrategica_PA_SubprogramaDataTable
        Get
            Return Me.tableVision_Estrategica_PA_Subprograma
        End Get
    End Property

    Public ReadOnly Property Vision_Estrategica_PDI() As Vision_Estrategica_PDIDataTable
        Get
            Return Me.tableVision_Estrategica_PDI
        End Get
    End Property

    Public ReadOnly Property Vision_Estrategica_PDI_Objetivos() As Vision_Estrategica_PDI_ObjetivosDataTable
        Get
            Return Me.tableVision_Estrategica_PDI_Objetivos
        End Get
    End Property

    Public ReadOnly Property Vision_Estrategica_PDI_Retos() As Vision_Estrategica_PDI_RetosDataTable
        Get
            Return Me.tableVision_Estrategica_PDI_Retos
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class AyudaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AyudaRow)

        Private columnId_Ayuda As Global.System.Data.DataColumn

        Private columnTema As Global.System.Data.DataColumn

        Private columnSubtema As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Ayuda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_AyudaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Ayuda
            End Get
        End Property

        Public ReadOnly Property TemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTema
            End Get
        End Property

        Public ReadOnly Property SubtemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtema
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Ayuda = MyBase.Columns("Id_Ayuda")
            Me.columnTema = MyBase.Columns("Tema")
            Me.columnSubtema = MyBase.Columns("Subtema")
        End Sub

        Private Sub InitClass()
            Me.columnId_Ayuda = New Global.System.Data.DataColumn("Id_Ayuda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Ayuda)
            Me.columnTema = New Global.System.Data.DataColumn("Tema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTema)
            Me.columnSubtema = New Global.System.Data.DataColumn("Subtema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubtema)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AyudaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AyudaRow)
        End Function
    End Class

    Partial Public Class Cat_BeneficiariosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Beneficiarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event Cat_BeneficiariosRowChanging As Cat_BeneficiariosRowChangeEventHandler

        Public Event Cat_BeneficiariosRowChanged As Cat_BeneficiariosRowChangeEventHandler

        Public Event Cat_BeneficiariosRowDeleting As Cat_BeneficiariosRowChangeEventHandler

        Public Event Cat_BeneficiariosRowDeleted As Cat_BeneficiariosRowChangeEventHandler

        Friend Sub InitVars()
            Me.columnId_Beneficiario = MyBase.Columns("Id_Beneficiario")
            Me.columnBeneficiario = MyBase.Columns("Beneficiario")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_BeneficiariosRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Beneficiarios As Cat_BeneficiariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Beneficiarios = CType(Me.Table,Cat_BeneficiariosDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_BeneficiariosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_BeneficiariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_BeneficiariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_BeneficiariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_BeneficiariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_CapitulosRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Capitulos As Cat_CapitulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Capitulos = CType(Me.Table,Cat_CapitulosDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_CapitulosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_CapitulosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_CapitulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_CapitulosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_CapitulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class Cat_ColoniasDataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnId_Colonia = MyBase.Columns("Id_Colonia")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnMunicipio = MyBase.Columns("Municipio")
            Me.columnColonia = MyBase.Columns("Colonia")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub

        Private Sub InitClass()
            Me.columnId_Colonia = New Global.System.Data.DataColumn("Id_Colonia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Colonia)
            Me.columnPais = New Global.System.Data.DataColumn("Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnMunicipio = New Global.System.Data.DataColumn("Municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMunicipio)
            Me.columnColonia = New Global.System.Data.DataColumn("Colonia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColonia)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_ColoniasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_ColoniasRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_ColoniasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Colonias As Cat_ColoniasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Colonias = CType(Me.Table,Cat_ColoniasDataTable)
        End Sub
    End Class

    Partial Public Class Cat_DependenciasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Dependencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_DES_EDUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_DES_EDU
            End Get
        End Property

        Public ReadOnly Property Id_DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Dependencia
            End Get
        End Property

        Public Event Cat_DependenciasRowChanging As Cat_DependenciasRowChangeEventHandler

        Public Event Cat_DependenciasRowChanged As Cat_DependenciasRowChangeEventHandler

        Public Event Cat_DependenciasRowDeleting As Cat_DependenciasRowChangeEventHandler

        Public Event Cat_DependenciasRowDeleted As Cat_DependenciasRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_DependenciasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Dependencias As Cat_DependenciasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Dependencias = CType(Me.Table,Cat_DependenciasDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_DependenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_DependenciasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_DependenciasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_DependenciasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_DependenciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_Dependencias_FuncionesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Dependencias_Funciones As Cat_Dependencias_FuncionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Dependencias_Funciones = CType(Me.Table,Cat_Dependencias_FuncionesDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_Dependencias_FuncionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_Dependencias_FuncionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_Dependencias_FuncionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_Dependencias_FuncionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_Dependencias_FuncionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Cat_Dependencias_SubprogramasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cat_Dependencias_SubprogramasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Dependencias_Subprogramas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_Dependencias_SubprogramasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_Dependencias_SubprogramasRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_Dependencias_SubprogramasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Dependencias_Subprogramas As Cat_Dependencias_SubprogramasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Dependencias_Subprogramas = CType(Me.Table,Cat_Dependencias_SubprogramasDataTable)
        End Sub
    End Class

    Partial Public Class Cat_DES_EDUDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_DES_EDU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_DES_EDUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_DES_EDU
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_DES_EDURow
        Inherits Global.System.Data.DataRow

        Private tableCat_DES_EDU As Cat_DES_EDUDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_DES_EDU = CType(Me.Table,Cat_DES_EDUDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_DES_EDURowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_DES_EDURowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_DES_EDURowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_DES_EDURow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_DES_EDURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_FuentesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Fuentes As Cat_FuentesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Fuentes = CType(Me.Table,Cat_FuentesDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_FuentesRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_FuentesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_FuentesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_FuentesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_FuentesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Cat_FuncionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cat_FuncionesRow)

        Private columnId_Funcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Funciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Funcion
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Funcion = MyBase.Columns("Id_Funcion")
        End Sub

        Private Sub InitClass()
            Me.columnId_Funcion = New Global.System.Data.DataColumn("Id_Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Funcion)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_FuncionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_FuncionesRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_FuncionesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Funciones As Cat_FuncionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Funciones = CType(Me.Table,Cat_FuncionesDataTable)
        End Sub
    End Class

    Partial Public Class Cat_GestionesDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Gestiones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_GestionesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Gestiones As Cat_GestionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Gestiones = CType(Me.Table,Cat_GestionesDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_GestionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_GestionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_GestionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_GestionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_GestionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class cat_indicadoresRow
        Inherits Global.System.Data.DataRow

        Private tablecat_indicadores As cat_indicadoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecat_indicadores = CType(Me.Table,cat_indicadoresDataTable)
        End Sub
    End Class

    Public Delegate Sub cat_indicadoresRowChangeEventHandler(ByVal sender As Object, ByVal e As cat_indicadoresRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class cat_indicadoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As cat_indicadoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As cat_indicadoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_LocalidadesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Localidades As Cat_LocalidadesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Localidades = CType(Me.Table,Cat_LocalidadesDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_LocalidadesRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_LocalidadesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_LocalidadesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_LocalidadesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_LocalidadesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_MedidasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Medidas As Cat_MedidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Medidas = CType(Me.Table,Cat_MedidasDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_MedidasRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_MedidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_MedidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_MedidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_MedidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_MunicipiosRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Municipios As Cat_MunicipiosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Municipios = CType(Me.Table,Cat_MunicipiosDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_MunicipiosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_MunicipiosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_MunicipiosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_MunicipiosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_MunicipiosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_PartidasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Partidas As Cat_PartidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Partidas = CType(Me.Table,Cat_PartidasDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_PartidasRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_PartidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_PartidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_PartidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_PartidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_Politicas_InstitucionalesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Politicas_Institucionales As Cat_Politicas_InstitucionalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Politicas_Institucionales = CType(Me.Table,Cat_Politicas_InstitucionalesDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_Politicas_InstitucionalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_Politicas_InstitucionalesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_Politicas_InstitucionalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_Politicas_InstitucionalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_Politicas_InstitucionalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_ProgramasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Programas As Cat_ProgramasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Programas = CType(Me.Table,Cat_ProgramasDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_ProgramasRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_ProgramasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_ProgramasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_ProgramasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_ProgramasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Cat_ProveedoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cat_ProveedoresRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Proveedores"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_ProveedoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_ProveedoresRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_ProveedoresRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Proveedores As Cat_ProveedoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Proveedores = CType(Me.Table,Cat_ProveedoresDataTable)
        End Sub
    End Class

    Partial Public Class Cat_ProyectosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Proyectos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event Cat_ProyectosRowChanging As Cat_ProyectosRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_ProyectosRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Proyectos As Cat_ProyectosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Proyectos = CType(Me.Table,Cat_ProyectosDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_ProyectosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_ProyectosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_ProyectosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_ProyectosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_ProyectosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_RegionesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Regiones As Cat_RegionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Regiones = CType(Me.Table,Cat_RegionesDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_RegionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_RegionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_RegionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_RegionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_RegionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Cat_SubdependenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cat_SubdependenciasRow)

        Private columnId_Dependencia As Global.System.Data.DataColumn

        Private columnId_Subdependencia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Subdependencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Dependencia
            End Get
        End Property

        Public ReadOnly Property Id_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subdependencia
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
        End Sub

        Private Sub InitClass()
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_SubdependenciasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_SubdependenciasRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_SubdependenciasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Subdependencias As Cat_SubdependenciasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Subdependencias = CType(Me.Table,Cat_SubdependenciasDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Cat_SubfuentesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cat_SubfuentesRow)

        Private columnId_Fuente As Global.System.Data.DataColumn

        Private columnId_Subfuente As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Subfuentes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_FuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Fuente
            End Get
        End Property

        Public ReadOnly Property Id_SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subfuente
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Fuente = MyBase.Columns("Id_Fuente")
            Me.columnId_Subfuente = MyBase.Columns("Id_Subfuente")
        End Sub

        Private Sub InitClass()
            Me.columnId_Fuente = New Global.System.Data.DataColumn("Id_Fuente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Fuente)
            Me.columnId_Subfuente = New Global.System.Data.DataColumn("Id_Subfuente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subfuente)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_SubfuentesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_SubfuentesRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_SubfuentesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Subfuentes As Cat_SubfuentesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Subfuentes = CType(Me.Table,Cat_SubfuentesDataTable)
        End Sub
    End Class

    Partial Public Class Cat_Subfuentes_PartidasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Subfuentes_Partidas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event Cat_Subfuentes_PartidasRowChanging As Cat_Subfuentes_PartidasRowChangeEventHandler

        Public Event Cat_Subfuentes_PartidasRowChanged As Cat_Subfuentes_PartidasRowChangeEventHandler

        Public Event Cat_Subfuentes_PartidasRowDeleting As Cat_Subfuentes_PartidasRowChangeEventHandler

        Public Event Cat_Subfuentes_PartidasRowDeleted As Cat_Subfuentes_PartidasRowChangeEventHandler

        Friend Sub InitVars()
            Me.columnId_Subfuente = MyBase.Columns("Id_Subfuente")
            Me.columnId_Partida = MyBase.Columns("Id_Partida")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_Subfuentes_PartidasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Subfuentes_Partidas As Cat_Subfuentes_PartidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Subfuentes_Partidas = CType(Me.Table,Cat_Subfuentes_PartidasDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_Subfuentes_PartidasRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_Subfuentes_PartidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_Subfuentes_PartidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_Subfuentes_PartidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_Subfuentes_PartidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_SubprogramasRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Subprogramas As Cat_SubprogramasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Subprogramas = CType(Me.Table,Cat_SubprogramasDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_SubprogramasRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_SubprogramasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_SubprogramasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_SubprogramasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_SubprogramasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_SucursalesRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Sucursales As Cat_SucursalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Sucursales = CType(Me.Table,Cat_SucursalesDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_SucursalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_SucursalesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_SucursalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_SucursalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_SucursalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_Tipos_UsuariosRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Tipos_Usuarios As Cat_Tipos_UsuariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Tipos_Usuarios = CType(Me.Table,Cat_Tipos_UsuariosDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_Tipos_UsuariosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_Tipos_UsuariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_Tipos_UsuariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_Tipos_UsuariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_Tipos_UsuariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Cat_UsuariosRow
        Inherits Global.System.Data.DataRow

        Private tableCat_Usuarios As Cat_UsuariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCat_Usuarios = CType(Me.Table,Cat_UsuariosDataTable)
        End Sub
    End Class

    Public Delegate Sub Cat_UsuariosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cat_UsuariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Cat_UsuariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cat_UsuariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cat_UsuariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ConfiguracionesRow
        Inherits Global.System.Data.DataRow

        Private tableConfiguraciones As ConfiguracionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfiguraciones = CType(Me.Table,ConfiguracionesDataTable)
        End Sub
    End Class

    Public Delegate Sub ConfiguracionesRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfiguracionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ConfiguracionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ConfiguracionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConfiguracionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CorreosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CorreosRow)

        Private columnId_Correo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Correos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_CorreoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Correo
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Correo = MyBase.Columns("Id_Correo")
        End Sub

        Private Sub InitClass()
            Me.columnId_Correo = New Global.System.Data.DataColumn("Id_Correo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Correo)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CorreosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CorreosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CorreosRow
        Inherits Global.System.Data.DataRow

        Private tableCorreos As CorreosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCorreos = CType(Me.Table,CorreosDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CorreosAsuntosDataTable
        Inherits Global.System.Data.TypedTableBase(Of CorreosAsuntosRow)

        Private columnId_Asunto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CorreosAsuntos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_AsuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Asunto
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Asunto = MyBase.Columns("Id_Asunto")
        End Sub

        Private Sub InitClass()
            Me.columnId_Asunto = New Global.System.Data.DataColumn("Id_Asunto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Asunto)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CorreosAsuntosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CorreosAsuntosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CorreosAsuntosRow
        Inherits Global.System.Data.DataRow

        Private tableCorreosAsuntos As CorreosAsuntosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCorreosAsuntos = CType(Me.Table,CorreosAsuntosDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CorreosAsuntos_DetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of CorreosAsuntos_DetalleRow)

        Private columnId_Correo As Global.System.Data.DataColumn

        Private columnId_Asunto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CorreosAsuntos_Detalle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_CorreoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Correo
            End Get
        End Property

        Public ReadOnly Property Id_AsuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Asunto
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Correo = MyBase.Columns("Id_Correo")
            Me.columnId_Asunto = MyBase.Columns("Id_Asunto")
        End Sub

        Private Sub InitClass()
            Me.columnId_Correo = New Global.System.Data.DataColumn("Id_Correo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Correo)
            Me.columnId_Asunto = New Global.System.Data.DataColumn("Id_Asunto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Asunto)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CorreosAsuntos_DetalleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CorreosAsuntos_DetalleRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CorreosAsuntos_DetalleRow
        Inherits Global.System.Data.DataRow

        Private tableCorreosAsuntos_Detalle As CorreosAsuntos_DetalleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCorreosAsuntos_Detalle = CType(Me.Table,CorreosAsuntos_DetalleDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class EmpresaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmpresaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Empresa"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpresaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpresaRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EmpresaRow
        Inherits Global.System.Data.DataRow

        Private tableEmpresa As EmpresaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmpresa = CType(Me.Table,EmpresaDataTable)
        End Sub
    End Class

    Partial Public Class ProyectosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Proyectos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Id_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subdependencia
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProyectosRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos As ProyectosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos = CType(Me.Table,ProyectosDataTable)
        End Sub
    End Class

    Public Delegate Sub ProyectosRowChangeEventHandler(ByVal sender As Object, ByVal e As ProyectosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class ProyectosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ProyectosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ProyectosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_ActividadesRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Actividades As Proyectos_ActividadesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Actividades = CType(Me.Table,Proyectos_ActividadesDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_ActividadesRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_ActividadesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_ActividadesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_ActividadesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_ActividadesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Proyectos_AdjuntosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Proyectos_AdjuntosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Proyectos_Adjuntos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Proyectos_AdjuntosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Proyectos_AdjuntosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_AdjuntosRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Adjuntos As Proyectos_AdjuntosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Adjuntos = CType(Me.Table,Proyectos_AdjuntosDataTable)
        End Sub
    End Class

    Partial Public Class Proyectos_BeneficiariosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Proyectos_Beneficiarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event Proyectos_BeneficiariosRowChanging As Proyectos_BeneficiariosRowChangeEventHandler

        Public Event Proyectos_BeneficiariosRowChanged As Proyectos_BeneficiariosRowChangeEventHandler

        Public Event Proyectos_BeneficiariosRowDeleting As Proyectos_BeneficiariosRowChangeEventHandler

        Public Event Proyectos_BeneficiariosRowDeleted As Proyectos_BeneficiariosRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_BeneficiariosRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Beneficiarios As Proyectos_BeneficiariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Beneficiarios = CType(Me.Table,Proyectos_BeneficiariosDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_BeneficiariosRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_BeneficiariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_BeneficiariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_BeneficiariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_BeneficiariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_MemoriasRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Memorias As Proyectos_MemoriasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Memorias = CType(Me.Table,Proyectos_MemoriasDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_MemoriasRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_MemoriasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_MemoriasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_MemoriasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_MemoriasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_Memorias_DetalleRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Memorias_Detalle As Proyectos_Memorias_DetalleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Memorias_Detalle = CType(Me.Table,Proyectos_Memorias_DetalleDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_Memorias_DetalleRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_Memorias_DetalleRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_Memorias_DetalleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_Memorias_DetalleRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_Memorias_DetalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class Proyectos_MetasDataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Id_Objetivo_EspecificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Objetivo_Especifico
            End Get
        End Property

        Public ReadOnly Property Id_MetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Meta
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Objetivo_Especifico = MyBase.Columns("Id_Objetivo_Especifico")
            Me.columnId_Meta = MyBase.Columns("Id_Meta")
            Me.columnNum_Meta = MyBase.Columns("Num_Meta")
            Me.columnMeta = MyBase.Columns("Meta")
            Me.columnModifico = MyBase.Columns("Modifico")
            Me.columnId_Indicador1 = MyBase.Columns("Id_Indicador1")
            Me.columnId_Indicador2 = MyBase.Columns("Id_Indicador2")
            Me.columnId_Indicador3 = MyBase.Columns("Id_Indicador3")
        End Sub

        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Objetivo_Especifico = New Global.System.Data.DataColumn("Id_Objetivo_Especifico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Objetivo_Especifico)
            Me.columnId_Meta = New Global.System.Data.DataColumn("Id_Meta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Meta)
            Me.columnNum_Meta = New Global.System.Data.DataColumn("Num_Meta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Meta)
            Me.columnMeta = New Global.System.Data.DataColumn("Meta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeta)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.columnId_Indicador1 = New Global.System.Data.DataColumn("Id_Indicador1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Indicador1)
            Me.columnId_Indicador2 = New Global.System.Data.DataColumn("Id_Indicador2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Indicador2)
            Me.columnId_Indicador3 = New Global.System.Data.DataColumn("Id_Indicador3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Indicador3)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Proyectos_MetasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Proyectos_MetasRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_MetasRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Metas As Proyectos_MetasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Metas = CType(Me.Table,Proyectos_MetasDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_MetasRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_MetasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_MetasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_MetasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_MetasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class Proyectos_ObjetivosEspecificosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Proyectos_ObjetivosEspecificos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Id_Objetivo_EspecificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Objetivo_Especifico
            End Get
        End Property

        Public ReadOnly Property Id_ProgramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Programa
            End Get
        End Property

        Public ReadOnly Property Id_SubprogramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subprograma
            End Get
        End Property

        Public Event Proyectos_ObjetivosEspecificosRowChanging As Proyectos_ObjetivosEspecificosRowChangeEventHandler

        Public Event Proyectos_ObjetivosEspecificosRowChanged As Proyectos_ObjetivosEspecificosRowChangeEventHandler

        Public Event Proyectos_ObjetivosEspecificosRowDeleting As Proyectos_ObjetivosEspecificosRowChangeEventHandler

        Public Event Proyectos_ObjetivosEspecificosRowDeleted As Proyectos_ObjetivosEspecificosRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_ObjetivosEspecificosRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_ObjetivosEspecificos As Proyectos_ObjetivosEspecificosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_ObjetivosEspecificos = CType(Me.Table,Proyectos_ObjetivosEspecificosDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_ObjetivosEspecificosRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_ObjetivosEspecificosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_ObjetivosEspecificosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_ObjetivosEspecificosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_ObjetivosEspecificosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_PA_2010Row
        Inherits Global.System.Data.DataRow

        Private tableProyectos_PA_2010 As Proyectos_PA_2010DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_PA_2010 = CType(Me.Table,Proyectos_PA_2010DataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_PA_2010RowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_PA_2010RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_PA_2010RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_PA_2010Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_PA_2010Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_PartidasRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Partidas As Proyectos_PartidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Partidas = CType(Me.Table,Proyectos_PartidasDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_PartidasRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_PartidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_PartidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_PartidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_PartidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_PDI_2018_ObjetivosRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_PDI_2018_Objetivos As Proyectos_PDI_2018_ObjetivosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_PDI_2018_Objetivos = CType(Me.Table,Proyectos_PDI_2018_ObjetivosDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_PDI_2018_ObjetivosRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_PDI_2018_ObjetivosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_PDI_2018_ObjetivosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_PDI_2018_ObjetivosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_PDI_2018_ObjetivosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_PDI_2018_PoliticasRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_PDI_2018_Politicas As Proyectos_PDI_2018_PoliticasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_PDI_2018_Politicas = CType(Me.Table,Proyectos_PDI_2018_PoliticasDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_PDI_2018_PoliticasRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_PDI_2018_PoliticasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_PDI_2018_PoliticasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_PDI_2018_PoliticasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_PDI_2018_PoliticasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_RegionesRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Regiones As Proyectos_RegionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Regiones = CType(Me.Table,Proyectos_RegionesDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_RegionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_RegionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_RegionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_RegionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_RegionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proyectos_SubfuentesRow
        Inherits Global.System.Data.DataRow

        Private tableProyectos_Subfuentes As Proyectos_SubfuentesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProyectos_Subfuentes = CType(Me.Table,Proyectos_SubfuentesDataTable)
        End Sub
    End Class

    Public Delegate Sub Proyectos_SubfuentesRowChangeEventHandler(ByVal sender As Object, ByVal e As Proyectos_SubfuentesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Proyectos_SubfuentesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Proyectos_SubfuentesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Proyectos_SubfuentesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class sysdiagramsDataTable

        Friend Sub InitVars()
            Me.columnname = MyBase.Columns("name")
            Me.columnprincipal_id = MyBase.Columns("principal_id")
            Me.columndiagram_id = MyBase.Columns("diagram_id")
            Me.columnversion = MyBase.Columns("version")
            Me.columndefinition = MyBase.Columns("definition")
        End Sub

        Private Sub InitClass()
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnprincipal_id = New Global.System.Data.DataColumn("principal_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprincipal_id)
            Me.columndiagram_id = New Global.System.Data.DataColumn("diagram_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiagram_id)
            Me.columnversion = New Global.System.Data.DataColumn("version", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnversion)
            Me.columndefinition = New Global.System.Data.DataColumn("definition", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndefinition)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sysdiagramsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sysdiagramsRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sysdiagramsRow
        Inherits Global.System.Data.DataRow

        Private tablesysdiagrams As sysdiagramsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesysdiagrams = CType(Me.Table,sysdiagramsDataTable)
        End Sub
    End Class

    Partial Public Class Vision_Estrategica_PADataTable

        Private columnId_Funcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Vision_Estrategica_PA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Funcion
            End Get
        End Property

        Public Event Vision_Estrategica_PARowChanging As Vision_Estrategica_PARowChangeEventHandler

        Public Event Vision_Estrategica_PARowDeleting As Vision_Estrategica_PARowChangeEventHandler

        Public Event Vision_Estrategica_PARowDeleted As Vision_Estrategica_PARowChangeEventHandler

        Friend Sub InitVars()
            Me.columnId_Funcion = MyBase.Columns("Id_Funcion")
        End Sub

        Private Sub InitClass()
            Me.columnId_Funcion = New Global.System.Data.DataColumn("Id_Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Funcion)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vision_Estrategica_PARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vision_Estrategica_PARow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vision_Estrategica_PARow
        Inherits Global.System.Data.DataRow

        Private tableVision_Estrategica_PA As Vision_Estrategica_PADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVision_Estrategica_PA = CType(Me.Table,Vision_Estrategica_PADataTable)
        End Sub
    End Class

    Public Delegate Sub Vision_Estrategica_PARowChangeEventHandler(ByVal sender As Object, ByVal e As Vision_Estrategica_PARowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Vision_Estrategica_PARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vision_Estrategica_PARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vision_Estrategica_PARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vision_Estrategica_PA_LineaRow
        Inherits Global.System.Data.DataRow

        Private tableVision_Estrategica_PA_Linea As Vision_Estrategica_PA_LineaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVision_Estrategica_PA_Linea = CType(Me.Table,Vision_Estrategica_PA_LineaDataTable)
        End Sub
    End Class

    Public Delegate Sub Vision_Estrategica_PA_LineaRowChangeEventHandler(ByVal sender As Object, ByVal e As Vision_Estrategica_PA_LineaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Vision_Estrategica_PA_LineaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vision_Estrategica_PA_LineaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vision_Estrategica_PA_LineaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class Vision_Estrategica_PA_RetoDataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnId_Gestion = MyBase.Columns("Id_Gestion")
            Me.columnId_Programa = MyBase.Columns("Id_Programa")
            Me.columnId_Subprograma = MyBase.Columns("Id_Subprograma")
            Me.columnId_Reto = MyBase.Columns("Id_Reto")
            Me.columnReto = MyBase.Columns("Reto")
            Me.columnId_Funcion = MyBase.Columns("Id_Funcion")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub

        Private Sub InitClass()
            Me.columnId_Gestion = New Global.System.Data.DataColumn("Id_Gestion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Gestion)
            Me.columnId_Programa = New Global.System.Data.DataColumn("Id_Programa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Programa)
            Me.columnId_Subprograma = New Global.System.Data.DataColumn("Id_Subprograma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subprograma)
            Me.columnId_Reto = New Global.System.Data.DataColumn("Id_Reto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Reto)
            Me.columnReto = New Global.System.Data.DataColumn("Reto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReto)
            Me.columnId_Funcion = New Global.System.Data.DataColumn("Id_Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Funcion)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Vision_Estrategica_PA_RetoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Vision_Estrategica_PA_RetoRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vision_Estrategica_PA_RetoRow
        Inherits Global.System.Data.DataRow

        Private tableVision_Estrategica_PA_Reto As Vision_Estrategica_PA_RetoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVision_Estrategica_PA_Reto = CType(Me.Table,Vision_Estrategica_PA_RetoDataTable)
        End Sub
    End Class

    Public Delegate Sub Vision_Estrategica_PA_RetoRowChangeEventHandler(ByVal sender As Object, ByVal e As Vision_Estrategica_PA_RetoRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Vision_Estrategica_PA_RetoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vision_Estrategica_PA_RetoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vision_Estrategica_PA_RetoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class Vision_Estrategica_PA_SubprogramaDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Vision_Estrategica_PA_Subprograma"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event Vision_Estrategica_PA_SubprogramaRowChanging As Vision_Estrategica_PA_SubprogramaRowChangeEventHandler

        Public Event Vision_Estrategica_PA_SubprogramaRowChanged As Vision_Estrategica_PA_SubprogramaRowChangeEventHandler

        Public Event Vision_Estrategica_PA_SubprogramaRowDeleting As Vision_Estrategica_PA_SubprogramaRowChangeEventHandler

        Public Event Vision_Estrategica_PA_SubprogramaRowDeleted As Vision_Estrategica_PA_SubprogramaRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vision_Estrategica_PA_SubprogramaRow
        Inherits Global.System.Data.DataRow

        Private tableVision_Estrategica_PA_Subprograma As Vision_Estrategica_PA_SubprogramaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVision_Estrategica_PA_Subprograma = CType(Me.Table,Vision_Estrategica_PA_SubprogramaDataTable)
        End Sub
    End Class

    Public Delegate Sub Vision_Estrategica_PA_SubprogramaRowChangeEventHandler(ByVal sender As Object, ByVal e As Vision_Estrategica_PA_SubprogramaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Vision_Estrategica_PA_SubprogramaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vision_Estrategica_PA_SubprogramaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vision_Estrategica_PA_SubprogramaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vision_Estrategica_PDIRow
        Inherits Global.System.Data.DataRow

        Private tableVision_Estrategica_PDI As Vision_Estrategica_PDIDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVision_Estrategica_PDI = CType(Me.Table,Vision_Estrategica_PDIDataTable)
        End Sub
    End Class

    Public Delegate Sub Vision_Estrategica_PDIRowChangeEventHandler(ByVal sender As Object, ByVal e As Vision_Estrategica_PDIRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Vision_Estrategica_PDIRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vision_Estrategica_PDIRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vision_Estrategica_PDIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vision_Estrategica_PDI_ObjetivosRow
        Inherits Global.System.Data.DataRow

        Private tableVision_Estrategica_PDI_Objetivos As Vision_Estrategica_PDI_ObjetivosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVision_Estrategica_PDI_Objetivos = CType(Me.Table,Vision_Estrategica_PDI_ObjetivosDataTable)
        End Sub
    End Class

    Public Delegate Sub Vision_Estrategica_PDI_ObjetivosRowChangeEventHandler(ByVal sender As Object, ByVal e As Vision_Estrategica_PDI_ObjetivosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Vision_Estrategica_PDI_ObjetivosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vision_Estrategica_PDI_ObjetivosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vision_Estrategica_PDI_ObjetivosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Vision_Estrategica_PDI_RetosRow
        Inherits Global.System.Data.DataRow

        Private tableVision_Estrategica_PDI_Retos As Vision_Estrategica_PDI_RetosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVision_Estrategica_PDI_Retos = CType(Me.Table,Vision_Estrategica_PDI_RetosDataTable)
        End Sub
    End Class

    Public Delegate Sub Vision_Estrategica_PDI_RetosRowChangeEventHandler(ByVal sender As Object, ByVal e As Vision_Estrategica_PDI_RetosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class Vision_Estrategica_PDI_RetosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Vision_Estrategica_PDI_RetosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Vision_Estrategica_PDI_RetosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsAyudaRow
        Inherits Global.System.Data.DataRow

        Private tablevsAyuda As vsAyudaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsAyuda = CType(Me.Table,vsAyudaDataTable)
        End Sub
    End Class

    Public Delegate Sub vsAyudaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsAyudaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsAyudaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsAyudaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsAyudaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_BeneficiariosRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Beneficiarios As vsCat_BeneficiariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Beneficiarios = CType(Me.Table,vsCat_BeneficiariosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_BeneficiariosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_BeneficiariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_BeneficiariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_BeneficiariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_BeneficiariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_CapitulosRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Capitulos As vsCat_CapitulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Capitulos = CType(Me.Table,vsCat_CapitulosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_CapitulosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_CapitulosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_CapitulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_CapitulosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_CapitulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_ColoniasRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Colonias As vsCat_ColoniasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Colonias = CType(Me.Table,vsCat_ColoniasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_ColoniasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_ColoniasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_ColoniasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_ColoniasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_ColoniasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_DependenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_DependenciasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Dependencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_DependenciasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_DependenciasRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_DependenciasRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Dependencias As vsCat_DependenciasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Dependencias = CType(Me.Table,vsCat_DependenciasDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_DES_EDUDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_DES_EDURow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_DES_EDU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_DES_EDURow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_DES_EDURow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_DES_EDURow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_DES_EDU As vsCat_DES_EDUDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_DES_EDU = CType(Me.Table,vsCat_DES_EDUDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_FuentesDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_FuentesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Fuentes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_FuentesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_FuentesRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_FuentesRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Fuentes As vsCat_FuentesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Fuentes = CType(Me.Table,vsCat_FuentesDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_FuncionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_FuncionesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Funciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_FuncionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_FuncionesRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_FuncionesRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Funciones As vsCat_FuncionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Funciones = CType(Me.Table,vsCat_FuncionesDataTable)
        End Sub
    End Class

    Partial Public Class vsCat_LocalidadesDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Localidades"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event vsCat_LocalidadesRowChanging As vsCat_LocalidadesRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_LocalidadesRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Localidades As vsCat_LocalidadesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Localidades = CType(Me.Table,vsCat_LocalidadesDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_LocalidadesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_LocalidadesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_LocalidadesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_LocalidadesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_LocalidadesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_MedidasRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Medidas As vsCat_MedidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Medidas = CType(Me.Table,vsCat_MedidasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_MedidasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_MedidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_MedidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_MedidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_MedidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_MunicipiosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_MunicipiosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Municipios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_MunicipiosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_MunicipiosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_MunicipiosRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Municipios As vsCat_MunicipiosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Municipios = CType(Me.Table,vsCat_MunicipiosDataTable)
        End Sub
    End Class

    Partial Public Class vsCat_PartidasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Partidas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event vsCat_PartidasRowChanging As vsCat_PartidasRowChangeEventHandler

        Public Event vsCat_PartidasRowChanged As vsCat_PartidasRowChangeEventHandler

        Public Event vsCat_PartidasRowDeleting As vsCat_PartidasRowChangeEventHandler

        Public Event vsCat_PartidasRowDeleted As vsCat_PartidasRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_PartidasRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Partidas As vsCat_PartidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Partidas = CType(Me.Table,vsCat_PartidasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_PartidasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_PartidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_PartidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_PartidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_PartidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_Politicas_InstitucionalesRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Politicas_Institucionales As vsCat_Politicas_InstitucionalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Politicas_Institucionales = CType(Me.Table,vsCat_Politicas_InstitucionalesDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_Politicas_InstitucionalesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_Politicas_InstitucionalesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_Politicas_InstitucionalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_Politicas_InstitucionalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_Politicas_InstitucionalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_ProgramasRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Programas As vsCat_ProgramasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Programas = CType(Me.Table,vsCat_ProgramasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_ProgramasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_ProgramasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_ProgramasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_ProgramasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_ProgramasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsCat_ProveedoresDataTable

        Friend Sub InitVars()
            Me.columnId_Proveedor = MyBase.Columns("Id_Proveedor")
            Me.columnNum_Proveedor = MyBase.Columns("Num_Proveedor")
            Me.columnProveedor = MyBase.Columns("Proveedor")
            Me.columnRFC = MyBase.Columns("RFC")
            Me.columnDomicilio = MyBase.Columns("Domicilio")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub

        Private Sub InitClass()
            Me.columnId_Proveedor = New Global.System.Data.DataColumn("Id_Proveedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proveedor)
            Me.columnNum_Proveedor = New Global.System.Data.DataColumn("Num_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proveedor)
            Me.columnProveedor = New Global.System.Data.DataColumn("Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor)
            Me.columnRFC = New Global.System.Data.DataColumn("RFC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFC)
            Me.columnDomicilio = New Global.System.Data.DataColumn("Domicilio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomicilio)
            Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacto)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_ProveedoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_ProveedoresRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_ProveedoresRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Proveedores As vsCat_ProveedoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Proveedores = CType(Me.Table,vsCat_ProveedoresDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_ProveedoresRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_ProveedoresRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_ProveedoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_ProveedoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_ProveedoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_ProyectosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_ProyectosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Proyectos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_ProyectosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_ProyectosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_ProyectosRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Proyectos As vsCat_ProyectosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Proyectos = CType(Me.Table,vsCat_ProyectosDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_RegionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_RegionesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Regiones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_RegionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_RegionesRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_RegionesRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Regiones As vsCat_RegionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Regiones = CType(Me.Table,vsCat_RegionesDataTable)
        End Sub
    End Class

    Partial Public Class vsCat_SubdependenciasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Subdependencias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_SubdependenciasRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Subdependencias As vsCat_SubdependenciasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Subdependencias = CType(Me.Table,vsCat_SubdependenciasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_SubdependenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_SubdependenciasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_SubdependenciasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_SubdependenciasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_SubdependenciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_SubfuentesRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Subfuentes As vsCat_SubfuentesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Subfuentes = CType(Me.Table,vsCat_SubfuentesDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_SubfuentesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_SubfuentesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_SubfuentesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_SubfuentesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_SubfuentesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_SubprogramasRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Subprogramas As vsCat_SubprogramasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Subprogramas = CType(Me.Table,vsCat_SubprogramasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_SubprogramasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_SubprogramasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_SubprogramasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_SubprogramasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_SubprogramasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsCat_SucursalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_SucursalesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Sucursales"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_SucursalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_SucursalesRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_SucursalesRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Sucursales As vsCat_SucursalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Sucursales = CType(Me.Table,vsCat_SucursalesDataTable)
        End Sub
    End Class

    Partial Public Class vsCat_Tipos_UsuariosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Tipos_Usuarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event vsCat_Tipos_UsuariosRowChanging As vsCat_Tipos_UsuariosRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_Tipos_UsuariosRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Tipos_Usuarios As vsCat_Tipos_UsuariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Tipos_Usuarios = CType(Me.Table,vsCat_Tipos_UsuariosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_Tipos_UsuariosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_Tipos_UsuariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_Tipos_UsuariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_Tipos_UsuariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_Tipos_UsuariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsCat_UsuariosRow
        Inherits Global.System.Data.DataRow

        Private tablevsCat_Usuarios As vsCat_UsuariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsCat_Usuarios = CType(Me.Table,vsCat_UsuariosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsCat_UsuariosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsCat_UsuariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsCat_UsuariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsCat_UsuariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsCat_UsuariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsConfiguracionesRow
        Inherits Global.System.Data.DataRow

        Private tablevsConfiguraciones As vsConfiguracionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsConfiguraciones = CType(Me.Table,vsConfiguracionesDataTable)
        End Sub
    End Class

    Public Delegate Sub vsConfiguracionesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsConfiguracionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsConfiguracionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsConfiguracionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsConfiguracionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsEmpresaRow
        Inherits Global.System.Data.DataRow

        Private tablevsEmpresa As vsEmpresaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsEmpresa = CType(Me.Table,vsEmpresaDataTable)
        End Sub
    End Class

    Public Delegate Sub vsEmpresaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsEmpresaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsEmpresaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsEmpresaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsEmpresaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsExportacion_PresupuestosDataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsExportacion_PresupuestosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsExportacion_PresupuestosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsExportacion_PresupuestosRow
        Inherits Global.System.Data.DataRow

        Private tablevsExportacion_Presupuestos As vsExportacion_PresupuestosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsExportacion_Presupuestos = CType(Me.Table,vsExportacion_PresupuestosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsExportacion_PresupuestosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsExportacion_PresupuestosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsExportacion_PresupuestosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsExportacion_PresupuestosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsExportacion_PresupuestosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectosDataTable

        Private columnId_Proyecto As Global.System.Data.DataColumn

        Private columnNum_Proyecto As Global.System.Data.DataColumn

        Private columnClave_Presupuestal As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

        Private columnResponsable As Global.System.Data.DataColumn

        Private columnResponsable_Cargo As Global.System.Data.DataColumn

        Private columnResponsable_Correo As Global.System.Data.DataColumn

        Private columnCorresponsable As Global.System.Data.DataColumn

        Private columnCorresponsable_Cargo As Global.System.Data.DataColumn

        Private columnCorresponsable_Correo As Global.System.Data.DataColumn

        Private columnModelo_Educativo As Global.System.Data.DataColumn

        Private columnModelo_Gestion As Global.System.Data.DataColumn

        Private columnFecha_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Final As Global.System.Data.DataColumn

        Private columnCosto As Global.System.Data.DataColumn

        Private columnId_Subdependencia As Global.System.Data.DataColumn

        Private columnNum_Subdependencia As Global.System.Data.DataColumn

        Private columnSubdependencia As Global.System.Data.DataColumn

        Private columnId_Dependencia As Global.System.Data.DataColumn

        Private columnDependencia As Global.System.Data.DataColumn

        Private columnTitular As Global.System.Data.DataColumn

        Private columnTitular_Cargo As Global.System.Data.DataColumn

        Private columnTitular_Correo As Global.System.Data.DataColumn

        Private columnAdministrador As Global.System.Data.DataColumn

        Private columnAdministrador_Cargo As Global.System.Data.DataColumn

        Private columnAdministrador_Correo As Global.System.Data.DataColumn

        Private columnCuerpo_Academico As Global.System.Data.DataColumn

        Private columnLineas_Generacion As Global.System.Data.DataColumn

        Private columnSituacion_Actual As Global.System.Data.DataColumn

        Private columnSituacion_Esperada As Global.System.Data.DataColumn

        Private columnAntecedentes As Global.System.Data.DataColumn

        Private columnObjetivo_General As Global.System.Data.DataColumn

        Private columnMetodologia As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Private columnEstatus As Global.System.Data.DataColumn

        Private columnId_Proyecto_Anterior As Global.System.Data.DataColumn

        Private columnIdentificacion As Global.System.Data.DataColumn

        Private columnAlineacion As Global.System.Data.DataColumn

        Private columnJustificacion As Global.System.Data.DataColumn

        Private columnTecnica As Global.System.Data.DataColumn

        Private columnPresupuestal As Global.System.Data.DataColumn

        Private columnCodigo_Presupuestal As Global.System.Data.DataColumn

        Private columnModifico As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectosRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos As vsProyectosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos = CType(Me.Table,vsProyectosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_ActividadesRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Actividades As vsProyectos_ActividadesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Actividades = CType(Me.Table,vsProyectos_ActividadesDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_ActividadesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_ActividadesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_ActividadesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_ActividadesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_ActividadesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsProyectos_AdjuntosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_AdjuntosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Adjuntos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_AdjuntosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_AdjuntosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_AdjuntosRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Adjuntos As vsProyectos_AdjuntosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Adjuntos = CType(Me.Table,vsProyectos_AdjuntosDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsProyectos_BeneficiariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_BeneficiariosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Beneficiarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_BeneficiariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_BeneficiariosRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_BeneficiariosRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Beneficiarios As vsProyectos_BeneficiariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Beneficiarios = CType(Me.Table,vsProyectos_BeneficiariosDataTable)
        End Sub
    End Class

    Partial Public Class vsProyectos_ConcentradosDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Concentrados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event vsProyectos_ConcentradosRowChanging As vsProyectos_ConcentradosRowChangeEventHandler

        Public Event vsProyectos_ConcentradosRowChanged As vsProyectos_ConcentradosRowChangeEventHandler

        Public Event vsProyectos_ConcentradosRowDeleting As vsProyectos_ConcentradosRowChangeEventHandler

        Public Event vsProyectos_ConcentradosRowDeleted As vsProyectos_ConcentradosRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_ConcentradosRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Concentrados As vsProyectos_ConcentradosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Concentrados = CType(Me.Table,vsProyectos_ConcentradosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_ConcentradosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_ConcentradosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_ConcentradosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_ConcentradosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_ConcentradosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_conLineasAccionRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_conLineasAccion As vsProyectos_conLineasAccionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_conLineasAccion = CType(Me.Table,vsProyectos_conLineasAccionDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_conLineasAccionRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_conLineasAccionRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_conLineasAccionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_conLineasAccionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_conLineasAccionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectos_conPartidasDataTable

        Private columnNum_Proyecto As Global.System.Data.DataColumn

        Private columnClave_Presupuestal As Global.System.Data.DataColumn

        Private columnModelo_Educativo As Global.System.Data.DataColumn

        Private columnModelo_Gestion As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

        Private columnResponsable As Global.System.Data.DataColumn

        Private columnResponsable_Cargo As Global.System.Data.DataColumn

        Private columnCorresponsable As Global.System.Data.DataColumn

        Private columnCorresponsable_Cargo As Global.System.Data.DataColumn

        Private columnFecha_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Final As Global.System.Data.DataColumn

        Private columnCosto As Global.System.Data.DataColumn

        Private columnNum_Dependencia As Global.System.Data.DataColumn

        Private columnDependencia As Global.System.Data.DataColumn

        Private columnNum_Subdependencia As Global.System.Data.DataColumn

        Private columnSubdependencia As Global.System.Data.DataColumn

        Private columnNum_Objetivo_Especifico As Global.System.Data.DataColumn

        Private columnObjetivo_Especifico As Global.System.Data.DataColumn

        Private columnNum_Meta As Global.System.Data.DataColumn

        Private columnMeta As Global.System.Data.DataColumn

        Private columnNum_Actividad As Global.System.Data.DataColumn

        Private columnActividad As Global.System.Data.DataColumn

        Private columnMedida As Global.System.Data.DataColumn

        Private columnProgramada As Global.System.Data.DataColumn

        Private columnAct_Enero As Global.System.Data.DataColumn

        Private columnAct_Febrero As Global.System.Data.DataColumn

        Private columnAct_Marzo As Global.System.Data.DataColumn

        Private columnAct_Abril As Global.System.Data.DataColumn

        Private columnAct_Mayo As Global.System.Data.DataColumn

        Private columnAct_Junio As Global.System.Data.DataColumn

        Private columnAct_Julio As Global.System.Data.DataColumn

        Private columnAct_Agosto As Global.System.Data.DataColumn

        Private columnAct_Septiembre As Global.System.Data.DataColumn

        Private columnAct_Octubre As Global.System.Data.DataColumn

        Private columnAct_Noviembre As Global.System.Data.DataColumn

        Private columnAct_Diciembre As Global.System.Data.DataColumn

        Private columnAct_Cantidad As Global.System.Data.DataColumn

        Private columnNum_Partida As Global.System.Data.DataColumn

        Private columnPartida As Global.System.Data.DataColumn

        Private columnPart_Enero As Global.System.Data.DataColumn

        Private columnPart_Febrero As Global.System.Data.DataColumn

        Private columnPart_Marzo As Global.System.Data.DataColumn

        Private columnPart_Abril As Global.System.Data.DataColumn

        Private columnPart_Mayo As Global.System.Data.DataColumn

        Private columnPart_Junio As Global.System.Data.DataColumn

        Private columnPart_Julio As Global.System.Data.DataColumn

        Private columnPart_Agosto As Global.System.Data.DataColumn

        Private columnPart_Septiembre As Global.System.Data.DataColumn

        Private columnPart_Octubre As Global.System.Data.DataColumn

        Private columnPart_Noviembre As Global.System.Data.DataColumn

        Private columnPart_Diciembre As Global.System.Data.DataColumn

        Private columnPart_Costo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_conPartidas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Num_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Subdependencia
            End Get
        End Property

        Public ReadOnly Property SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubdependencia
            End Get
        End Property

        Public ReadOnly Property Num_Objetivo_EspecificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Objetivo_Especifico
            End Get
        End Property

        Public ReadOnly Property Objetivo_EspecificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjetivo_Especifico
            End Get
        End Property

        Public ReadOnly Property Num_MetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Meta
            End Get
        End Property

        Public ReadOnly Property MetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeta
            End Get
        End Property

        Public ReadOnly Property Num_ActividadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Actividad
            End Get
        End Property

        Public ReadOnly Property ActividadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActividad
            End Get
        End Property

        Public ReadOnly Property MedidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedida
            End Get
        End Property

        Public ReadOnly Property ProgramadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramada
            End Get
        End Property

        Public ReadOnly Property Act_EneroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Enero
            End Get
        End Property

        Public ReadOnly Property Act_FebreroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Febrero
            End Get
        End Property

        Public ReadOnly Property Act_MarzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Marzo
            End Get
        End Property

        Public ReadOnly Property Act_AbrilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Abril
            End Get
        End Property

        Public ReadOnly Property Act_MayoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Mayo
            End Get
        End Property

        Public ReadOnly Property Act_JunioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Junio
            End Get
        End Property

        Public ReadOnly Property Act_JulioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Julio
            End Get
        End Property

        Public ReadOnly Property Act_AgostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Agosto
            End Get
        End Property

        Public ReadOnly Property Act_SeptiembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Septiembre
            End Get
        End Property

        Public ReadOnly Property Act_OctubreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Octubre
            End Get
        End Property

        Public ReadOnly Property Act_NoviembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Noviembre
            End Get
        End Property

        Public ReadOnly Property Act_DiciembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Diciembre
            End Get
        End Property

        Public ReadOnly Property Act_CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct_Cantidad
            End Get
        End Property

        Public ReadOnly Property Num_PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Partida
            End Get
        End Property

        Public ReadOnly Property PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartida
            End Get
        End Property

        Public ReadOnly Property Part_EneroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Enero
            End Get
        End Property

        Public ReadOnly Property Part_FebreroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Febrero
            End Get
        End Property

        Public ReadOnly Property Part_MarzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Marzo
            End Get
        End Property

        Public ReadOnly Property Part_AbrilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Abril
            End Get
        End Property

        Public ReadOnly Property Part_MayoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Mayo
            End Get
        End Property

        Public ReadOnly Property Part_JunioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Junio
            End Get
        End Property

        Public ReadOnly Property Part_JulioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Julio
            End Get
        End Property

        Public ReadOnly Property Part_AgostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Agosto
            End Get
        End Property

        Public ReadOnly Property Part_SeptiembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Septiembre
            End Get
        End Property

        Public ReadOnly Property Part_OctubreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Octubre
            End Get
        End Property

        Public ReadOnly Property Part_NoviembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Noviembre
            End Get
        End Property

        Public ReadOnly Property Part_DiciembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Diciembre
            End Get
        End Property

        Public ReadOnly Property Part_CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_Costo
            End Get
        End Property

        Public Event vsProyectos_conPartidasRowChanging As vsProyectos_conPartidasRowChangeEventHandler

        Public Event vsProyectos_conPartidasRowChanged As vsProyectos_conPartidasRowChangeEventHandler

        Public Event vsProyectos_conPartidasRowDeleting As vsProyectos_conPartidasRowChangeEventHandler

        Public Event vsProyectos_conPartidasRowDeleted As vsProyectos_conPartidasRowChangeEventHandler
    End Class

    Partial Public Class vsProyectos_conPartidasRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_conPartidas = CType(Me.Table,vsProyectos_conPartidasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_conPartidasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_conPartidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_conPartidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_conPartidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_conPartidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectos_ControlDataTable

        Friend Sub InitVars()
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnFuente = MyBase.Columns("Fuente")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnIdentificacion = MyBase.Columns("Identificacion")
            Me.columnAlineacion = MyBase.Columns("Alineacion")
            Me.columnJustificacion = MyBase.Columns("Justificacion")
            Me.columnTecnica = MyBase.Columns("Tecnica")
            Me.columnPresupuestal = MyBase.Columns("Presupuestal")
            Me.columnCodigo_Presupuestal = MyBase.Columns("Codigo_Presupuestal")
            Me.columnAutorizado = MyBase.Columns("Autorizado")
            Me.columnProgramado = MyBase.Columns("Programado")
        End Sub

        Private Sub InitClass()
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnNum_Dependencia = New Global.System.Data.DataColumn("Num_Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnNum_Proyecto = New Global.System.Data.DataColumn("Num_Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyecto)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnFuente = New Global.System.Data.DataColumn("Fuente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuente)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnIdentificacion = New Global.System.Data.DataColumn("Identificacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificacion)
            Me.columnAlineacion = New Global.System.Data.DataColumn("Alineacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlineacion)
            Me.columnJustificacion = New Global.System.Data.DataColumn("Justificacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustificacion)
            Me.columnTecnica = New Global.System.Data.DataColumn("Tecnica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTecnica)
            Me.columnPresupuestal = New Global.System.Data.DataColumn("Presupuestal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresupuestal)
            Me.columnCodigo_Presupuestal = New Global.System.Data.DataColumn("Codigo_Presupuestal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Presupuestal)
            Me.columnAutorizado = New Global.System.Data.DataColumn("Autorizado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizado)
            Me.columnProgramado = New Global.System.Data.DataColumn("Programado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramado)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_ControlRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_ControlRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_ControlRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Control As vsProyectos_ControlDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Control = CType(Me.Table,vsProyectos_ControlDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_ControlRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_ControlRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_ControlRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_ControlRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_ControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsProyectos_MemoriasDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_MemoriasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Memorias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_MemoriasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_MemoriasRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_MemoriasRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Memorias As vsProyectos_MemoriasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Memorias = CType(Me.Table,vsProyectos_MemoriasDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsProyectos_Memorias_DetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_Memorias_DetalleRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Memorias_Detalle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_Memorias_DetalleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_Memorias_DetalleRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_Memorias_DetalleRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Memorias_Detalle As vsProyectos_Memorias_DetalleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Memorias_Detalle = CType(Me.Table,vsProyectos_Memorias_DetalleDataTable)
        End Sub
    End Class

    Partial Public Class vsProyectos_Memorias_ReporteDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Memorias_Reporte"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event vsProyectos_Memorias_ReporteRowChanging As vsProyectos_Memorias_ReporteRowChangeEventHandler

        Public Event vsProyectos_Memorias_ReporteRowChanged As vsProyectos_Memorias_ReporteRowChangeEventHandler

        Public Event vsProyectos_Memorias_ReporteRowDeleting As vsProyectos_Memorias_ReporteRowChangeEventHandler

        Public Event vsProyectos_Memorias_ReporteRowDeleted As vsProyectos_Memorias_ReporteRowChangeEventHandler

        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnClave_Presupuestal = MyBase.Columns("Clave_Presupuestal")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnModelo_Educativo = MyBase.Columns("Modelo_Educativo")
            Me.columnModelo_Gestion = MyBase.Columns("Modelo_Gestion")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnId_Partida = MyBase.Columns("Id_Partida")
            Me.columnNum_Partida = MyBase.Columns("Num_Partida")
            Me.columnPartida = MyBase.Columns("Partida")
            Me.columnJustificacion = MyBase.Columns("Justificacion")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidad = MyBase.Columns("Unidad")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnCosto_Unitario = MyBase.Columns("Costo_Unitario")
            Me.columnSubtotal = MyBase.Columns("Subtotal")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnCosto_Total = MyBase.Columns("Costo_Total")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_Memorias_ReporteRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Memorias_Reporte As vsProyectos_Memorias_ReporteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Memorias_Reporte = CType(Me.Table,vsProyectos_Memorias_ReporteDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_Memorias_ReporteRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_Memorias_ReporteRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_Memorias_ReporteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_Memorias_ReporteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_Memorias_ReporteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_MetasRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Metas As vsProyectos_MetasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Metas = CType(Me.Table,vsProyectos_MetasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_MetasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_MetasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_MetasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_MetasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_MetasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectos_ObjetivosEspecificosRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_ObjetivosEspecificos = CType(Me.Table,vsProyectos_ObjetivosEspecificosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_ObjetivosEspecificosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_ObjetivosEspecificosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_ObjetivosEspecificosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_ObjetivosEspecificosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_ObjetivosEspecificosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectos_PA_2010DataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Id_ProgramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Programa
            End Get
        End Property

        Public ReadOnly Property Id_FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Funcion
            End Get
        End Property

        Public ReadOnly Property Id_Objetivo_GralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Objetivo_Gral
            End Get
        End Property

        Public ReadOnly Property Id_SubprogramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subprograma
            End Get
        End Property

        Public ReadOnly Property Id_Linea_EstrategicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Linea_Estrategica
            End Get
        End Property

        Public ReadOnly Property Linea_EstrategicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Estrategica
            End Get
        End Property

        Public ReadOnly Property ModificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifico
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Programa = MyBase.Columns("Id_Programa")
            Me.columnId_Funcion = MyBase.Columns("Id_Funcion")
            Me.columnId_Objetivo_Gral = MyBase.Columns("Id_Objetivo_Gral")
            Me.columnId_Subprograma = MyBase.Columns("Id_Subprograma")
            Me.columnId_Linea_Estrategica = MyBase.Columns("Id_Linea_Estrategica")
            Me.columnLinea_Estrategica = MyBase.Columns("Linea_Estrategica")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub

        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Programa = New Global.System.Data.DataColumn("Id_Programa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Programa)
            Me.columnId_Funcion = New Global.System.Data.DataColumn("Id_Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Funcion)
            Me.columnId_Objetivo_Gral = New Global.System.Data.DataColumn("Id_Objetivo_Gral", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Objetivo_Gral)
            Me.columnId_Subprograma = New Global.System.Data.DataColumn("Id_Subprograma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subprograma)
            Me.columnId_Linea_Estrategica = New Global.System.Data.DataColumn("Id_Linea_Estrategica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Linea_Estrategica)
            Me.columnLinea_Estrategica = New Global.System.Data.DataColumn("Linea_Estrategica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Estrategica)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_PA_2010Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_PA_2010Row)
        End Function
    End Class

    Public Delegate Sub vsProyectos_PA_2010RowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_PA_2010RowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_PA_2010RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_PA_2010Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_PA_2010Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectos_PartidasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Partidas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Id_Objetivo_EspecificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Objetivo_Especifico
            End Get
        End Property

        Public ReadOnly Property Id_MetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Meta
            End Get
        End Property

        Public ReadOnly Property Id_ActividadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Actividad
            End Get
        End Property

        Public ReadOnly Property Id_PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Partida
            End Get
        End Property

        Public ReadOnly Property Id_SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subfuente
            End Get
        End Property

        Public ReadOnly Property Num_SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Subfuente
            End Get
        End Property

        Public ReadOnly Property SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfuente
            End Get
        End Property

        Public ReadOnly Property Num_PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Partida
            End Get
        End Property

        Public ReadOnly Property PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartida
            End Get
        End Property

        Public ReadOnly Property EneroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnero
            End Get
        End Property

        Public ReadOnly Property FebreroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFebrero
            End Get
        End Property

        Public ReadOnly Property MarzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarzo
            End Get
        End Property

        Public ReadOnly Property AbrilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbril
            End Get
        End Property

        Public ReadOnly Property MayoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMayo
            End Get
        End Property

        Public ReadOnly Property JunioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunio
            End Get
        End Property

        Public ReadOnly Property JulioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJulio
            End Get
        End Property

        Public ReadOnly Property AgostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgosto
            End Get
        End Property

        Public ReadOnly Property SeptiembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeptiembre
            End Get
        End Property

        Public ReadOnly Property OctubreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOctubre
            End Get
        End Property

        Public ReadOnly Property NoviembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoviembre
            End Get
        End Property

        Public ReadOnly Property DiciembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiciembre
            End Get
        End Property

        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property

        Public ReadOnly Property ModificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifico
            End Get
        End Property
    End Class

    Public Delegate Sub vsProyectos_PartidasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_PartidasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_PartidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_PartidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_PartidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsProyectos_PDI_2018_ObjetivosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_PDI_2018_ObjetivosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_PDI_2018_ObjetivosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_PDI_2018_ObjetivosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_PDI_2018_ObjetivosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsProyectos_PDI_2018_PoliticasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_PDI_2018_PoliticasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_PDI_2018_PoliticasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_PDI_2018_PoliticasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_PDI_2018_PoliticasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsProyectos_RegionesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_RegionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_RegionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_RegionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_RegionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsProyectos_SubfuentesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_SubfuentesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_SubfuentesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_SubfuentesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_SubfuentesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectos_Subfuentes_SumasDataTable

        Private Sub InitClass()
            Me.columnNum_Subfuente = New Global.System.Data.DataColumn("Num_Subfuente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subfuente)
            Me.columnSubfuente = New Global.System.Data.DataColumn("Subfuente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfuente)
            Me.columnSum_Enero = New Global.System.Data.DataColumn("Sum_Enero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Enero)
            Me.columnSum_Febrero = New Global.System.Data.DataColumn("Sum_Febrero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Febrero)
            Me.columnSum_Marzo = New Global.System.Data.DataColumn("Sum_Marzo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Marzo)
            Me.columnSum_Abril = New Global.System.Data.DataColumn("Sum_Abril", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Abril)
            Me.columnSum_Mayo = New Global.System.Data.DataColumn("Sum_Mayo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Mayo)
            Me.columnSum_Junio = New Global.System.Data.DataColumn("Sum_Junio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Junio)
            Me.columnSum_Julio = New Global.System.Data.DataColumn("Sum_Julio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Julio)
            Me.columnSum_Agosto = New Global.System.Data.DataColumn("Sum_Agosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Agosto)
            Me.columnSum_Septiembre = New Global.System.Data.DataColumn("Sum_Septiembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Septiembre)
            Me.columnSum_Octubre = New Global.System.Data.DataColumn("Sum_Octubre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Octubre)
            Me.columnSum_Noviembre = New Global.System.Data.DataColumn("Sum_Noviembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Noviembre)
            Me.columnSum_Diciembre = New Global.System.Data.DataColumn("Sum_Diciembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Diciembre)
            Me.columnSum_Costo = New Global.System.Data.DataColumn("Sum_Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Costo)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_Subfuentes_SumasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_Subfuentes_SumasRow)
        End Function
    End Class

    Public Delegate Sub vsProyectos_Subfuentes_SumasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_Subfuentes_SumasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_Subfuentes_SumasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_Subfuentes_SumasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_Subfuentes_SumasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectosPartidas_CodigosDataTable

        Private columnId_Proyecto As Global.System.Data.DataColumn

        Private columnId_Partida As Global.System.Data.DataColumn

        Private columnCodigo_Presupuestal As Global.System.Data.DataColumn

        Private columnNum_Partida As Global.System.Data.DataColumn

        Private columnPartida As Global.System.Data.DataColumn

        Private columnSum_Enero As Global.System.Data.DataColumn

        Private columnSum_Febrero As Global.System.Data.DataColumn

        Private columnSum_Marzo As Global.System.Data.DataColumn

        Private columnSum_Abril As Global.System.Data.DataColumn

        Private columnSum_Mayo As Global.System.Data.DataColumn

        Private columnSum_Junio As Global.System.Data.DataColumn

        Private columnSum_Julio As Global.System.Data.DataColumn

        Private columnSum_Agosto As Global.System.Data.DataColumn

        Private columnSum_Septiembre As Global.System.Data.DataColumn

        Private columnSum_Octubre As Global.System.Data.DataColumn

        Private columnSum_Noviembre As Global.System.Data.DataColumn

        Private columnSum_Diciembre As Global.System.Data.DataColumn

        Private columnSum_Costo As Global.System.Data.DataColumn

        Private columnNum_Proyecto As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

        Private columnFecha_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Final As Global.System.Data.DataColumn

        Private columnCosto As Global.System.Data.DataColumn

        Private columnEstatus As Global.System.Data.DataColumn

        Private columnResponsable As Global.System.Data.DataColumn

        Private columnTitular As Global.System.Data.DataColumn

        Private columnAdministrador As Global.System.Data.DataColumn

        Private columnDependencia As Global.System.Data.DataColumn

        Private columnSubdependencia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectosPartidas_Codigos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Id_PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Partida
            End Get
        End Property

        Public ReadOnly Property Codigo_PresupuestalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Presupuestal
            End Get
        End Property

        Public ReadOnly Property Num_PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Partida
            End Get
        End Property

        Public ReadOnly Property PartidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartida
            End Get
        End Property

        Public ReadOnly Property Sum_EneroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Enero
            End Get
        End Property

        Public ReadOnly Property Sum_FebreroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Febrero
            End Get
        End Property

        Public ReadOnly Property Sum_MarzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Marzo
            End Get
        End Property

        Public ReadOnly Property Sum_AbrilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Abril
            End Get
        End Property

        Public ReadOnly Property Sum_MayoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Mayo
            End Get
        End Property

        Public ReadOnly Property Sum_JunioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Junio
            End Get
        End Property

        Public ReadOnly Property Sum_JulioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Julio
            End Get
        End Property

        Public ReadOnly Property Sum_AgostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Agosto
            End Get
        End Property

        Public ReadOnly Property Sum_SeptiembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Septiembre
            End Get
        End Property

        Public ReadOnly Property Sum_OctubreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Octubre
            End Get
        End Property

        Public ReadOnly Property Sum_NoviembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Noviembre
            End Get
        End Property

        Public ReadOnly Property Sum_DiciembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Diciembre
            End Get
        End Property

        Public ReadOnly Property Sum_CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Costo
            End Get
        End Property

        Public ReadOnly Property Num_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proyecto
            End Get
        End Property

        Public ReadOnly Property ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProyecto
            End Get
        End Property

        Public ReadOnly Property Fecha_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial
            End Get
        End Property

        Public ReadOnly Property Fecha_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final
            End Get
        End Property

        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property

        Public ReadOnly Property EstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstatus
            End Get
        End Property

        Public ReadOnly Property ResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable
            End Get
        End Property

        Public ReadOnly Property TitularColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitular
            End Get
        End Property

        Public ReadOnly Property AdministradorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdministrador
            End Get
        End Property

        Public Event vsProyectosPartidas_CodigosRowChanging As vsProyectosPartidas_CodigosRowChangeEventHandler

        Public Event vsProyectosPartidas_CodigosRowChanged As vsProyectosPartidas_CodigosRowChangeEventHandler

        Public Event vsProyectosPartidas_CodigosRowDeleting As vsProyectosPartidas_CodigosRowChangeEventHandler

        Public Event vsProyectosPartidas_CodigosRowDeleted As vsProyectosPartidas_CodigosRowChangeEventHandler
    End Class

    Public Delegate Sub vsProyectosPartidas_CodigosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectosPartidas_CodigosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectosPartidas_CodigosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectosPartidas_CodigosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectosPartidas_CodigosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectosPartidas_ResumenDataTable

        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Partida = MyBase.Columns("Id_Partida")
            Me.columnNum_Partida = MyBase.Columns("Num_Partida")
            Me.columnPartida = MyBase.Columns("Partida")
            Me.columnSum_Enero = MyBase.Columns("Sum_Enero")
            Me.columnSum_Febrero = MyBase.Columns("Sum_Febrero")
            Me.columnSum_Marzo = MyBase.Columns("Sum_Marzo")
            Me.columnSum_Abril = MyBase.Columns("Sum_Abril")
            Me.columnSum_Mayo = MyBase.Columns("Sum_Mayo")
            Me.columnSum_Junio = MyBase.Columns("Sum_Junio")
            Me.columnSum_Julio = MyBase.Columns("Sum_Julio")
            Me.columnSum_Agosto = MyBase.Columns("Sum_Agosto")
            Me.columnSum_Septiembre = MyBase.Columns("Sum_Septiembre")
            Me.columnSum_Octubre = MyBase.Columns("Sum_Octubre")
            Me.columnSum_Noviembre = MyBase.Columns("Sum_Noviembre")
            Me.columnSum_Diciembre = MyBase.Columns("Sum_Diciembre")
            Me.columnSum_Costo = MyBase.Columns("Sum_Costo")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnTitular = MyBase.Columns("Titular")
            Me.columnAdministrador = MyBase.Columns("Administrador")
        End Sub

        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Partida = New Global.System.Data.DataColumn("Id_Partida", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Partida)
            Me.columnNum_Partida = New Global.System.Data.DataColumn("Num_Partida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Partida)
            Me.columnPartida = New Global.System.Data.DataColumn("Partida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartida)
            Me.columnSum_Enero = New Global.System.Data.DataColumn("Sum_Enero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Enero)
            Me.columnSum_Febrero = New Global.System.Data.DataColumn("Sum_Febrero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Febrero)
            Me.columnSum_Marzo = New Global.System.Data.DataColumn("Sum_Marzo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Marzo)
            Me.columnSum_Abril = New Global.System.Data.DataColumn("Sum_Abril", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Abril)
            Me.columnSum_Mayo = New Global.System.Data.DataColumn("Sum_Mayo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Mayo)
            Me.columnSum_Junio = New Global.System.Data.DataColumn("Sum_Junio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Junio)
            Me.columnSum_Julio = New Global.System.Data.DataColumn("Sum_Julio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Julio)
            Me.columnSum_Agosto = New Global.System.Data.DataColumn("Sum_Agosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Agosto)
            Me.columnSum_Septiembre = New Global.System.Data.DataColumn("Sum_Septiembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Septiembre)
            Me.columnSum_Octubre = New Global.System.Data.DataColumn("Sum_Octubre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Octubre)
            Me.columnSum_Noviembre = New Global.System.Data.DataColumn("Sum_Noviembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Noviembre)
            Me.columnSum_Diciembre = New Global.System.Data.DataColumn("Sum_Diciembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Diciembre)
            Me.columnSum_Costo = New Global.System.Data.DataColumn("Sum_Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Costo)
            Me.columnNum_Proyecto = New Global.System.Data.DataColumn("Num_Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyecto)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnNum_Dependencia = New Global.System.Data.DataColumn("Num_Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnTitular = New Global.System.Data.DataColumn("Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular)
            Me.columnAdministrador = New Global.System.Data.DataColumn("Administrador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministrador)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectosPartidas_ResumenRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectosPartidas_ResumenRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectosPartidas_ResumenRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectosPartidas_Resumen As vsProyectosPartidas_ResumenDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectosPartidas_Resumen = CType(Me.Table,vsProyectosPartidas_ResumenDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectosPartidas_ResumenRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectosPartidas_ResumenRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectosPartidas_ResumenRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectosPartidas_ResumenRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectosPartidas_ResumenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_Codigos_ExportacionRow
        Inherits Global.System.Data.DataRow

        Private tablevsResumenPresupuestal_Codigos_Exportacion As vsResumenPresupuestal_Codigos_ExportacionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_Codigos_Exportacion = CType(Me.Table,vsResumenPresupuestal_Codigos_ExportacionDataTable)
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_Codigos_ExportacionRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_Codigos_ExportacionRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_Codigos_ExportacionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_Codigos_ExportacionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_Codigos_ExportacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xCapitulo_xDependenciaRow
        Inherits Global.System.Data.DataRow

        Private tablevsResumenPresupuestal_xCapitulo_xDependencia As vsResumenPresupuestal_xCapitulo_xDependenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xCapitulo_xDependencia = CType(Me.Table,vsResumenPresupuestal_xCapitulo_xDependenciaDataTable)
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xCapitulo_xDependenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xCapitulo_xDependenciaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xCapitulo_xDependenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xCapitulo_xDependenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xCapitulo_xDependenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xCapitulo_xInstitucionRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xCapitulo_xInstitucionRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xCapitulo_xInstitucionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xCapitulo_xInstitucionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xCapitulo_xInstitucionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsResumenPresupuestal_xCapitulo_xProyectoDataTable

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TELRELINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELRELIN
            End Get
        End Property

        Public ReadOnly Property Id_DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Dependencia
            End Get
        End Property

        Public ReadOnly Property Num_DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Dependencia
            End Get
        End Property

        Public ReadOnly Property DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDependencia
            End Get
        End Property

        Public ReadOnly Property Id_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subdependencia
            End Get
        End Property

        Public ReadOnly Property Num_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Subdependencia
            End Get
        End Property

        Public ReadOnly Property SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubdependencia
            End Get
        End Property

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Num_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proyecto
            End Get
        End Property

        Public ReadOnly Property ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProyecto
            End Get
        End Property

        Public ReadOnly Property c1000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1000
            End Get
        End Property

        Public ReadOnly Property c2000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc2000
            End Get
        End Property

        Public ReadOnly Property c3000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc3000
            End Get
        End Property

        Public ReadOnly Property c4000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc4000
            End Get
        End Property

        Public ReadOnly Property c5000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc5000
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnTELRELIN = MyBase.Columns("TELRELIN")
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnc1000 = MyBase.Columns("c1000")
            Me.columnc2000 = MyBase.Columns("c2000")
            Me.columnc3000 = MyBase.Columns("c3000")
            Me.columnc4000 = MyBase.Columns("c4000")
            Me.columnc5000 = MyBase.Columns("c5000")
            Me.columnc6000 = MyBase.Columns("c6000")
            Me.columnc7000 = MyBase.Columns("c7000")
            Me.columnProgramado = MyBase.Columns("Programado")
            Me.columnAutorizado = MyBase.Columns("Autorizado")
        End Sub

        Private Sub InitClass()
            Me.columnTELRELIN = New Global.System.Data.DataColumn("TELRELIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELRELIN)
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnNum_Dependencia = New Global.System.Data.DataColumn("Num_Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnNum_Proyecto = New Global.System.Data.DataColumn("Num_Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyecto)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnc1000 = New Global.System.Data.DataColumn("c1000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc1000)
            Me.columnc2000 = New Global.System.Data.DataColumn("c2000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc2000)
            Me.columnc3000 = New Global.System.Data.DataColumn("c3000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc3000)
            Me.columnc4000 = New Global.System.Data.DataColumn("c4000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc4000)
            Me.columnc5000 = New Global.System.Data.DataColumn("c5000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc5000)
            Me.columnc6000 = New Global.System.Data.DataColumn("c6000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc6000)
            Me.columnc7000 = New Global.System.Data.DataColumn("c7000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc7000)
            Me.columnProgramado = New Global.System.Data.DataColumn("Programado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramado)
            Me.columnAutorizado = New Global.System.Data.DataColumn("Autorizado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizado)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xCapitulo_xProyectoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xCapitulo_xProyectoRow)
        End Function
    End Class

    Public Delegate Sub vsResumenPresupuestal_xCapitulo_xProyectoRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xCapitulo_xProyectoRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xCapitulo_xProyectoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xCapitulo_xProyectoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xCapitulo_xProyectoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsResumenPresupuestal_xCapitulo_xProyecto_xCodigo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoRow
        Inherits Global.System.Data.DataRow

        Private tablevsResumenPresupuestal_xCapitulo_xProyecto_xCodigo As vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xCodigo = CType(Me.Table,vsResumenPresupuestal_xCapitulo_xProyecto_xCodigoDataTable)
        End Sub
    End Class

    Partial Public Class vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "vsResumenPresupuestal_xCapitulo_xProyecto_xFuente"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public Event vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChanging As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEventHandler

        Public Event vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChanged As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEventHandler

        Public Event vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowDeleting As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEventHandler

        Public Event vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowDeleted As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEventHandler

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow
        Inherits Global.System.Data.DataRow

        Private tablevsResumenPresupuestal_xCapitulo_xProyecto_xFuente As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xCapitulo_xProyecto_xFuente = CType(Me.Table,vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable)
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsResumenPresupuestal_xCapitulo_xSubdependenciaRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia = CType(Me.Table,vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable)
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xCapituloSumasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xCapituloSumasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xCapituloSumasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xCapituloSumasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xCapituloSumasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xMes_xDependenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xMes_xDependenciaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xMes_xDependenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xMes_xDependenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xMes_xDependenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xMes_xInstitucionRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xMes_xInstitucionRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xMes_xInstitucionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xMes_xInstitucionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xMes_xInstitucionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsResumenPresupuestal_xMes_xProyectoDataTable

        Friend Sub InitVars()
            Me.columnTELRELIN = MyBase.Columns("TELRELIN")
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnSum_Enero = MyBase.Columns("Sum_Enero")
            Me.columnSum_Febrero = MyBase.Columns("Sum_Febrero")
            Me.columnSum_Marzo = MyBase.Columns("Sum_Marzo")
            Me.columnSum_Abril = MyBase.Columns("Sum_Abril")
            Me.columnSum_Mayo = MyBase.Columns("Sum_Mayo")
            Me.columnSum_Junio = MyBase.Columns("Sum_Junio")
            Me.columnSum_Julio = MyBase.Columns("Sum_Julio")
            Me.columnSum_Agosto = MyBase.Columns("Sum_Agosto")
            Me.columnSum_Septiembre = MyBase.Columns("Sum_Septiembre")
            Me.columnSum_Octubre = MyBase.Columns("Sum_Octubre")
            Me.columnSum_Noviembre = MyBase.Columns("Sum_Noviembre")
            Me.columnSum_Diciembre = MyBase.Columns("Sum_Diciembre")
            Me.columnSum_Programado = MyBase.Columns("Sum_Programado")
            Me.columnAutorizado = MyBase.Columns("Autorizado")
        End Sub

        Private Sub InitClass()
            Me.columnTELRELIN = New Global.System.Data.DataColumn("TELRELIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELRELIN)
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnNum_Dependencia = New Global.System.Data.DataColumn("Num_Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnNum_Proyecto = New Global.System.Data.DataColumn("Num_Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyecto)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnSum_Enero = New Global.System.Data.DataColumn("Sum_Enero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Enero)
            Me.columnSum_Febrero = New Global.System.Data.DataColumn("Sum_Febrero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Febrero)
            Me.columnSum_Marzo = New Global.System.Data.DataColumn("Sum_Marzo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Marzo)
            Me.columnSum_Abril = New Global.System.Data.DataColumn("Sum_Abril", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Abril)
            Me.columnSum_Mayo = New Global.System.Data.DataColumn("Sum_Mayo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Mayo)
            Me.columnSum_Junio = New Global.System.Data.DataColumn("Sum_Junio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Junio)
            Me.columnSum_Julio = New Global.System.Data.DataColumn("Sum_Julio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Julio)
            Me.columnSum_Agosto = New Global.System.Data.DataColumn("Sum_Agosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Agosto)
            Me.columnSum_Septiembre = New Global.System.Data.DataColumn("Sum_Septiembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Septiembre)
            Me.columnSum_Octubre = New Global.System.Data.DataColumn("Sum_Octubre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Octubre)
            Me.columnSum_Noviembre = New Global.System.Data.DataColumn("Sum_Noviembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Noviembre)
            Me.columnSum_Diciembre = New Global.System.Data.DataColumn("Sum_Diciembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Diciembre)
            Me.columnSum_Programado = New Global.System.Data.DataColumn("Sum_Programado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Programado)
            Me.columnAutorizado = New Global.System.Data.DataColumn("Autorizado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizado)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xMes_xProyectoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xMes_xProyectoRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xMes_xProyectoRow
        Inherits Global.System.Data.DataRow

        Private tablevsResumenPresupuestal_xMes_xProyecto As vsResumenPresupuestal_xMes_xProyectoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xMes_xProyecto = CType(Me.Table,vsResumenPresupuestal_xMes_xProyectoDataTable)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xMes_xProyecto_xCodigoDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xMes_xProyecto_xCodigoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "vsResumenPresupuestal_xMes_xProyecto_xCodigo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xMes_xProyecto_xCodigoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xMes_xProyecto_xCodigoRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xMes_xProyecto_xCodigoRow
        Inherits Global.System.Data.DataRow

        Private tablevsResumenPresupuestal_xMes_xProyecto_xCodigo As vsResumenPresupuestal_xMes_xProyecto_xCodigoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xMes_xProyecto_xCodigo = CType(Me.Table,vsResumenPresupuestal_xMes_xProyecto_xCodigoDataTable)
        End Sub
    End Class

    Partial Public Class vsResumenPresupuestal_xMes_xProyecto_xFuenteDataTable

        Private columnTELRELIN As Global.System.Data.DataColumn

        Private columnId_Dependencia As Global.System.Data.DataColumn

        Private columnNum_Dependencia As Global.System.Data.DataColumn

        Private columnDependencia As Global.System.Data.DataColumn

        Private columnId_Subdependencia As Global.System.Data.DataColumn

        Private columnNum_Subdependencia As Global.System.Data.DataColumn

        Private columnSubdependencia As Global.System.Data.DataColumn

        Private columnId_Proyecto As Global.System.Data.DataColumn

        Private columnNum_Proyecto As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

        Private columnId_Subfuente As Global.System.Data.DataColumn

        Private columnNum_Subfuente As Global.System.Data.DataColumn

        Private columnSubfuente As Global.System.Data.DataColumn

        Private columnSum_Enero As Global.System.Data.DataColumn

        Private columnSum_Febrero As Global.System.Data.DataColumn

        Private columnSum_Marzo As Global.System.Data.DataColumn

        Private columnSum_Abril As Global.System.Data.DataColumn

        Private columnSum_Mayo As Global.System.Data.DataColumn

        Private columnSum_Junio As Global.System.Data.DataColumn

        Private columnSum_Julio As Global.System.Data.DataColumn

        Private columnSum_Agosto As Global.System.Data.DataColumn

        Private columnSum_Septiembre As Global.System.Data.DataColumn

        Private columnSum_Octubre As Global.System.Data.DataColumn

        Private columnSum_Noviembre As Global.System.Data.DataColumn

        Private columnSum_Diciembre As Global.System.Data.DataColumn

        Private columnSum_Programado As Global.System.Data.DataColumn

        Private columnAutorizado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vsResumenPresupuestal_xMes_xProyecto_xFuente"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TELRELINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELRELIN
            End Get
        End Property

        Public ReadOnly Property Id_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subdependencia
            End Get
        End Property

        Public ReadOnly Property Num_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Subdependencia
            End Get
        End Property

        Public ReadOnly Property SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubdependencia
            End Get
        End Property

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Num_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proyecto
            End Get
        End Property

        Public ReadOnly Property ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProyecto
            End Get
        End Property

        Public ReadOnly Property Id_SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subfuente
            End Get
        End Property

        Public ReadOnly Property Num_SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Subfuente
            End Get
        End Property

        Public ReadOnly Property SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfuente
            End Get
        End Property

        Public ReadOnly Property Sum_EneroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Enero
            End Get
        End Property

        Public ReadOnly Property Sum_FebreroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Febrero
            End Get
        End Property

        Public ReadOnly Property Sum_MarzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Marzo
            End Get
        End Property

        Public ReadOnly Property Sum_AbrilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Abril
            End Get
        End Property

        Public ReadOnly Property Sum_MayoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Mayo
            End Get
        End Property

        Public ReadOnly Property Sum_JunioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Junio
            End Get
        End Property

        Public ReadOnly Property Sum_JulioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Julio
            End Get
        End Property

        Public ReadOnly Property Sum_AgostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Agosto
            End Get
        End Property

        Public ReadOnly Property Sum_SeptiembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Septiembre
            End Get
        End Property

        Public ReadOnly Property Sum_OctubreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Octubre
            End Get
        End Property

        Public ReadOnly Property Sum_NoviembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Noviembre
            End Get
        End Property

        Public ReadOnly Property Sum_DiciembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Diciembre
            End Get
        End Property

        Public ReadOnly Property Sum_ProgramadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Programado
            End Get
        End Property

        Public ReadOnly Property AutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizado
            End Get
        End Property

        Public Event vsResumenPresupuestal_xMes_xProyecto_xFuenteRowChanging As vsResumenPresupuestal_xMes_xProyecto_xFuenteRowChangeEventHandler

        Public Event vsResumenPresupuestal_xMes_xProyecto_xFuenteRowChanged As vsResumenPresupuestal_xMes_xProyecto_xFuenteRowChangeEventHandler
    End Class

    Partial Public Class vsResumenPresupuestal_xMes_xProyecto_xFuenteRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente = CType(Me.Table,vsResumenPresupuestal_xMes_xProyecto_xFuenteDataTable)
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xMes_xProyecto_xFuenteRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xMes_xProyecto_xFuenteRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xMes_xProyecto_xFuenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xMes_xProyecto_xFuenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xMes_xProyecto_xFuenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Public Delegate Sub vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsResumenPresupuestal_xMes_xSubdependenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsResumenPresupuestal_xMes_xSubdependenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsVision_Estrategica_PARow
        Inherits Global.System.Data.DataRow

        Private tablevsVision_Estrategica_PA As vsVision_Estrategica_PADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsVision_Estrategica_PA = CType(Me.Table,vsVision_Estrategica_PADataTable)
        End Sub
    End Class

    Public Delegate Sub vsVision_Estrategica_PARowChangeEventHandler(ByVal sender As Object, ByVal e As vsVision_Estrategica_PARowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsVision_Estrategica_PARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsVision_Estrategica_PARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsVision_Estrategica_PARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsVision_Estrategica_PA_LineaRow
        Inherits Global.System.Data.DataRow

        Private tablevsVision_Estrategica_PA_Linea As vsVision_Estrategica_PA_LineaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsVision_Estrategica_PA_Linea = CType(Me.Table,vsVision_Estrategica_PA_LineaDataTable)
        End Sub
    End Class

    Public Delegate Sub vsVision_Estrategica_PA_LineaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsVision_Estrategica_PA_LineaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsVision_Estrategica_PA_LineaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsVision_Estrategica_PA_LineaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsVision_Estrategica_PA_LineaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsVision_Estrategica_PA_SubprogramaRow
        Inherits Global.System.Data.DataRow

        Private tablevsVision_Estrategica_PA_Subprograma As vsVision_Estrategica_PA_SubprogramaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsVision_Estrategica_PA_Subprograma = CType(Me.Table,vsVision_Estrategica_PA_SubprogramaDataTable)
        End Sub
    End Class

    Public Delegate Sub vsVision_Estrategica_PA_SubprogramaRowChangeEventHandler(ByVal sender As Object, ByVal e As vsVision_Estrategica_PA_SubprogramaRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsVision_Estrategica_PA_SubprogramaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsVision_Estrategica_PA_SubprogramaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsVision_Estrategica_PA_SubprogramaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsVision_Estrategica_PDIRow
        Inherits Global.System.Data.DataRow

        Private tablevsVision_Estrategica_PDI As vsVision_Estrategica_PDIDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsVision_Estrategica_PDI = CType(Me.Table,vsVision_Estrategica_PDIDataTable)
        End Sub
    End Class

    Public Delegate Sub vsVision_Estrategica_PDIRowChangeEventHandler(ByVal sender As Object, ByVal e As vsVision_Estrategica_PDIRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsVision_Estrategica_PDIRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsVision_Estrategica_PDIRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsVision_Estrategica_PDIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsVision_Estrategica_PDI_ObjetivosRow
        Inherits Global.System.Data.DataRow

        Private tablevsVision_Estrategica_PDI_Objetivos As vsVision_Estrategica_PDI_ObjetivosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsVision_Estrategica_PDI_Objetivos = CType(Me.Table,vsVision_Estrategica_PDI_ObjetivosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsVision_Estrategica_PDI_ObjetivosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsVision_Estrategica_PDI_ObjetivosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsVision_Estrategica_PDI_ObjetivosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsVision_Estrategica_PDI_ObjetivosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsVision_Estrategica_PDI_ObjetivosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsVision_Estrategica_PDI_RetosRow
        Inherits Global.System.Data.DataRow

        Private tablevsVision_Estrategica_PDI_Retos As vsVision_Estrategica_PDI_RetosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsVision_Estrategica_PDI_Retos = CType(Me.Table,vsVision_Estrategica_PDI_RetosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsVision_Estrategica_PDI_RetosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsVision_Estrategica_PDI_RetosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsVision_Estrategica_PDI_RetosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsVision_Estrategica_PDI_RetosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsVision_Estrategica_PDI_RetosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
