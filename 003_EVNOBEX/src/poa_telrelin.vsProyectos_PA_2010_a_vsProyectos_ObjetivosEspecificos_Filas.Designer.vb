Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Public Class vsProyectos_PA_2010Row
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_PA_2010 As vsProyectos_PA_2010DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_PA_2010 = CType(Me.Table,vsProyectos_PA_2010DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Programa() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.Id_ProgramaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.Id_ProgramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Funcion() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.Id_FuncionColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.Id_FuncionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Objetivo_Gral() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.Id_Objetivo_GralColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.Id_Objetivo_GralColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subprograma() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.Id_SubprogramaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.Id_SubprogramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Linea_Estrategica() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.Id_Linea_EstrategicaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.Id_Linea_EstrategicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Linea_Estrategica() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.Linea_EstrategicaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.Linea_EstrategicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modifico() As String
            Get
                Return CType(Me(Me.tablevsProyectos_PA_2010.ModificoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_PA_2010.ModificoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_PartidasRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_Partidas As vsProyectos_PartidasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Partidas = CType(Me.Table,vsProyectos_PartidasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Objetivo_Especifico() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Id_Objetivo_EspecificoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Id_Objetivo_EspecificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Meta() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Id_MetaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Id_MetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Actividad() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Id_ActividadColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Id_ActividadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Partida() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Id_PartidaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Id_PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subfuente() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Id_SubfuenteColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Id_SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subfuente() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Num_SubfuenteColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Num_SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subfuente() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.SubfuenteColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.SubfuenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Partida() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.Num_PartidaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.Num_PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Partida() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.PartidaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Enero' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.EneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Febrero' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marzo' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.MarzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Abril() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.AbrilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Abril' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.AbrilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mayo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.MayoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Mayo' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.MayoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Junio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.JunioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Junio' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.JunioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Julio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.JulioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Julio' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.JulioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Agosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.AgostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Agosto' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.AgostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Septiembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.SeptiembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Septiembre' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.SeptiembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Octubre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.OctubreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Octubre' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.OctubreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noviembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.NoviembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Noviembre' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.NoviembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Diciembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Partidas.DiciembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Diciembre' de la tabla 'vsProyectos_Partidas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.DiciembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Costo() As Decimal
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.CostoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modifico() As String
            Get
                Return CType(Me(Me.tablevsProyectos_Partidas.ModificoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_Partidas.ModificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEneroNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.EneroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEneroNull()
            Me(Me.tablevsProyectos_Partidas.EneroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFebreroNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.FebreroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFebreroNull()
            Me(Me.tablevsProyectos_Partidas.FebreroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMarzoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.MarzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMarzoNull()
            Me(Me.tablevsProyectos_Partidas.MarzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAbrilNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.AbrilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAbrilNull()
            Me(Me.tablevsProyectos_Partidas.AbrilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMayoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.MayoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMayoNull()
            Me(Me.tablevsProyectos_Partidas.MayoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJunioNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.JunioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJunioNull()
            Me(Me.tablevsProyectos_Partidas.JunioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJulioNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Partidas.JulioColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_ObjetivosEspecificosRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_ObjetivosEspecificos As vsProyectos_ObjetivosEspecificosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Objetivo_Especifico() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.Id_Objetivo_EspecificoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.Id_Objetivo_EspecificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Objetivo_Especifico() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.Num_Objetivo_EspecificoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.Num_Objetivo_EspecificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Objetivo_Especifico() As String
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.Objetivo_EspecificoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.Objetivo_EspecificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subprograma() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.Id_SubprogramaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.Id_SubprogramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subprograma() As String
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.Num_SubprogramaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.Num_SubprogramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subprograma() As String
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.SubprogramaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.SubprogramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Programa() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.Id_ProgramaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.Id_ProgramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Programa() As String
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.Num_ProgramaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.Num_ProgramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Programa() As String
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.ProgramaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.ProgramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modifico() As String
            Get
                Return CType(Me(Me.tablevsProyectos_ObjetivosEspecificos.ModificoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_ObjetivosEspecificos.ModificoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
