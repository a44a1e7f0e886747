Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectos_PartidasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJulioNull()
            Me(Me.tablevsProyectos_Partidas.JulioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAgostoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.AgostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAgostoNull()
            Me(Me.tablevsProyectos_Partidas.AgostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeptiembreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.SeptiembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSeptiembreNull()
            Me(Me.tablevsProyectos_Partidas.SeptiembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOctubreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.OctubreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOctubreNull()
            Me(Me.tablevsProyectos_Partidas.OctubreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNoviembreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.NoviembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNoviembreNull()
            Me(Me.tablevsProyectos_Partidas.NoviembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDiciembreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.DiciembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDiciembreNull()
            Me(Me.tablevsProyectos_Partidas.DiciembreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vsProyectos_PDI_2018_ObjetivosRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_PDI_2018_Objetivos As vsProyectos_PDI_2018_ObjetivosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_PDI_2018_Objetivos = CType(Me.Table,vsProyectos_PDI_2018_ObjetivosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Objetivos.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Objetivos.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Objetivo() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Objetivos.Id_ObjetivoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Objetivos.Id_ObjetivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Reto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Objetivos.Id_RetoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Objetivos.Id_RetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Atributo() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Objetivos.Num_AtributoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Objetivos.Num_AtributoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Objetivo() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Objetivos.Num_ObjetivoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Objetivos.Num_ObjetivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Reto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Objetivos.Num_RetoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Objetivos.Num_RetoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Objetivo() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Objetivos.ObjetivoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Objetivos.ObjetivoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vsProyectos_PDI_2018_PoliticasRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_PDI_2018_Politicas As vsProyectos_PDI_2018_PoliticasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_PDI_2018_Politicas = CType(Me.Table,vsProyectos_PDI_2018_PoliticasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Politicas.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Politicas.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Politica() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Politicas.Id_PoliticaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Politicas.Id_PoliticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Politica() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Politicas.Num_PoliticaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Politicas.Num_PoliticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Politica() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PDI_2018_Politicas.PoliticaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PDI_2018_Politicas.PoliticaColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vsProyectos_RegionesRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_Regiones As vsProyectos_RegionesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Regiones = CType(Me.Table,vsProyectos_RegionesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Regiones.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Regiones.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Region() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Regiones.RegionColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Regiones.RegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Municipio() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Regiones.MunicipioColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Regiones.MunicipioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Localidad() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Regiones.LocalidadColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Regiones.LocalidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modifico() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Regiones.ModificoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Regiones.ModificoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vsProyectos_SubfuentesRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_Subfuentes As vsProyectos_SubfuentesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Subfuentes = CType(Me.Table,vsProyectos_SubfuentesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subfuente() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes.Id_SubfuenteColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes.Id_SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subfuente() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes.Num_SubfuenteColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes.Num_SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subfuente() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes.SubfuenteColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes.SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aportacion() As Decimal
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes.AportacionColumn),Decimal)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes.AportacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modifico() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes.ModificoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes.ModificoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_Subfuentes_SumasRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_Subfuentes_Sumas As vsProyectos_Subfuentes_SumasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Subfuentes_Sumas = CType(Me.Table,vsProyectos_Subfuentes_SumasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subfuente() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Num_SubfuenteColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Num_SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subfuente() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.SubfuenteColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Enero' de la tabla 'vsProyectos_Subfuentes_Sumas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_EneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Febrero' de la tabla 'vsProyectos_Subfuentes_Sumas' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Marzo' de la tabla 'vsProyectos_Subfuentes_Sumas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MarzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Abril() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AbrilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Abril' de la tabla 'vsProyectos_Subfuentes_Sumas' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AbrilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Mayo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MayoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Mayo' de la tabla 'vsProyectos_Subfuentes_Sumas' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MayoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Junio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JunioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Junio' de la tabla 'vsProyectos_Subfuentes_Sumas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JunioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Julio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JulioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Julio' de la tabla 'vsProyectos_Subfuentes_Sumas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JulioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Agosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AgostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Agosto' de la tabla 'vsProyectos_Subfuentes_Sumas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AgostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Septiembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_SeptiembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Septiembre' de la tabla 'vsProyectos_Subfuentes_Sumas'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_SeptiembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Octubre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_OctubreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Octubre' de la tabla 'vsProyectos_Subfuentes_Sumas' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_OctubreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Noviembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_NoviembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Noviembre' de la tabla 'vsProyectos_Subfuentes_Sumas'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_NoviembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Diciembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_DiciembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Diciembre' de la tabla 'vsProyectos_Subfuentes_Sumas'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_DiciembreColumn) = value
            End Set
        End Property
    End Class
    
End Class
