Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectos_conPartidasDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_conPartidasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddvsProyectos_conPartidasRow( _
                    ByVal Num_Proyecto As String,  _
                    ByVal Clave_Presupuestal As String,  _
                    ByVal Modelo_Educativo As Boolean,  _
                    ByVal Modelo_Gestion As Boolean,  _
                    ByVal Proyecto As String,  _
                    ByVal Responsable As String,  _
                    ByVal Responsable_Cargo As String,  _
                    ByVal Corresponsable As String,  _
                    ByVal Corresponsable_Cargo As String,  _
                    ByVal Fecha_Inicial As Date,  _
                    ByVal Fecha_Final As Date,  _
                    ByVal Costo As Decimal,  _
                    ByVal Num_Dependencia As String,  _
                    ByVal Dependencia As String,  _
                    ByVal Num_Subdependencia As String,  _
                    ByVal Subdependencia As String,  _
                    ByVal Num_Objetivo_Especifico As Integer,  _
                    ByVal Objetivo_Especifico As String,  _
                    ByVal Num_Meta As String,  _
                    ByVal Meta As String,  _
                    ByVal Num_Actividad As String,  _
                    ByVal Actividad As String,  _
                    ByVal Medida As String,  _
                    ByVal Programada As Integer,  _
                    ByVal Act_Enero As Integer,  _
                    ByVal Act_Febrero As Integer,  _
                    ByVal Act_Marzo As Integer,  _
                    ByVal Act_Abril As Integer,  _
                    ByVal Act_Mayo As Integer,  _
                    ByVal Act_Junio As Integer,  _
                    ByVal Act_Julio As Integer,  _
                    ByVal Act_Agosto As Integer,  _
                    ByVal Act_Septiembre As Integer,  _
                    ByVal Act_Octubre As Integer,  _
                    ByVal Act_Noviembre As Integer,  _
                    ByVal Act_Diciembre As Integer,  _
                    ByVal Act_Cantidad As Integer,  _
                    ByVal Num_Partida As String,  _
                    ByVal Partida As String,  _
                    ByVal Part_Enero As Decimal,  _
                    ByVal Part_Febrero As Decimal,  _
                    ByVal Part_Marzo As Decimal,  _
                    ByVal Part_Abril As Decimal,  _
                    ByVal Part_Mayo As Decimal,  _
                    ByVal Part_Junio As Decimal,  _
                    ByVal Part_Julio As Decimal,  _
                    ByVal Part_Agosto As Decimal,  _
                    ByVal Part_Septiembre As Decimal,  _
                    ByVal Part_Octubre As Decimal,  _
                    ByVal Part_Noviembre As Decimal,  _
                    ByVal Part_Diciembre As Decimal,  _
                    ByVal Part_Costo As Decimal) As vsProyectos_conPartidasRow
            Dim rowvsProyectos_conPartidasRow As vsProyectos_conPartidasRow = CType(Me.NewRow,vsProyectos_conPartidasRow)
            Dim columnValuesArray() As Object = New Object() {Num_Proyecto, Clave_Presupuestal, Modelo_Educativo, Modelo_Gestion, Proyecto, Responsable, Responsable_Cargo, Corresponsable, Corresponsable_Cargo, Fecha_Inicial, Fecha_Final, Costo, Num_Dependencia, Dependencia, Num_Subdependencia, Subdependencia, Num_Objetivo_Especifico, Objetivo_Especifico, Num_Meta, Meta, Num_Actividad, Actividad, Medida, Programada, Act_Enero, Act_Febrero, Act_Marzo, Act_Abril, Act_Mayo, Act_Junio, Act_Julio, Act_Agosto, Act_Septiembre, Act_Octubre, Act_Noviembre, Act_Diciembre, Act_Cantidad, Num_Partida, Partida, Part_Enero, Part_Febrero, Part_Marzo, Part_Abril, Part_Mayo, Part_Junio, Part_Julio, Part_Agosto, Part_Septiembre, Part_Octubre, Part_Noviembre, Part_Diciembre, Part_Costo}
            rowvsProyectos_conPartidasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsProyectos_conPartidasRow)
            Return rowvsProyectos_conPartidasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_conPartidasDataTable = CType(MyBase.Clone,vsProyectos_conPartidasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_conPartidasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnClave_Presupuestal = MyBase.Columns("Clave_Presupuestal")
            Me.columnModelo_Educativo = MyBase.Columns("Modelo_Educativo")
            Me.columnModelo_Gestion = MyBase.Columns("Modelo_Gestion")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnResponsable_Cargo = MyBase.Columns("Responsable_Cargo")
            Me.columnCorresponsable = MyBase.Columns("Corresponsable")
            Me.columnCorresponsable_Cargo = MyBase.Columns("Corresponsable_Cargo")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnNum_Objetivo_Especifico = MyBase.Columns("Num_Objetivo_Especifico")
            Me.columnObjetivo_Especifico = MyBase.Columns("Objetivo_Especifico")
            Me.columnNum_Meta = MyBase.Columns("Num_Meta")
            Me.columnMeta = MyBase.Columns("Meta")
            Me.columnNum_Actividad = MyBase.Columns("Num_Actividad")
            Me.columnActividad = MyBase.Columns("Actividad")
            Me.columnMedida = MyBase.Columns("Medida")
            Me.columnProgramada = MyBase.Columns("Programada")
            Me.columnAct_Enero = MyBase.Columns("Act_Enero")
            Me.columnAct_Febrero = MyBase.Columns("Act_Febrero")
            Me.columnAct_Marzo = MyBase.Columns("Act_Marzo")
            Me.columnAct_Abril = MyBase.Columns("Act_Abril")
            Me.columnAct_Mayo = MyBase.Columns("Act_Mayo")
            Me.columnAct_Junio = MyBase.Columns("Act_Junio")
            Me.columnAct_Julio = MyBase.Columns("Act_Julio")
            Me.columnAct_Agosto = MyBase.Columns("Act_Agosto")
            Me.columnAct_Septiembre = MyBase.Columns("Act_Septiembre")
            Me.columnAct_Octubre = MyBase.Columns("Act_Octubre")
            Me.columnAct_Noviembre = MyBase.Columns("Act_Noviembre")
            Me.columnAct_Diciembre = MyBase.Columns("Act_Diciembre")
            Me.columnAct_Cantidad = MyBase.Columns("Act_Cantidad")
            Me.columnNum_Partida = MyBase.Columns("Num_Partida")
            Me.columnPartida = MyBase.Columns("Partida")
            Me.columnPart_Enero = MyBase.Columns("Part_Enero")
            Me.columnPart_Febrero = MyBase.Columns("Part_Febrero")
            Me.columnPart_Marzo = MyBase.Columns("Part_Marzo")
            Me.columnPart_Abril = MyBase.Columns("Part_Abril")
            Me.columnPart_Mayo = MyBase.Columns("Part_Mayo")
            Me.columnPart_Junio = MyBase.Columns("Part_Junio")
            Me.columnPart_Julio = MyBase.Columns("Part_Julio")
            Me.columnPart_Agosto = MyBase.Columns("Part_Agosto")
            Me.columnPart_Septiembre = MyBase.Columns("Part_Septiembre")
            Me.columnPart_Octubre = MyBase.Columns("Part_Octubre")
            Me.columnPart_Noviembre = MyBase.Columns("Part_Noviembre")
            Me.columnPart_Diciembre = MyBase.Columns("Part_Diciembre")
            Me.columnPart_Costo = MyBase.Columns("Part_Costo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNum_Proyecto = New Global.System.Data.DataColumn("Num_Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyecto)
            Me.columnClave_Presupuestal = New Global.System.Data.DataColumn("Clave_Presupuestal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClave_Presupuestal)
            Me.columnModelo_Educativo = New Global.System.Data.DataColumn("Modelo_Educativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo_Educativo)
            Me.columnModelo_Gestion = New Global.System.Data.DataColumn("Modelo_Gestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo_Gestion)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnResponsable_Cargo = New Global.System.Data.DataColumn("Responsable_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable_Cargo)
            Me.columnCorresponsable = New Global.System.Data.DataColumn("Corresponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable)
            Me.columnCorresponsable_Cargo = New Global.System.Data.DataColumn("Corresponsable_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable_Cargo)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnNum_Dependencia = New Global.System.Data.DataColumn("Num_Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnNum_Objetivo_Especifico = New Global.System.Data.DataColumn("Num_Objetivo_Especifico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Objetivo_Especifico)
            Me.columnObjetivo_Especifico = New Global.System.Data.DataColumn("Objetivo_Especifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjetivo_Especifico)
            Me.columnNum_Meta = New Global.System.Data.DataColumn("Num_Meta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Meta)
            Me.columnMeta = New Global.System.Data.DataColumn("Meta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeta)
            Me.columnNum_Actividad = New Global.System.Data.DataColumn("Num_Actividad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Actividad)
            Me.columnActividad = New Global.System.Data.DataColumn("Actividad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActividad)
            Me.columnMedida = New Global.System.Data.DataColumn("Medida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedida)
            Me.columnProgramada = New Global.System.Data.DataColumn("Programada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramada)
            Me.columnAct_Enero = New Global.System.Data.DataColumn("Act_Enero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Enero)
            Me.columnAct_Febrero = New Global.System.Data.DataColumn("Act_Febrero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Febrero)
            Me.columnAct_Marzo = New Global.System.Data.DataColumn("Act_Marzo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Marzo)
            Me.columnAct_Abril = New Global.System.Data.DataColumn("Act_Abril", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Abril)
            Me.columnAct_Mayo = New Global.System.Data.DataColumn("Act_Mayo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Mayo)
            Me.columnAct_Junio = New Global.System.Data.DataColumn("Act_Junio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Junio)
            Me.columnAct_Julio = New Global.System.Data.DataColumn("Act_Julio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Julio)
            Me.columnAct_Agosto = New Global.System.Data.DataColumn("Act_Agosto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Agosto)
            Me.columnAct_Septiembre = New Global.System.Data.DataColumn("Act_Septiembre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Septiembre)
            Me.columnAct_Octubre = New Global.System.Data.DataColumn("Act_Octubre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Octubre)
            Me.columnAct_Noviembre = New Global.System.Data.DataColumn("Act_Noviembre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Noviembre)
            Me.columnAct_Diciembre = New Global.System.Data.DataColumn("Act_Diciembre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Diciembre)
            Me.columnAct_Cantidad = New Global.System.Data.DataColumn("Act_Cantidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAct_Cantidad)
            Me.columnNum_Partida = New Global.System.Data.DataColumn("Num_Partida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Partida)
            Me.columnPartida = New Global.System.Data.DataColumn("Partida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartida)
            Me.columnPart_Enero = New Global.System.Data.DataColumn("Part_Enero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Enero)
            Me.columnPart_Febrero = New Global.System.Data.DataColumn("Part_Febrero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Febrero)
            Me.columnPart_Marzo = New Global.System.Data.DataColumn("Part_Marzo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Marzo)
            Me.columnPart_Abril = New Global.System.Data.DataColumn("Part_Abril", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Abril)
            Me.columnPart_Mayo = New Global.System.Data.DataColumn("Part_Mayo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Mayo)
            Me.columnPart_Junio = New Global.System.Data.DataColumn("Part_Junio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Junio)
            Me.columnPart_Julio = New Global.System.Data.DataColumn("Part_Julio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Julio)
            Me.columnPart_Agosto = New Global.System.Data.DataColumn("Part_Agosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Agosto)
            Me.columnPart_Septiembre = New Global.System.Data.DataColumn("Part_Septiembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Septiembre)
            Me.columnPart_Octubre = New Global.System.Data.DataColumn("Part_Octubre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Octubre)
            Me.columnPart_Noviembre = New Global.System.Data.DataColumn("Part_Noviembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Noviembre)
            Me.columnPart_Diciembre = New Global.System.Data.DataColumn("Part_Diciembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Diciembre)
            Me.columnPart_Costo = New Global.System.Data.DataColumn("Part_Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_Costo)
            Me.columnNum_Proyecto.AllowDBNull = false
            Me.columnNum_Proyecto.MaxLength = 20
            Me.columnClave_Presupuestal.AllowDBNull = false
            Me.columnClave_Presupuestal.MaxLength = 15
            Me.columnModelo_Educativo.AllowDBNull = false
            Me.columnModelo_Gestion.AllowDBNull = false
            Me.columnProyecto.AllowDBNull = false
            Me.columnProyecto.MaxLength = 200
            Me.columnResponsable.AllowDBNull = false
            Me.columnResponsable.MaxLength = 100
            Me.columnResponsable_Cargo.AllowDBNull = false
            Me.columnResponsable_Cargo.MaxLength = 100
            Me.columnCorresponsable.AllowDBNull = false
            Me.columnCorresponsable.MaxLength = 100
            Me.columnCorresponsable_Cargo.AllowDBNull = false
            Me.columnCorresponsable_Cargo.MaxLength = 100
            Me.columnFecha_Inicial.AllowDBNull = false
            Me.columnFecha_Final.AllowDBNull = false
            Me.columnCosto.AllowDBNull = false
            Me.columnNum_Dependencia.AllowDBNull = false
            Me.columnNum_Dependencia.MaxLength = 5
            Me.columnDependencia.AllowDBNull = false
            Me.columnDependencia.MaxLength = 100
            Me.columnNum_Subdependencia.AllowDBNull = false
            Me.columnNum_Subdependencia.MaxLength = 5
            Me.columnSubdependencia.AllowDBNull = false
            Me.columnSubdependencia.MaxLength = 100
            Me.columnNum_Objetivo_Especifico.AllowDBNull = false
            Me.columnObjetivo_Especifico.AllowDBNull = false
            Me.columnObjetivo_Especifico.MaxLength = 2000
            Me.columnNum_Meta.AllowDBNull = false
            Me.columnNum_Meta.MaxLength = 5
            Me.columnMeta.AllowDBNull = false
            Me.columnMeta.MaxLength = 200
            Me.columnNum_Actividad.AllowDBNull = false
            Me.columnNum_Actividad.MaxLength = 6
            Me.columnActividad.AllowDBNull = false
            Me.columnActividad.MaxLength = 200
            Me.columnMedida.AllowDBNull = false
            Me.columnMedida.MaxLength = 50
            Me.columnProgramada.AllowDBNull = false
            Me.columnAct_Cantidad.AllowDBNull = false
            Me.columnNum_Partida.AllowDBNull = false
            Me.columnNum_Partida.MaxLength = 5
            Me.columnPartida.AllowDBNull = false
            Me.columnPartida.MaxLength = 120
            Me.columnPart_Costo.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_conPartidasRow() As vsProyectos_conPartidasRow
            Return CType(Me.NewRow,vsProyectos_conPartidasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_conPartidasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_conPartidasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vsProyectos_conPartidasRowChanged(Me, New vsProyectos_conPartidasRowChangeEvent(CType(e.Row,vsProyectos_conPartidasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vsProyectos_conPartidasRowChanging(Me, New vsProyectos_conPartidasRowChangeEvent(CType(e.Row,vsProyectos_conPartidasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vsProyectos_conPartidasRowDeleted(Me, New vsProyectos_conPartidasRowChangeEvent(CType(e.Row,vsProyectos_conPartidasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vsProyectos_conPartidasRowDeleting(Me, New vsProyectos_conPartidasRowChangeEvent(CType(e.Row,vsProyectos_conPartidasRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsProyectos_conPartidasRow(ByVal row As vsProyectos_conPartidasRow)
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
            attribute2.FixedValue = "vsProyectos_conPartidasDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vsProyectos_ControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_ControlRow)
        
        Private columnId_Dependencia As Global.System.Data.DataColumn
        
        Private columnNum_Dependencia As Global.System.Data.DataColumn
        
        Private columnDependencia As Global.System.Data.DataColumn
        
        Private columnId_Subdependencia As Global.System.Data.DataColumn
        
        Private columnNum_Subdependencia As Global.System.Data.DataColumn
        
        Private columnSubdependencia As Global.System.Data.DataColumn
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        Private columnNum_Proyecto As Global.System.Data.DataColumn
        
        Private columnProyecto As Global.System.Data.DataColumn
        
        Private columnFuente As Global.System.Data.DataColumn
        
        Private columnEstatus As Global.System.Data.DataColumn
        
        Private columnIdentificacion As Global.System.Data.DataColumn
        
        Private columnAlineacion As Global.System.Data.DataColumn
        
        Private columnJustificacion As Global.System.Data.DataColumn
        
        Private columnTecnica As Global.System.Data.DataColumn
        
        Private columnPresupuestal As Global.System.Data.DataColumn
        
        Private columnCodigo_Presupuestal As Global.System.Data.DataColumn
        
        Private columnAutorizado As Global.System.Data.DataColumn
        
        Private columnProgramado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Control"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event vsProyectos_ControlRowChanging As vsProyectos_ControlRowChangeEventHandler
        
        Public Event vsProyectos_ControlRowChanged As vsProyectos_ControlRowChangeEventHandler
        
        Public Event vsProyectos_ControlRowDeleting As vsProyectos_ControlRowChangeEventHandler
        
        Public Event vsProyectos_ControlRowDeleted As vsProyectos_ControlRowChangeEventHandler
        
    End Class
    
End Class
