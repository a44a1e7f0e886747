Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Public Class vsResumenPresupuestal_xCapitulo_xInstitucionRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsResumenPresupuestal_xCapitulo_xInstitucion As vsResumenPresupuestal_xCapitulo_xInstitucionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion = CType(Me.Table,vsResumenPresupuestal_xCapitulo_xInstitucionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Institucion() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.InstitucionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Institucion' de la tabla 'vsResumenPresupuestal_xCapitu"& _ 
                            "lo_xInstitucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.InstitucionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyectos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Num_ProyectosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Num_Proyectos' de la tabla 'vsResumenPresupuestal_xCapi"& _ 
                            "tulo_xInstitucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Num_ProyectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c1000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c1000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c1000' de la tabla 'vsResumenPresupuestal_xCapitulo_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c2000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c2000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c2000' de la tabla 'vsResumenPresupuestal_xCapitulo_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c2000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c3000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c3000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c3000' de la tabla 'vsResumenPresupuestal_xCapitulo_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c3000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c4000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c4000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c4000' de la tabla 'vsResumenPresupuestal_xCapitulo_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c4000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c5000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c5000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c5000' de la tabla 'vsResumenPresupuestal_xCapitulo_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c5000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c6000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c6000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c6000' de la tabla 'vsResumenPresupuestal_xCapitulo_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c6000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c7000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c7000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c7000' de la tabla 'vsResumenPresupuestal_xCapitulo_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c7000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Programado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.ProgramadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Programado' de la tabla 'vsResumenPresupuestal_xCapitulo"& _ 
                            "_xInstitucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.ProgramadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Autorizado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Sum_AutorizadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Autorizado' de la tabla 'vsResumenPresupuestal_xCap"& _ 
                            "itulo_xInstitucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Sum_AutorizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInstitucionNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.InstitucionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInstitucionNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.InstitucionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNum_ProyectosNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Num_ProyectosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNum_ProyectosNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Num_ProyectosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc1000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c1000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc1000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c1000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc2000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c2000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc2000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c2000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc3000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c3000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc3000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c3000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc4000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c4000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc4000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c4000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc5000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c5000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc5000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c5000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc6000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c6000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc6000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c6000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isc7000Null() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c7000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setc7000Null()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.c7000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProgramadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.ProgramadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProgramadoNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.ProgramadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AutorizadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Sum_AutorizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AutorizadoNull()
            Me(Me.tablevsResumenPresupuestal_xCapitulo_xInstitucion.Sum_AutorizadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xCapitulo_xProyectoRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsResumenPresupuestal_xCapitulo_xProyecto As vsResumenPresupuestal_xCapitulo_xProyectoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xCapitulo_xProyecto = CType(Me.Table,vsResumenPresupuestal_xCapitulo_xProyectoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TELRELIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.TELRELINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TELRELIN' de la tabla 'vsResumenPresupuestal_xCapitulo_xProy"& _ 
                            "ecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.TELRELINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Dependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Id_DependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Id_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Num_DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Num_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subdependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Id_SubdependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Id_SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Num_SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Num_SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Id_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyecto() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Num_ProyectoColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.Num_ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proyecto() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.ProyectoColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.ProyectoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c1000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c1000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c1000' de la tabla 'vsResumenPresupuestal_xCapitulo_xProy"& _ 
                            "ecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c2000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c2000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c2000' de la tabla 'vsResumenPresupuestal_xCapitulo_xProy"& _ 
                            "ecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c2000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c3000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c3000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c3000' de la tabla 'vsResumenPresupuestal_xCapitulo_xProy"& _ 
                            "ecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c3000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c4000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c4000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c4000' de la tabla 'vsResumenPresupuestal_xCapitulo_xProy"& _ 
                            "ecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c4000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property c5000() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c5000Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'c5000' de la tabla 'vsResumenPresupuestal_xCapitulo_xProy"& _ 
                            "ecto' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xCapitulo_xProyecto.c5000Column) = value
            End Set
        End Property
        
    End Class
    
End Class
