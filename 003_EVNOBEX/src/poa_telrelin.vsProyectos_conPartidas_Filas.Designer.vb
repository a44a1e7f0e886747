Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectos_conPartidasRow
        Inherits Global.System.Data.DataRow
        
        Private tablevsProyectos_conPartidas As vsProyectos_conPartidasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Num_SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Num_SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Subdependencia() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.SubdependenciaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.SubdependenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Objetivo_Especifico() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Num_Objetivo_EspecificoColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Num_Objetivo_EspecificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Objetivo_Especifico() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Objetivo_EspecificoColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Objetivo_EspecificoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Meta() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Num_MetaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Num_MetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Meta() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.MetaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.MetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Actividad() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Num_ActividadColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Num_ActividadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Actividad() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.ActividadColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.ActividadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Medida() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.MedidaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.MedidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Programada() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.ProgramadaColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.ProgramadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Enero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_EneroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Enero' de la tabla 'vsProyectos_conPartidas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_EneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Febrero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_FebreroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Febrero' de la tabla 'vsProyectos_conPartidas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Marzo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_MarzoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Marzo' de la tabla 'vsProyectos_conPartidas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_MarzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Abril() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_AbrilColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Abril' de la tabla 'vsProyectos_conPartidas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_AbrilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Mayo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_MayoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Mayo' de la tabla 'vsProyectos_conPartidas' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_MayoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Junio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_JunioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Junio' de la tabla 'vsProyectos_conPartidas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_JunioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Julio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_JulioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Julio' de la tabla 'vsProyectos_conPartidas' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_JulioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Agosto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_AgostoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Agosto' de la tabla 'vsProyectos_conPartidas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_AgostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Septiembre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_SeptiembreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Septiembre' de la tabla 'vsProyectos_conPartidas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_SeptiembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Octubre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_OctubreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Octubre' de la tabla 'vsProyectos_conPartidas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_OctubreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Noviembre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_NoviembreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Noviembre' de la tabla 'vsProyectos_conPartidas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_NoviembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Diciembre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Act_DiciembreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Act_Diciembre' de la tabla 'vsProyectos_conPartidas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_DiciembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Cantidad() As Integer
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Act_CantidadColumn),Integer)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Act_CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Partida() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Num_PartidaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Num_PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Partida() As String
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.PartidaColumn),String)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.PartidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Enero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_EneroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Enero' de la tabla 'vsProyectos_conPartidas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_EneroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Febrero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_FebreroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Febrero' de la tabla 'vsProyectos_conPartidas' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_FebreroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Marzo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_MarzoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Marzo' de la tabla 'vsProyectos_conPartidas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_MarzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Abril() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_AbrilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Abril' de la tabla 'vsProyectos_conPartidas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_AbrilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Mayo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_MayoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Mayo' de la tabla 'vsProyectos_conPartidas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_MayoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Junio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_JunioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Junio' de la tabla 'vsProyectos_conPartidas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_JunioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Julio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_JulioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Julio' de la tabla 'vsProyectos_conPartidas' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_JulioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Agosto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_AgostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Agosto' de la tabla 'vsProyectos_conPartidas' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_AgostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Septiembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_SeptiembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Septiembre' de la tabla 'vsProyectos_conPartidas' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_SeptiembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Octubre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_OctubreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Octubre' de la tabla 'vsProyectos_conPartidas' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_OctubreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Noviembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_NoviembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Noviembre' de la tabla 'vsProyectos_conPartidas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_NoviembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Diciembre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablevsProyectos_conPartidas.Part_DiciembreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Part_Diciembre' de la tabla 'vsProyectos_conPartidas' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_DiciembreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Part_Costo() As Decimal
            Get
                Return CType(Me(Me.tablevsProyectos_conPartidas.Part_CostoColumn),Decimal)
            End Get
            Set
                Me(Me.tablevsProyectos_conPartidas.Part_CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAct_EneroNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_conPartidas.Act_EneroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAct_EneroNull()
            Me(Me.tablevsProyectos_conPartidas.Act_EneroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAct_FebreroNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_conPartidas.Act_FebreroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAct_FebreroNull()
            Me(Me.tablevsProyectos_conPartidas.Act_FebreroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAct_MarzoNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_conPartidas.Act_MarzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAct_MarzoNull()
            Me(Me.tablevsProyectos_conPartidas.Act_MarzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAct_AbrilNull() As Boolean
            Return Me.IsNull(Me.tablevsProyectos_conPartidas.Act_AbrilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAct_AbrilNull()
            Me(Me.tablevsProyectos_conPartidas.Act_AbrilColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
