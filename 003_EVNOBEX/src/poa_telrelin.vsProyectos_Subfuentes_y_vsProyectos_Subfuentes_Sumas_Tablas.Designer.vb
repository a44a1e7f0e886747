Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectos_SubfuentesDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_SubfuentesRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_SubfuentesRowDeleting As vsProyectos_SubfuentesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_SubfuentesRowDeleted As vsProyectos_SubfuentesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsProyectos_SubfuentesRow(ByVal row As vsProyectos_SubfuentesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsProyectos_SubfuentesRow(ByVal Id_Proyecto As Integer, ByVal Id_Subfuente As Integer, ByVal Num_Subfuente As String, ByVal Subfuente As String, ByVal Aportacion As Decimal, ByVal Modifico As String) As vsProyectos_SubfuentesRow
            Dim rowvsProyectos_SubfuentesRow As vsProyectos_SubfuentesRow = CType(Me.NewRow,vsProyectos_SubfuentesRow)
            Dim columnValuesArray() As Object = New Object() {Id_Proyecto, Id_Subfuente, Num_Subfuente, Subfuente, Aportacion, Modifico}
            rowvsProyectos_SubfuentesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsProyectos_SubfuentesRow)
            Return rowvsProyectos_SubfuentesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_ProyectoId_SubfuenteNum_Subfuente(ByVal Id_Proyecto As Integer, ByVal Id_Subfuente As Integer, ByVal Num_Subfuente As String) As vsProyectos_SubfuentesRow
            Return CType(Me.Rows.Find(New Object() {Id_Proyecto, Id_Subfuente, Num_Subfuente}),vsProyectos_SubfuentesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_SubfuentesDataTable = CType(MyBase.Clone,vsProyectos_SubfuentesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_SubfuentesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Subfuente = MyBase.Columns("Id_Subfuente")
            Me.columnNum_Subfuente = MyBase.Columns("Num_Subfuente")
            Me.columnSubfuente = MyBase.Columns("Subfuente")
            Me.columnAportacion = MyBase.Columns("Aportacion")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Subfuente = New Global.System.Data.DataColumn("Id_Subfuente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subfuente)
            Me.columnNum_Subfuente = New Global.System.Data.DataColumn("Num_Subfuente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subfuente)
            Me.columnSubfuente = New Global.System.Data.DataColumn("Subfuente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfuente)
            Me.columnAportacion = New Global.System.Data.DataColumn("Aportacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAportacion)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Proyecto, Me.columnId_Subfuente, Me.columnNum_Subfuente}, true))
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnId_Subfuente.AllowDBNull = false
            Me.columnNum_Subfuente.AllowDBNull = false
            Me.columnNum_Subfuente.MaxLength = 5
            Me.columnSubfuente.AllowDBNull = false
            Me.columnSubfuente.MaxLength = 100
            Me.columnAportacion.AllowDBNull = false
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_SubfuentesRow() As vsProyectos_SubfuentesRow
            Return CType(Me.NewRow,vsProyectos_SubfuentesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_SubfuentesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_SubfuentesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vsProyectos_SubfuentesRowChanged(Me, New vsProyectos_SubfuentesRowChangeEvent(CType(e.Row,vsProyectos_SubfuentesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vsProyectos_SubfuentesRowChanging(Me, New vsProyectos_SubfuentesRowChangeEvent(CType(e.Row,vsProyectos_SubfuentesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vsProyectos_SubfuentesRowDeleted(Me, New vsProyectos_SubfuentesRowChangeEvent(CType(e.Row,vsProyectos_SubfuentesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vsProyectos_SubfuentesRowDeleting(Me, New vsProyectos_SubfuentesRowChangeEvent(CType(e.Row,vsProyectos_SubfuentesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsProyectos_SubfuentesRow(ByVal row As vsProyectos_SubfuentesRow)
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
            attribute2.FixedValue = "vsProyectos_SubfuentesDataTable"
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
    Partial Public Class vsProyectos_Subfuentes_SumasDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_Subfuentes_SumasRow)
        
        Private columnNum_Subfuente As Global.System.Data.DataColumn
        
        Private columnSubfuente As Global.System.Data.DataColumn
        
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
        
        Private columnSum_Costo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Subfuentes_Sumas"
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
        Public ReadOnly Property Num_SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Subfuente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfuente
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
        Public ReadOnly Property Sum_CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Costo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsProyectos_Subfuentes_SumasRow
            Get
                Return CType(Me.Rows(index),vsProyectos_Subfuentes_SumasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Subfuentes_SumasRowChanging As vsProyectos_Subfuentes_SumasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Subfuentes_SumasRowChanged As vsProyectos_Subfuentes_SumasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Subfuentes_SumasRowDeleting As vsProyectos_Subfuentes_SumasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Subfuentes_SumasRowDeleted As vsProyectos_Subfuentes_SumasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsProyectos_Subfuentes_SumasRow(ByVal row As vsProyectos_Subfuentes_SumasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsProyectos_Subfuentes_SumasRow(ByVal Num_Subfuente As String, ByVal Subfuente As String, ByVal Sum_Enero As Decimal, ByVal Sum_Febrero As Decimal, ByVal Sum_Marzo As Decimal, ByVal Sum_Abril As Decimal, ByVal Sum_Mayo As Decimal, ByVal Sum_Junio As Decimal, ByVal Sum_Julio As Decimal, ByVal Sum_Agosto As Decimal, ByVal Sum_Septiembre As Decimal, ByVal Sum_Octubre As Decimal, ByVal Sum_Noviembre As Decimal, ByVal Sum_Diciembre As Decimal, ByVal Sum_Costo As Decimal) As vsProyectos_Subfuentes_SumasRow
            Dim rowvsProyectos_Subfuentes_SumasRow As vsProyectos_Subfuentes_SumasRow = CType(Me.NewRow,vsProyectos_Subfuentes_SumasRow)
            Dim columnValuesArray() As Object = New Object() {Num_Subfuente, Subfuente, Sum_Enero, Sum_Febrero, Sum_Marzo, Sum_Abril, Sum_Mayo, Sum_Junio, Sum_Julio, Sum_Agosto, Sum_Septiembre, Sum_Octubre, Sum_Noviembre, Sum_Diciembre, Sum_Costo}
            rowvsProyectos_Subfuentes_SumasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsProyectos_Subfuentes_SumasRow)
            Return rowvsProyectos_Subfuentes_SumasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNum_Subfuente(ByVal Num_Subfuente As String) As vsProyectos_Subfuentes_SumasRow
            Return CType(Me.Rows.Find(New Object() {Num_Subfuente}),vsProyectos_Subfuentes_SumasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_Subfuentes_SumasDataTable = CType(MyBase.Clone,vsProyectos_Subfuentes_SumasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_Subfuentes_SumasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNum_Subfuente = MyBase.Columns("Num_Subfuente")
            Me.columnSubfuente = MyBase.Columns("Subfuente")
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
            Me.columnSum_Costo = MyBase.Columns("Sum_Costo")
        End Sub
        
    End Class
    
End Class
