Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsResumenPresupuestal_xMes_xDependenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xMes_xDependenciaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TELRELINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELRELIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Dependencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Dependencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDependencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_ProyectosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proyectos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_EneroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Enero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_FebreroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Febrero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_MarzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Marzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_AbrilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Abril
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_MayoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Mayo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_JunioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Junio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_JulioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Julio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_AgostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Agosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_SeptiembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Septiembre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_OctubreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Octubre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_NoviembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Noviembre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_DiciembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Diciembre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_ProgramadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Programado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsResumenPresupuestal_xMes_xDependenciaRow
            Get
                Return CType(Me.Rows(index),vsResumenPresupuestal_xMes_xDependenciaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xDependenciaRowChanging As vsResumenPresupuestal_xMes_xDependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xDependenciaRowChanged As vsResumenPresupuestal_xMes_xDependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xDependenciaRowDeleting As vsResumenPresupuestal_xMes_xDependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xDependenciaRowDeleted As vsResumenPresupuestal_xMes_xDependenciaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsResumenPresupuestal_xMes_xDependenciaRow(ByVal row As vsResumenPresupuestal_xMes_xDependenciaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsResumenPresupuestal_xMes_xDependenciaRow(ByVal TELRELIN As Integer, ByVal Id_Dependencia As Integer, ByVal Num_Dependencia As String, ByVal Dependencia As String, ByVal Num_Proyectos As Integer, ByVal Sum_Enero As Decimal, ByVal Sum_Febrero As Decimal, ByVal Sum_Marzo As Decimal, ByVal Sum_Abril As Decimal, ByVal Sum_Mayo As Decimal, ByVal Sum_Junio As Decimal, ByVal Sum_Julio As Decimal, ByVal Sum_Agosto As Decimal, ByVal Sum_Septiembre As Decimal, ByVal Sum_Octubre As Decimal, ByVal Sum_Noviembre As Decimal, ByVal Sum_Diciembre As Decimal, ByVal Sum_Programado As Decimal, ByVal Autorizado As Integer) As vsResumenPresupuestal_xMes_xDependenciaRow
            Dim rowvsResumenPresupuestal_xMes_xDependenciaRow As vsResumenPresupuestal_xMes_xDependenciaRow = CType(Me.NewRow,vsResumenPresupuestal_xMes_xDependenciaRow)
            Dim columnValuesArray() As Object = New Object() {TELRELIN, Id_Dependencia, Num_Dependencia, Dependencia, Num_Proyectos, Sum_Enero, Sum_Febrero, Sum_Marzo, Sum_Abril, Sum_Mayo, Sum_Junio, Sum_Julio, Sum_Agosto, Sum_Septiembre, Sum_Octubre, Sum_Noviembre, Sum_Diciembre, Sum_Programado, Autorizado}
            rowvsResumenPresupuestal_xMes_xDependenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsResumenPresupuestal_xMes_xDependenciaRow)
            Return rowvsResumenPresupuestal_xMes_xDependenciaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_Dependencia(ByVal Id_Dependencia As Integer) As vsResumenPresupuestal_xMes_xDependenciaRow
            Return CType(Me.Rows.Find(New Object() {Id_Dependencia}),vsResumenPresupuestal_xMes_xDependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsResumenPresupuestal_xMes_xDependenciaDataTable = CType(MyBase.Clone,vsResumenPresupuestal_xMes_xDependenciaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsResumenPresupuestal_xMes_xDependenciaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTELRELIN = MyBase.Columns("TELRELIN")
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnNum_Proyectos = MyBase.Columns("Num_Proyectos")
            Me.columnSum_Enero = MyBase.Columns("Sum_Enero")
            Me.columnSum_Febrero = MyBase.Columns("Sum_Febrero")
            Me.columnSum_Marzo = MyBase.Columns("Sum_Marzo")
            Me.columnSum_Abril = MyBase.Columns("Sum_Abril")
            Me.columnSum_Mayo = MyBase.Columns("Sum_Mayo")
            Me.columnSum_Junio = MyBase.Columns("Sum_Junio")
            Me.columnSum_Julio = MyBase.Columns("Sum_Julio")
            Me.columnSum_Agosto = MyBase.Columns("Sum_Agosto")
            Me.columnSum_Septiembre = MyBase.Columns("Sum_Septiembre")
            Me.columnSum_Octubre = MyBase.Columns("Sum_Octubre")
            Me.columnSum_Noviembre = MyBase.Columns("Sum_Noviembre")
            Me.columnSum_Diciembre = MyBase.Columns("Sum_Diciembre")
            Me.columnSum_Programado = MyBase.Columns("Sum_Programado")
            Me.columnAutorizado = MyBase.Columns("Autorizado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTELRELIN = New Global.System.Data.DataColumn("TELRELIN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELRELIN)
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnNum_Dependencia = New Global.System.Data.DataColumn("Num_Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnNum_Proyectos = New Global.System.Data.DataColumn("Num_Proyectos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyectos)
            Me.columnSum_Enero = New Global.System.Data.DataColumn("Sum_Enero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Enero)
            Me.columnSum_Febrero = New Global.System.Data.DataColumn("Sum_Febrero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Febrero)
            Me.columnSum_Marzo = New Global.System.Data.DataColumn("Sum_Marzo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Marzo)
            Me.columnSum_Abril = New Global.System.Data.DataColumn("Sum_Abril", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Abril)
            Me.columnSum_Mayo = New Global.System.Data.DataColumn("Sum_Mayo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Mayo)
            Me.columnSum_Junio = New Global.System.Data.DataColumn("Sum_Junio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Junio)
            Me.columnSum_Julio = New Global.System.Data.DataColumn("Sum_Julio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Julio)
            Me.columnSum_Agosto = New Global.System.Data.DataColumn("Sum_Agosto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Agosto)
            Me.columnSum_Septiembre = New Global.System.Data.DataColumn("Sum_Septiembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Septiembre)
            Me.columnSum_Octubre = New Global.System.Data.DataColumn("Sum_Octubre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Octubre)
            Me.columnSum_Noviembre = New Global.System.Data.DataColumn("Sum_Noviembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Noviembre)
            Me.columnSum_Diciembre = New Global.System.Data.DataColumn("Sum_Diciembre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Diciembre)
            Me.columnSum_Programado = New Global.System.Data.DataColumn("Sum_Programado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Programado)
            Me.columnAutorizado = New Global.System.Data.DataColumn("Autorizado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Dependencia}, true))
            Me.columnTELRELIN.ReadOnly = true
            Me.columnId_Dependencia.AllowDBNull = false
            Me.columnId_Dependencia.Unique = true
            Me.columnNum_Dependencia.AllowDBNull = false
            Me.columnNum_Dependencia.MaxLength = 5
            Me.columnDependencia.AllowDBNull = false
            Me.columnDependencia.MaxLength = 100
            Me.columnNum_Proyectos.ReadOnly = true
            Me.columnSum_Enero.ReadOnly = true
            Me.columnSum_Febrero.ReadOnly = true
            Me.columnSum_Marzo.ReadOnly = true
            Me.columnSum_Abril.ReadOnly = true
            Me.columnSum_Mayo.ReadOnly = true
            Me.columnSum_Junio.ReadOnly = true
            Me.columnSum_Julio.ReadOnly = true
            Me.columnSum_Agosto.ReadOnly = true
            Me.columnSum_Septiembre.ReadOnly = true
            Me.columnSum_Octubre.ReadOnly = true
            Me.columnSum_Noviembre.ReadOnly = true
            Me.columnSum_Diciembre.ReadOnly = true
            Me.columnSum_Programado.ReadOnly = true
            Me.columnAutorizado.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsResumenPresupuestal_xMes_xDependenciaRow() As vsResumenPresupuestal_xMes_xDependenciaRow
            Return CType(Me.NewRow,vsResumenPresupuestal_xMes_xDependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xMes_xDependenciaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xMes_xDependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xDependenciaRowChangedEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xDependenciaRowChanged(Me, New vsResumenPresupuestal_xMes_xDependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xDependenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xDependenciaRowChangingEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xDependenciaRowChanging(Me, New vsResumenPresupuestal_xMes_xDependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xDependenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xDependenciaRowDeletedEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xDependenciaRowDeleted(Me, New vsResumenPresupuestal_xMes_xDependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xDependenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xDependenciaRowDeletingEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xDependenciaRowDeleting(Me, New vsResumenPresupuestal_xMes_xDependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xDependenciaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsResumenPresupuestal_xMes_xDependenciaRow(ByVal row As vsResumenPresupuestal_xMes_xDependenciaRow)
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
            attribute2.FixedValue = "vsResumenPresupuestal_xMes_xDependenciaDataTable"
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
    Partial Public Class vsResumenPresupuestal_xMes_xInstitucionDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xMes_xInstitucionRow)
        
        Private columnInstitucion As Global.System.Data.DataColumn
        
        Private columnNum_Proyectos As Global.System.Data.DataColumn
        
        Private columnSum_Enero As Global.System.Data.DataColumn
        
        Private columnSum_Febrero As Global.System.Data.DataColumn
        
        Private columnSum_Marzo As Global.System.Data.DataColumn
        
        Private columnSum_Abril As Global.System.Data.DataColumn
        
        Private columnSum_Mayo As Global.System.Data.DataColumn
        
        Private columnSum_Junio As Global.System.Data.DataColumn
        
        Private columnSum_Julio As Global.System.Data.DataColumn
        
        Private columnSum_Agosto As Global.System.Data.DataColumn
        
        Private columnSum_Septiembre As Global.System.Data.DataColumn
        
        Private columnSum_Octubre As Global.System.Data.DataColumn
        
        Private columnSum_Noviembre As Global.System.Data.DataColumn
        
        Private columnSum_Diciembre As Global.System.Data.DataColumn
        
        Private columnSum_Programado As Global.System.Data.DataColumn
        
        Private columnAutorizado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsResumenPresupuestal_xMes_xInstitucion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xInstitucionRowChanging As vsResumenPresupuestal_xMes_xInstitucionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xInstitucionRowChanged As vsResumenPresupuestal_xMes_xInstitucionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xInstitucionRowDeleting As vsResumenPresupuestal_xMes_xInstitucionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xInstitucionRowDeleted As vsResumenPresupuestal_xMes_xInstitucionRowChangeEventHandler
        
    End Class
    
End Class
