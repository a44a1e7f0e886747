Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsResumenPresupuestal_xMes_xSubdependenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xMes_xSubdependenciaRow)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsResumenPresupuestal_xMes_xSubdependenciaRow
            Get
                Return CType(Me.Rows(index),vsResumenPresupuestal_xMes_xSubdependenciaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xSubdependenciaRowChanging As vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xSubdependenciaRowChanged As vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xSubdependenciaRowDeleting As vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xMes_xSubdependenciaRowDeleted As vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsResumenPresupuestal_xMes_xSubdependenciaRow(ByVal row As vsResumenPresupuestal_xMes_xSubdependenciaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsResumenPresupuestal_xMes_xSubdependenciaRow(ByVal TELRELIN As Integer, ByVal Id_Dependencia As Integer, ByVal Num_Dependencia As String, ByVal Dependencia As String, ByVal Id_Subdependencia As Integer, ByVal Num_Subdependencia As String, ByVal Subdependencia As String, ByVal Num_Proyectos As Integer, ByVal Sum_Enero As Decimal, ByVal Sum_Febrero As Decimal, ByVal Sum_Marzo As Decimal, ByVal Sum_Abril As Decimal, ByVal Sum_Mayo As Decimal, ByVal Sum_Junio As Decimal, ByVal Sum_Julio As Decimal, ByVal Sum_Agosto As Decimal, ByVal Sum_Septiembre As Decimal, ByVal Sum_Octubre As Decimal, ByVal Sum_Noviembre As Decimal, ByVal Sum_Diciembre As Decimal, ByVal Sum_Programado As Decimal, ByVal Autorizado As Integer) As vsResumenPresupuestal_xMes_xSubdependenciaRow
            Dim rowvsResumenPresupuestal_xMes_xSubdependenciaRow As vsResumenPresupuestal_xMes_xSubdependenciaRow = CType(Me.NewRow,vsResumenPresupuestal_xMes_xSubdependenciaRow)
            Dim columnValuesArray() As Object = New Object() {TELRELIN, Id_Dependencia, Num_Dependencia, Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, Num_Proyectos, Sum_Enero, Sum_Febrero, Sum_Marzo, Sum_Abril, Sum_Mayo, Sum_Junio, Sum_Julio, Sum_Agosto, Sum_Septiembre, Sum_Octubre, Sum_Noviembre, Sum_Diciembre, Sum_Programado, Autorizado}
            rowvsResumenPresupuestal_xMes_xSubdependenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsResumenPresupuestal_xMes_xSubdependenciaRow)
            Return rowvsResumenPresupuestal_xMes_xSubdependenciaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_DependenciaNum_Subdependencia(ByVal Id_Dependencia As Integer, ByVal Num_Subdependencia As String) As vsResumenPresupuestal_xMes_xSubdependenciaRow
            Return CType(Me.Rows.Find(New Object() {Id_Dependencia, Num_Subdependencia}),vsResumenPresupuestal_xMes_xSubdependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsResumenPresupuestal_xMes_xSubdependenciaDataTable = CType(MyBase.Clone,vsResumenPresupuestal_xMes_xSubdependenciaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsResumenPresupuestal_xMes_xSubdependenciaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTELRELIN = MyBase.Columns("TELRELIN")
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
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
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Dependencia, Me.columnNum_Subdependencia}, true))
            Me.columnTELRELIN.ReadOnly = true
            Me.columnId_Dependencia.AllowDBNull = false
            Me.columnNum_Dependencia.AllowDBNull = false
            Me.columnNum_Dependencia.MaxLength = 5
            Me.columnDependencia.AllowDBNull = false
            Me.columnDependencia.MaxLength = 100
            Me.columnId_Subdependencia.AllowDBNull = false
            Me.columnNum_Subdependencia.AllowDBNull = false
            Me.columnNum_Subdependencia.MaxLength = 5
            Me.columnSubdependencia.AllowDBNull = false
            Me.columnSubdependencia.MaxLength = 100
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
        Public Function NewvsResumenPresupuestal_xMes_xSubdependenciaRow() As vsResumenPresupuestal_xMes_xSubdependenciaRow
            Return CType(Me.NewRow,vsResumenPresupuestal_xMes_xSubdependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xMes_xSubdependenciaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xMes_xSubdependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vsResumenPresupuestal_xMes_xSubdependenciaRowChanged(Me, New vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xSubdependenciaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vsResumenPresupuestal_xMes_xSubdependenciaRowChanging(Me, New vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xSubdependenciaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vsResumenPresupuestal_xMes_xSubdependenciaRowDeleted(Me, New vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xSubdependenciaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vsResumenPresupuestal_xMes_xSubdependenciaRowDeleting(Me, New vsResumenPresupuestal_xMes_xSubdependenciaRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xMes_xSubdependenciaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsResumenPresupuestal_xMes_xSubdependenciaRow(ByVal row As vsResumenPresupuestal_xMes_xSubdependenciaRow)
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
            attribute2.FixedValue = "vsResumenPresupuestal_xMes_xSubdependenciaDataTable"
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
    Partial Public Class vsVision_Estrategica_PADataTable
        Inherits Global.System.Data.TypedTableBase(Of vsVision_Estrategica_PARow)
        
        Private columnId_Programa As Global.System.Data.DataColumn
        
        Private columnPrograma As Global.System.Data.DataColumn
        
        Private columnId_Funcion As Global.System.Data.DataColumn
        
        Private columnFuncion As Global.System.Data.DataColumn
        
        Private columnAtributo As Global.System.Data.DataColumn
        
        Private columnId_Objetivo_Gral As Global.System.Data.DataColumn
        
        Private columnObjetivo_Gral As Global.System.Data.DataColumn
        
        Private columnModifico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsVision_Estrategica_PA"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_ProgramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Programa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProgramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrograma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Funcion
            End Get
        End Property
        
    End Class
    
End Class
