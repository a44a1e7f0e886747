Option Strict Off
Option Explicit On

Partial Public Class servidorpoa
    Inherits Global.System.Data.DataSet
    
    Public Partial Class vsProyectos_PDI_2018_PoliticasDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_PDI_2018_PoliticasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsProyectos_PDI_2018_PoliticasRow(ByVal row As vsProyectos_PDI_2018_PoliticasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsProyectos_PDI_2018_PoliticasRow(ByVal Id_Proyecto As Integer, ByVal Id_Politica As Integer, ByVal Num_Politica As String, ByVal Politica As String) As vsProyectos_PDI_2018_PoliticasRow
            Dim rowvsProyectos_PDI_2018_PoliticasRow As vsProyectos_PDI_2018_PoliticasRow = CType(Me.NewRow,vsProyectos_PDI_2018_PoliticasRow)
            Dim columnValuesArray() As Object = New Object() {Id_Proyecto, Id_Politica, Num_Politica, Politica}
            rowvsProyectos_PDI_2018_PoliticasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsProyectos_PDI_2018_PoliticasRow)
            Return rowvsProyectos_PDI_2018_PoliticasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_ProyectoId_PoliticaNum_Politica(ByVal Id_Proyecto As Integer, ByVal Id_Politica As Integer, ByVal Num_Politica As String) As vsProyectos_PDI_2018_PoliticasRow
            Return CType(Me.Rows.Find(New Object() {Id_Proyecto, Id_Politica, Num_Politica}),vsProyectos_PDI_2018_PoliticasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_PDI_2018_PoliticasDataTable = CType(MyBase.Clone,vsProyectos_PDI_2018_PoliticasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_PDI_2018_PoliticasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Politica = MyBase.Columns("Id_Politica")
            Me.columnNum_Politica = MyBase.Columns("Num_Politica")
            Me.columnPolitica = MyBase.Columns("Politica")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Politica = New Global.System.Data.DataColumn("Id_Politica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Politica)
            Me.columnNum_Politica = New Global.System.Data.DataColumn("Num_Politica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Politica)
            Me.columnPolitica = New Global.System.Data.DataColumn("Politica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolitica)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Proyecto, Me.columnId_Politica, Me.columnNum_Politica}, true))
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnId_Politica.AllowDBNull = false
            Me.columnNum_Politica.AllowDBNull = false
            Me.columnNum_Politica.MaxLength = 8
            Me.columnPolitica.AllowDBNull = false
            Me.columnPolitica.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_PDI_2018_PoliticasRow() As vsProyectos_PDI_2018_PoliticasRow
            Return CType(Me.NewRow,vsProyectos_PDI_2018_PoliticasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_PDI_2018_PoliticasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_PDI_2018_PoliticasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsProyectos_PDI_2018_PoliticasRowChangedEvent) Is Nothing) Then
                RaiseEvent vsProyectos_PDI_2018_PoliticasRowChanged(Me, New vsProyectos_PDI_2018_PoliticasRowChangeEvent(CType(e.Row,vsProyectos_PDI_2018_PoliticasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsProyectos_PDI_2018_PoliticasRowChangingEvent) Is Nothing) Then
                RaiseEvent vsProyectos_PDI_2018_PoliticasRowChanging(Me, New vsProyectos_PDI_2018_PoliticasRowChangeEvent(CType(e.Row,vsProyectos_PDI_2018_PoliticasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vsProyectos_PDI_2018_PoliticasRowDeletedEvent) Is Nothing) Then
                RaiseEvent vsProyectos_PDI_2018_PoliticasRowDeleted(Me, New vsProyectos_PDI_2018_PoliticasRowChangeEvent(CType(e.Row,vsProyectos_PDI_2018_PoliticasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vsProyectos_PDI_2018_PoliticasRowDeletingEvent) Is Nothing) Then
                RaiseEvent vsProyectos_PDI_2018_PoliticasRowDeleting(Me, New vsProyectos_PDI_2018_PoliticasRowChangeEvent(CType(e.Row,vsProyectos_PDI_2018_PoliticasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsProyectos_PDI_2018_PoliticasRow(ByVal row As vsProyectos_PDI_2018_PoliticasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As servidorpoa = New servidorpoa()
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
            attribute2.FixedValue = "vsProyectos_PDI_2018_PoliticasDataTable"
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
    Partial Public Class vsProyectos_PDI_2018_ObjetivosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_PDI_2018_ObjetivosRow)
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        Private columnId_Objetivo As Global.System.Data.DataColumn
        
        Private columnId_Reto As Global.System.Data.DataColumn
        
        Private columnNum_Atributo As Global.System.Data.DataColumn
        
        Private columnNum_Objetivo As Global.System.Data.DataColumn
        
        Private columnNum_Reto As Global.System.Data.DataColumn
        
        Private columnObjetivo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_PDI_2018_Objetivos"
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
        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_ObjetivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Objetivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_RetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Reto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_AtributoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Atributo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_ObjetivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Objetivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_RetoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Reto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObjetivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObjetivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsProyectos_PDI_2018_ObjetivosRow
            Get
                Return CType(Me.Rows(index),vsProyectos_PDI_2018_ObjetivosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_PDI_2018_ObjetivosRowChanging As vsProyectos_PDI_2018_ObjetivosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_PDI_2018_ObjetivosRowChanged As vsProyectos_PDI_2018_ObjetivosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_PDI_2018_ObjetivosRowDeleting As vsProyectos_PDI_2018_ObjetivosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_PDI_2018_ObjetivosRowDeleted As vsProyectos_PDI_2018_ObjetivosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsProyectos_PDI_2018_ObjetivosRow(ByVal row As vsProyectos_PDI_2018_ObjetivosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsProyectos_PDI_2018_ObjetivosRow(ByVal Id_Proyecto As Integer, ByVal Id_Objetivo As Integer, ByVal Id_Reto As Integer, ByVal Num_Atributo As String, ByVal Num_Objetivo As String, ByVal Num_Reto As Integer, ByVal Objetivo As String) As vsProyectos_PDI_2018_ObjetivosRow
            Dim rowvsProyectos_PDI_2018_ObjetivosRow As vsProyectos_PDI_2018_ObjetivosRow = CType(Me.NewRow,vsProyectos_PDI_2018_ObjetivosRow)
            Dim columnValuesArray() As Object = New Object() {Id_Proyecto, Id_Objetivo, Id_Reto, Num_Atributo, Num_Objetivo, Num_Reto, Objetivo}
            rowvsProyectos_PDI_2018_ObjetivosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsProyectos_PDI_2018_ObjetivosRow)
            Return rowvsProyectos_PDI_2018_ObjetivosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_PDI_2018_ObjetivosDataTable = CType(MyBase.Clone,vsProyectos_PDI_2018_ObjetivosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_PDI_2018_ObjetivosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Objetivo = MyBase.Columns("Id_Objetivo")
            Me.columnId_Reto = MyBase.Columns("Id_Reto")
            Me.columnNum_Atributo = MyBase.Columns("Num_Atributo")
            Me.columnNum_Objetivo = MyBase.Columns("Num_Objetivo")
            Me.columnNum_Reto = MyBase.Columns("Num_Reto")
            Me.columnObjetivo = MyBase.Columns("Objetivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Objetivo = New Global.System.Data.DataColumn("Id_Objetivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Objetivo)
            Me.columnId_Reto = New Global.System.Data.DataColumn("Id_Reto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Reto)
            Me.columnNum_Atributo = New Global.System.Data.DataColumn("Num_Atributo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Atributo)
            Me.columnNum_Objetivo = New Global.System.Data.DataColumn("Num_Objetivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Objetivo)
            Me.columnNum_Reto = New Global.System.Data.DataColumn("Num_Reto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Reto)
            Me.columnObjetivo = New Global.System.Data.DataColumn("Objetivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjetivo)
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnId_Objetivo.AllowDBNull = false
            Me.columnId_Reto.AllowDBNull = false
            Me.columnNum_Atributo.AllowDBNull = false
            Me.columnNum_Atributo.MaxLength = 5
            Me.columnNum_Objetivo.AllowDBNull = false
            Me.columnNum_Objetivo.MaxLength = 8
            Me.columnNum_Reto.AllowDBNull = false
            Me.columnObjetivo.AllowDBNull = false
            Me.columnObjetivo.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_PDI_2018_ObjetivosRow() As vsProyectos_PDI_2018_ObjetivosRow
            Return CType(Me.NewRow,vsProyectos_PDI_2018_ObjetivosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_PDI_2018_ObjetivosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_PDI_2018_ObjetivosRow)
        End Function
        
    End Class
    
End Class
