Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsResumenPresupuestal_xMes_xProyecto_xFuenteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_OctubreNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_OctubreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_NoviembreNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_NoviembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_NoviembreNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_NoviembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_DiciembreNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_DiciembreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_DiciembreNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_DiciembreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_ProgramadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_ProgramadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_ProgramadoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_ProgramadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutorizadoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.AutorizadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutorizadoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.AutorizadoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsResumenPresupuestal_xMes_xSubdependenciaRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsResumenPresupuestal_xMes_xSubdependencia As vsResumenPresupuestal_xMes_xSubdependenciaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsResumenPresupuestal_xMes_xSubdependencia = CType(Me.Table,vsResumenPresupuestal_xMes_xSubdependenciaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TELRELIN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.TELRELINColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TELRELIN' de la tabla 'vsResumenPresupuestal_xMes_xSubdependen"& _ 
                            "cia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.TELRELINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Dependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Id_DependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Id_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.DependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.DependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subdependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Id_SubdependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Id_SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyectos() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_ProyectosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Num_Proyectos' de la tabla 'vsResumenPresupuestal_xMes_xSu"& _ 
                            "bdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_ProyectosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Enero' de la tabla 'vsResumenPresupuestal_xMes_xSubdepe"& _ 
                            "ndencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_EneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Febrero' de la tabla 'vsResumenPresupuestal_xMes_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Marzo' de la tabla 'vsResumenPresupuestal_xMes_xSubdepen"& _ 
                            "dencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MarzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Abril() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AbrilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Abril' de la tabla 'vsResumenPresupuestal_xMes_xSubdepen"& _ 
                            "dencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AbrilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Mayo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MayoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Mayo' de la tabla 'vsResumenPresupuestal_xMes_xSubdepe"& _ 
                            "ndencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MayoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Junio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JunioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Junio' de la tabla 'vsResumenPresupuestal_xMes_xSubdepen"& _ 
                            "dencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JunioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Julio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JulioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Julio' de la tabla 'vsResumenPresupuestal_xMes_xSubdepen"& _ 
                            "dencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JulioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Agosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AgostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Agosto' de la tabla 'vsResumenPresupuestal_xMes_xSubde"& _ 
                            "pendencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AgostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Septiembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_SeptiembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Septiembre' de la tabla 'vsResumenPresupuestal_xMes_x"& _ 
                            "Subdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_SeptiembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Octubre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_OctubreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Octubre' de la tabla 'vsResumenPresupuestal_xMes_xSubd"& _ 
                            "ependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_OctubreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Noviembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_NoviembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Noviembre' de la tabla 'vsResumenPresupuestal_xMes_xSu"& _ 
                            "bdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_NoviembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Diciembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_DiciembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Diciembre' de la tabla 'vsResumenPresupuestal_xMes_xSu"& _ 
                            "bdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_DiciembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Programado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_ProgramadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Programado' de la tabla 'vsResumenPresupuestal_xMes_x"& _ 
                            "Subdependencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_ProgramadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autorizado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.AutorizadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Autorizado' de la tabla 'vsResumenPresupuestal_xMes_xSubde"& _ 
                            "pendencia' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.AutorizadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTELRELINNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.TELRELINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTELRELINNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.TELRELINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNum_ProyectosNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_ProyectosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNum_ProyectosNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Num_ProyectosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_EneroNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_EneroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_EneroNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_EneroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_FebreroNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_FebreroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_FebreroNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_FebreroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MarzoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MarzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MarzoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MarzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AbrilNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AbrilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AbrilNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AbrilColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MayoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MayoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MayoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_MayoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JunioNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JunioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JunioNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JunioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JulioNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JulioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JulioNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_JulioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AgostoNull() As Boolean
            Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AgostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AgostoNull()
            Me(Me.tablevsResumenPresupuestal_xMes_xSubdependencia.Sum_AgostoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
