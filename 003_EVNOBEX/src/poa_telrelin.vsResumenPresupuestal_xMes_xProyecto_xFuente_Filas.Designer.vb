Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet

    Partial Public Class vsResumenPresupuestal_xMes_xProyecto_xFuenteRow
        Inherits Global.System.Data.DataRow

        Private tablevsResumenPresupuestal_xMes_xProyecto_xFuente As vsResumenPresupuestal_xMes_xProyecto_xFuenteDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subdependencia() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_SubdependenciaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_SubdependenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_SubdependenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.SubdependenciaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Proyecto() As Integer
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_ProyectoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_ProyectoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Proyecto() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_ProyectoColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_ProyectoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proyecto() As String
            Get
                Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.ProyectoColumn),String)
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.ProyectoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Subfuente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_SubfuenteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Id_Subfuente' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xFuente' es " &
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_SubfuenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subfuente() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_SubfuenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Num_Subfuente' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xF" &
                            "uente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_SubfuenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subfuente() As String
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.SubfuenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Subfuente' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xFuen" &
                            "te' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.SubfuenteColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Enero' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xFu"& _ 
                            "ente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_EneroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Febrero' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_x"& _ 
                            "Fuente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_FebreroColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Marzo' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xFu"& _ 
                            "ente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MarzoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Abril() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AbrilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Abril' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xF"& _ 
                            "uente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AbrilColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Mayo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MayoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Mayo' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xFuen"& _ 
                            "te' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MayoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Junio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JunioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Junio' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xF"& _ 
                            "uente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JunioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Julio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JulioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Julio' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xF"& _ 
                            "uente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JulioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Agosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AgostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Agosto' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_x"& _ 
                            "Fuente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AgostoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Septiembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_SeptiembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Septiembre' de la tabla 'vsResumenPresupuestal_xMes_xProye"& _ 
                            "cto_xFuente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_SeptiembreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Octubre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_OctubreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Octubre' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_x"& _ 
                            "Fuente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_OctubreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Noviembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_NoviembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Noviembre' de la tabla 'vsResumenPresupuestal_xMes_xProyecto"& _ 
                            "_xFuente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_NoviembreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Diciembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_DiciembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Diciembre' de la tabla 'vsResumenPresupuestal_xMes_xProyect"& _ 
                            "o_xFuente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_DiciembreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_Programado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_ProgramadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sum_Programado' de la tabla 'vsResumenPresupuestal_xMes_xProye"& _ 
                            "cto_xFuente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_ProgramadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autorizado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.AutorizadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Autorizado' de la tabla 'vsResumenPresupuestal_xMes_xProyecto_xFu"& _ 
                            "ente' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.AutorizadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTELRELINNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.TELRELINColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTELRELINNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.TELRELINColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsId_SubfuenteNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_SubfuenteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetId_SubfuenteNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Id_SubfuenteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNum_SubfuenteNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_SubfuenteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNum_SubfuenteNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Num_SubfuenteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubfuenteNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.SubfuenteColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubfuenteNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.SubfuenteColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_EneroNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_EneroColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_EneroNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_EneroColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_FebreroNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_FebreroColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_FebreroNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_FebreroColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MarzoNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MarzoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MarzoNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MarzoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AbrilNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AbrilColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AbrilNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AbrilColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_MayoNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MayoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_MayoNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_MayoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JunioNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JunioColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JunioNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JunioColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_JulioNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JulioColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_JulioNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_JulioColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_AgostoNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AgostoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_AgostoNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_AgostoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_SeptiembreNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_SeptiembreColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSum_SeptiembreNull()
                Me(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_SeptiembreColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSum_OctubreNull() As Boolean
                Return Me.IsNull(Me.tablevsResumenPresupuestal_xMes_xProyecto_xFuente.Sum_OctubreColumn)
        End Function
    End Class

End Class
