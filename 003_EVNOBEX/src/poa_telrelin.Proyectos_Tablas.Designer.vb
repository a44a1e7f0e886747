Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProyectosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProyectosRow)
        
        Private columnId_Gestion As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_Proyecto_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto_Anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdentificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlineacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlineacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JustificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJustificacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TecnicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTecnica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PresupuestalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresupuestal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Codigo_PresupuestalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Presupuestal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As ProyectosRow
            Get
                Return CType(Me.Rows(index),ProyectosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProyectosRowChanging As ProyectosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProyectosRowChanged As ProyectosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProyectosRowDeleting As ProyectosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProyectosRowDeleted As ProyectosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProyectosRow(ByVal row As ProyectosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProyectosRow( _
                    ByVal Id_Gestion As Integer,  _
                    ByVal Num_Proyecto As String,  _
                    ByVal Clave_Presupuestal As String,  _
                    ByVal Proyecto As String,  _
                    ByVal Responsable As String,  _
                    ByVal Responsable_Cargo As String,  _
                    ByVal Responsable_Correo As String,  _
                    ByVal Corresponsable As String,  _
                    ByVal Corresponsable_Cargo As String,  _
                    ByVal Corresponsable_Correo As String,  _
                    ByVal Modelo_Educativo As Boolean,  _
                    ByVal Modelo_Gestion As Boolean,  _
                    ByVal Fecha_Inicial As Date,  _
                    ByVal Fecha_Final As Date,  _
                    ByVal Costo As Decimal,  _
                    ByVal parentCat_SubdependenciasRowByFK_Proyectos_Cat_Subdependencias As Cat_SubdependenciasRow,  _
                    ByVal Cuerpo_Academico As String,  _
                    ByVal Lineas_Generacion As String,  _
                    ByVal Situacion_Actual As String,  _
                    ByVal Situacion_Esperada As String,  _
                    ByVal Antecedentes As String,  _
                    ByVal Objetivo_General As String,  _
                    ByVal Metodologia As String,  _
                    ByVal Observaciones As String,  _
                    ByVal Estatus As String,  _
                    ByVal Id_Proyecto_Anterior As Integer,  _
                    ByVal Identificacion As Boolean,  _
                    ByVal Alineacion As Boolean,  _
                    ByVal Justificacion As Boolean,  _
                    ByVal Tecnica As Boolean,  _
                    ByVal Presupuestal As Boolean,  _
                    ByVal Codigo_Presupuestal As Boolean,  _
                    ByVal parentCat_UsuariosRowByFK_Proyectos_Cat_Usuarios As Cat_UsuariosRow) As ProyectosRow
            Dim rowProyectosRow As ProyectosRow = CType(Me.NewRow,ProyectosRow)
            Dim columnValuesArray() As Object = New Object() {Id_Gestion, Nothing, Num_Proyecto, Clave_Presupuestal, Proyecto, Responsable, Responsable_Cargo, Responsable_Correo, Corresponsable, Corresponsable_Cargo, Corresponsable_Correo, Modelo_Educativo, Modelo_Gestion, Fecha_Inicial, Fecha_Final, Costo, Nothing, Cuerpo_Academico, Lineas_Generacion, Situacion_Actual, Situacion_Esperada, Antecedentes, Objetivo_General, Metodologia, Observaciones, Estatus, Id_Proyecto_Anterior, Identificacion, Alineacion, Justificacion, Tecnica, Presupuestal, Codigo_Presupuestal, Nothing}
            If (Not (parentCat_SubdependenciasRowByFK_Proyectos_Cat_Subdependencias) Is Nothing) Then
                columnValuesArray(16) = parentCat_SubdependenciasRowByFK_Proyectos_Cat_Subdependencias(1)
            End If
            If (Not (parentCat_UsuariosRowByFK_Proyectos_Cat_Usuarios) Is Nothing) Then
                columnValuesArray(33) = parentCat_UsuariosRowByFK_Proyectos_Cat_Usuarios(0)
            End If
            rowProyectosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProyectosRow)
            Return rowProyectosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_Proyecto(ByVal Id_Proyecto As Integer) As ProyectosRow
            Return CType(Me.Rows.Find(New Object() {Id_Proyecto}),ProyectosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProyectosDataTable = CType(MyBase.Clone,ProyectosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProyectosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Gestion = MyBase.Columns("Id_Gestion")
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnClave_Presupuestal = MyBase.Columns("Clave_Presupuestal")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnResponsable_Cargo = MyBase.Columns("Responsable_Cargo")
            Me.columnResponsable_Correo = MyBase.Columns("Responsable_Correo")
            Me.columnCorresponsable = MyBase.Columns("Corresponsable")
            Me.columnCorresponsable_Cargo = MyBase.Columns("Corresponsable_Cargo")
            Me.columnCorresponsable_Correo = MyBase.Columns("Corresponsable_Correo")
            Me.columnModelo_Educativo = MyBase.Columns("Modelo_Educativo")
            Me.columnModelo_Gestion = MyBase.Columns("Modelo_Gestion")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnCuerpo_Academico = MyBase.Columns("Cuerpo_Academico")
            Me.columnLineas_Generacion = MyBase.Columns("Lineas_Generacion")
            Me.columnSituacion_Actual = MyBase.Columns("Situacion_Actual")
            Me.columnSituacion_Esperada = MyBase.Columns("Situacion_Esperada")
            Me.columnAntecedentes = MyBase.Columns("Antecedentes")
            Me.columnObjetivo_General = MyBase.Columns("Objetivo_General")
            Me.columnMetodologia = MyBase.Columns("Metodologia")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnId_Proyecto_Anterior = MyBase.Columns("Id_Proyecto_Anterior")
            Me.columnIdentificacion = MyBase.Columns("Identificacion")
            Me.columnAlineacion = MyBase.Columns("Alineacion")
            Me.columnJustificacion = MyBase.Columns("Justificacion")
            Me.columnTecnica = MyBase.Columns("Tecnica")
            Me.columnPresupuestal = MyBase.Columns("Presupuestal")
            Me.columnCodigo_Presupuestal = MyBase.Columns("Codigo_Presupuestal")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Gestion = New Global.System.Data.DataColumn("Id_Gestion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Gestion)
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnNum_Proyecto = New Global.System.Data.DataColumn("Num_Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyecto)
            Me.columnClave_Presupuestal = New Global.System.Data.DataColumn("Clave_Presupuestal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClave_Presupuestal)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnResponsable_Cargo = New Global.System.Data.DataColumn("Responsable_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable_Cargo)
            Me.columnResponsable_Correo = New Global.System.Data.DataColumn("Responsable_Correo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable_Correo)
            Me.columnCorresponsable = New Global.System.Data.DataColumn("Corresponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable)
            Me.columnCorresponsable_Cargo = New Global.System.Data.DataColumn("Corresponsable_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable_Cargo)
            Me.columnCorresponsable_Correo = New Global.System.Data.DataColumn("Corresponsable_Correo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable_Correo)
            Me.columnModelo_Educativo = New Global.System.Data.DataColumn("Modelo_Educativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo_Educativo)
            Me.columnModelo_Gestion = New Global.System.Data.DataColumn("Modelo_Gestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo_Gestion)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnCuerpo_Academico = New Global.System.Data.DataColumn("Cuerpo_Academico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuerpo_Academico)
            Me.columnLineas_Generacion = New Global.System.Data.DataColumn("Lineas_Generacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineas_Generacion)
            Me.columnSituacion_Actual = New Global.System.Data.DataColumn("Situacion_Actual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituacion_Actual)
            Me.columnSituacion_Esperada = New Global.System.Data.DataColumn("Situacion_Esperada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituacion_Esperada)
            Me.columnAntecedentes = New Global.System.Data.DataColumn("Antecedentes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntecedentes)
            Me.columnObjetivo_General = New Global.System.Data.DataColumn("Objetivo_General", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjetivo_General)
            Me.columnMetodologia = New Global.System.Data.DataColumn("Metodologia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodologia)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnId_Proyecto_Anterior = New Global.System.Data.DataColumn("Id_Proyecto_Anterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto_Anterior)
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
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Proyecto}, true))
            Me.columnId_Gestion.AllowDBNull = false
            Me.columnId_Proyecto.AutoIncrement = true
            Me.columnId_Proyecto.AutoIncrementSeed = -1
            Me.columnId_Proyecto.AutoIncrementStep = -1
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnId_Proyecto.ReadOnly = true
            Me.columnId_Proyecto.Unique = true
            Me.columnNum_Proyecto.AllowDBNull = false
            Me.columnNum_Proyecto.MaxLength = 20
            Me.columnClave_Presupuestal.AllowDBNull = false
            Me.columnClave_Presupuestal.MaxLength = 15
            Me.columnProyecto.AllowDBNull = false
            Me.columnProyecto.MaxLength = 200
            Me.columnResponsable.AllowDBNull = false
            Me.columnResponsable.MaxLength = 100
            Me.columnResponsable_Cargo.AllowDBNull = false
            Me.columnResponsable_Cargo.MaxLength = 100
            Me.columnResponsable_Correo.AllowDBNull = false
            Me.columnResponsable_Correo.MaxLength = 50
            Me.columnCorresponsable.AllowDBNull = false
            Me.columnCorresponsable.MaxLength = 100
            Me.columnCorresponsable_Cargo.AllowDBNull = false
            Me.columnCorresponsable_Cargo.MaxLength = 100
            Me.columnCorresponsable_Correo.AllowDBNull = false
            Me.columnCorresponsable_Correo.MaxLength = 50
            Me.columnModelo_Educativo.AllowDBNull = false
            Me.columnModelo_Gestion.AllowDBNull = false
            Me.columnFecha_Inicial.AllowDBNull = false
            Me.columnFecha_Final.AllowDBNull = false
            Me.columnCosto.AllowDBNull = false
            Me.columnId_Subdependencia.AllowDBNull = false
            Me.columnCuerpo_Academico.AllowDBNull = false
            Me.columnCuerpo_Academico.MaxLength = 500
            Me.columnLineas_Generacion.AllowDBNull = false
            Me.columnLineas_Generacion.MaxLength = 500
            Me.columnSituacion_Actual.AllowDBNull = false
            Me.columnSituacion_Actual.MaxLength = 500
            Me.columnSituacion_Esperada.AllowDBNull = false
            Me.columnSituacion_Esperada.MaxLength = 500
            Me.columnAntecedentes.AllowDBNull = false
            Me.columnAntecedentes.MaxLength = 2000
            Me.columnObjetivo_General.AllowDBNull = false
            Me.columnObjetivo_General.MaxLength = 500
            Me.columnMetodologia.AllowDBNull = false
            Me.columnMetodologia.MaxLength = 2000
            Me.columnObservaciones.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 500
            Me.columnEstatus.AllowDBNull = false
            Me.columnEstatus.MaxLength = 20
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProyectosRow() As ProyectosRow
            Return CType(Me.NewRow,ProyectosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProyectosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProyectosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProyectosRowChangedEvent) Is Nothing) Then
                RaiseEvent ProyectosRowChanged(Me, New ProyectosRowChangeEvent(CType(e.Row,ProyectosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProyectosRowChangingEvent) Is Nothing) Then
                RaiseEvent ProyectosRowChanging(Me, New ProyectosRowChangeEvent(CType(e.Row,ProyectosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProyectosRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProyectosRowDeleted(Me, New ProyectosRowChangeEvent(CType(e.Row,ProyectosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProyectosRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProyectosRowDeleting(Me, New ProyectosRowChangeEvent(CType(e.Row,ProyectosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProyectosRow(ByVal row As ProyectosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As poa_telrelin = New poa_telrelin()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProyectosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
