Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsResumenPresupuestal_xCapitulo_xSubdependenciaRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsResumenPresupuestal_xCapitulo_xSubdependencia As vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Dependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Id_DependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Id_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subdependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Id_SubdependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Id_SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyectos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_ProyectosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Num_Proyectos' de la tabla 'vsResumenPresupuestal_xCapitulo_"& _ 
                            "xSubdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_ProyectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c1000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c1000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c1000' de la tabla 'vsResumenPresupuestal_xCapitulo_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c2000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c2000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c2000' de la tabla 'vsResumenPresupuestal_xCapitulo_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c2000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c3000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c3000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c3000' de la tabla 'vsResumenPresupuestal_xCapitulo_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c3000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c4000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c4000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c4000' de la tabla 'vsResumenPresupuestal_xCapitulo_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c4000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c5000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c5000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c5000' de la tabla 'vsResumenPresupuestal_xCapitulo_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c5000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c6000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c6000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c6000' de la tabla 'vsResumenPresupuestal_xCapitulo_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c6000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c7000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c7000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c7000' de la tabla 'vsResumenPresupuestal_xCapitulo_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c7000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Programado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.ProgramadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Programado' de la tabla 'vsResumenPresupuestal_xCapitulo_x"& _ 
                            "Subdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.ProgramadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Autorizado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Sum_AutorizadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Autorizado' de la tabla 'vsResumenPresupuestal_xCapit"& _ 
                            "ulo_xSubdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Sum_AutorizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTELRELINNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.TELRELINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTELRELINNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.TELRELINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNum_ProyectosNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_ProyectosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNum_ProyectosNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Num_ProyectosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc1000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c1000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc1000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c1000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc2000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c2000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc2000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c2000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc3000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c3000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc3000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c3000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc4000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c4000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc4000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c4000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc5000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c5000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc5000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c5000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc6000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c6000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc6000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c6000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc7000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c7000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc7000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.c7000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProgramadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.ProgramadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProgramadoNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.ProgramadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AutorizadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Sum_AutorizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AutorizadoNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xSubdependencia.Sum_AutorizadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class vsResumenPresupuestal_xCapituloSumasRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsResumenPresupuestal_xCapituloSumas As vsResumenPresupuestal_xCapituloSumasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xCapituloSumas = CType(Me.Table,vsResumenPresupuestal_xCapituloSumasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapituloSumas.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapituloSumas.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Costo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapituloSumas.Sum_CostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Costo' de la tabla 'vsResumenPresupuestal_xCapituloSuma"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapituloSumas.Sum_CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Capitulo() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapituloSumas.CapituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Capitulo' de la tabla 'vsResumenPresupuestal_xCapituloSuma"& _ 
                            "s' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapituloSumas.CapituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_CostoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapituloSumas.Sum_CostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_CostoNull()
            Me(Me.tablevsResumenPresupuestal_xCapituloSumas.Sum_CostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCapituloNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapituloSumas.CapituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCapituloNull()
            Me(Me.tablevsResumenPresupuestal_xCapituloSumas.CapituloColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xMes_xDependenciaRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsResumenPresupuestal_xMes_xDependencia As vsResumenPresupuestal_xMes_xDependenciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xMes_xDependencia = CType(Me.Table,vsResumenPresupuestal_xMes_xDependenciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TELRELIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.TELRELINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TELRELIN' de la tabla 'vsResumenPresupuestal_xMes_xDependenci"& _ 
                            "a' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.TELRELINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Dependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Id_DependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Id_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Num_DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Num_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyectos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Num_ProyectosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Num_Proyectos' de la tabla 'vsResumenPresupuestal_xMes_xD"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Num_ProyectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Enero' de la tabla 'vsResumenPresupuestal_xMes_xDepen"& _ 
                            "dencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_EneroColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
