Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectos_Subfuentes_SumasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Costo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_CostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Costo' de la tabla 'vsProyectos_Subfuentes_Sumas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_EneroNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_EneroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_EneroNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_EneroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_FebreroNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_FebreroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_FebreroNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_FebreroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MarzoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MarzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MarzoNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MarzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AbrilNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AbrilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AbrilNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AbrilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MayoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MayoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MayoNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_MayoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JunioNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JunioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JunioNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JunioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JulioNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JulioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JulioNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_JulioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AgostoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AgostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AgostoNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_AgostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_SeptiembreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_SeptiembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_SeptiembreNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_SeptiembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_OctubreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_OctubreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_OctubreNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_OctubreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_NoviembreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_NoviembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_NoviembreNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_NoviembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_DiciembreNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_DiciembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_DiciembreNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_DiciembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_CostoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_Subfuentes_Sumas.Sum_CostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_CostoNull()
            Me(Me.tablevsProyectos_Subfuentes_Sumas.Sum_CostoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectosPartidas_CodigosRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectosPartidas_Codigos As vsProyectosPartidas_CodigosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectosPartidas_Codigos = CType(Me.Table,vsProyectosPartidas_CodigosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Partida() As Integer
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Id_PartidaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Id_PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codigo_Presupuestal() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Codigo_PresupuestalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Codigo_Presupuestal' de la tabla 'vsProyectosPartidas_Codigos"& _ 
                            "' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Codigo_PresupuestalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Partida() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Num_PartidaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Num_PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Partida() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.PartidaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Enero' de la tabla 'vsProyectosPartidas_Codigos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_EneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Febrero' de la tabla 'vsProyectosPartidas_Codigos' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Marzo' de la tabla 'vsProyectosPartidas_Codigos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_MarzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Abril() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_AbrilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Abril' de la tabla 'vsProyectosPartidas_Codigos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_AbrilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Mayo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_MayoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Mayo' de la tabla 'vsProyectosPartidas_Codigos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_MayoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Junio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_JunioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Junio' de la tabla 'vsProyectosPartidas_Codigos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_JunioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Julio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_JulioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Julio' de la tabla 'vsProyectosPartidas_Codigos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_JulioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Agosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_AgostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Agosto' de la tabla 'vsProyectosPartidas_Codigos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_AgostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Septiembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_SeptiembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Septiembre' de la tabla 'vsProyectosPartidas_Codigos' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_SeptiembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Octubre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_OctubreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Octubre' de la tabla 'vsProyectosPartidas_Codigos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_OctubreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Noviembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_NoviembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Noviembre' de la tabla 'vsProyectosPartidas_Codigos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_NoviembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Diciembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_DiciembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Diciembre' de la tabla 'vsProyectosPartidas_Codigos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_DiciembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Costo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Sum_CostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Costo' de la tabla 'vsProyectosPartidas_Codigos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Sum_CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyecto() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Num_ProyectoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Num_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proyecto() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.ProyectoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha_Inicial() As Date
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Fecha_InicialColumn),Date)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Fecha_InicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha_Final() As Date
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.Fecha_FinalColumn),Date)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.Fecha_FinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Costo() As Decimal
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.CostoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Estatus() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.EstatusColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.EstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Responsable() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.ResponsableColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.ResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Titular() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.TitularColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.TitularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Administrador() As String
            Get
                Return CType(Me(Me.tablevsProyectosPartidas_Codigos.AdministradorColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectosPartidas_Codigos.AdministradorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
