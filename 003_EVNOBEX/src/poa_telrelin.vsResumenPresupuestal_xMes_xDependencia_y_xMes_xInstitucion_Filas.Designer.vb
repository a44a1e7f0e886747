Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsResumenPresupuestal_xMes_xDependenciaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Febrero' de la tabla 'vsResumenPresupuestal_xMes_xD"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Marzo' de la tabla 'vsResumenPresupuestal_xMes_xDep"& _ 
                            "endencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MarzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Abril() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AbrilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Abril' de la tabla 'vsResumenPresupuestal_xMes_xDep"& _ 
                            "endencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AbrilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Mayo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MayoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Mayo' de la tabla 'vsResumenPresupuestal_xMes_xDepe"& _ 
                            "ndencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MayoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Junio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JunioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Junio' de la tabla 'vsResumenPresupuestal_xMes_xDepe"& _ 
                            "ndencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JunioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Julio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JulioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Julio' de la tabla 'vsResumenPresupuestal_xMes_xDepe"& _ 
                            "ndencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JulioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Agosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AgostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Agosto' de la tabla 'vsResumenPresupuestal_xMes_xD"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AgostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Septiembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_SeptiembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Septiembre' de la tabla 'vsResumenPresupuestal_xMes"& _ 
                            "_xDependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_SeptiembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Octubre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_OctubreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Octubre' de la tabla 'vsResumenPresupuestal_xMes_xD"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_OctubreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Noviembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_NoviembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Noviembre' de la tabla 'vsResumenPresupuestal_xMes_"& _ 
                            "xDependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_NoviembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Diciembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_DiciembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Diciembre' de la tabla 'vsResumenPresupuestal_xMes_"& _ 
                            "xDependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_DiciembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Programado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_ProgramadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Programado' de la tabla 'vsResumenPresupuestal_xMes"& _ 
                            "_xDependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_ProgramadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autorizado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.AutorizadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Autorizado' de la tabla 'vsResumenPresupuestal_xMes_xDe"& _ 
                            "pendencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.AutorizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTELRELINNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.TELRELINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTELRELINNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.TELRELINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNum_ProyectosNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Num_ProyectosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNum_ProyectosNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Num_ProyectosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_EneroNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_EneroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_EneroNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_EneroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_FebreroNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_FebreroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_FebreroNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_FebreroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MarzoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MarzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MarzoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MarzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AbrilNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AbrilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AbrilNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AbrilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MayoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MayoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MayoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_MayoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JunioNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JunioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JunioNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JunioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JulioNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JulioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JulioNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_JulioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AgostoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AgostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AgostoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_AgostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_SeptiembreNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_SeptiembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_SeptiembreNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_SeptiembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_OctubreNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_OctubreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_OctubreNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_OctubreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_NoviembreNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_NoviembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_NoviembreNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_NoviembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_DiciembreNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_DiciembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_DiciembreNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_DiciembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_ProgramadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_ProgramadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_ProgramadoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.Sum_ProgramadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutorizadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xDependencia.AutorizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutorizadoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xDependencia.AutorizadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xMes_xInstitucionRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsResumenPresupuestal_xMes_xInstitucion As vsResumenPresupuestal_xMes_xInstitucionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xMes_xInstitucion = CType(Me.Table,vsResumenPresupuestal_xMes_xInstitucionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Institucion() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.InstitucionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Institucion' de la tabla 'vsResumenPresupuestal_xMes_xI"& _ 
                            "nstitucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.InstitucionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyectos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Num_ProyectosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Num_Proyectos' de la tabla 'vsResumenPresupuestal_xMes_"& _ 
                            "xInstitucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Num_ProyectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Sum_EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Enero' de la tabla 'vsResumenPresupuestal_xMes_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Sum_EneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Sum_FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Febrero' de la tabla 'vsResumenPresupuestal_xMes_xI"& _ 
                            "nstitucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Sum_FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Sum_MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Marzo' de la tabla 'vsResumenPresupuestal_xMes_xIns"& _ 
                            "titucion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xInstitucion.Sum_MarzoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
