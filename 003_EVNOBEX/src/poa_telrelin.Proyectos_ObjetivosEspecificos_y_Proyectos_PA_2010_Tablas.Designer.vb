Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Proyectos_ObjetivosEspecificosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Proyectos_ObjetivosEspecificosRow)
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        Private columnId_Objetivo_Especifico As Global.System.Data.DataColumn
        
        Private columnNum_Objetivo_Especifico As Global.System.Data.DataColumn
        
        Private columnObjetivo_Especifico As Global.System.Data.DataColumn
        
        Private columnId_Programa As Global.System.Data.DataColumn
        
        Private columnId_Subprograma As Global.System.Data.DataColumn
        
        Private columnModifico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProyectos_ObjetivosEspecificosRow(ByVal parentProyectosRowByFK_Proyectos_ObjetivosEspecificos_Proyectos As ProyectosRow, ByVal Num_Objetivo_Especifico As Integer, ByVal Objetivo_Especifico As String, ByVal parentCat_ProgramasRowByFK_Proyectos_ObjetivosEspecificos_Cat_Programas As Cat_ProgramasRow, ByVal parentCat_SubprogramasRowByFK_Proyectos_ObjetivosEspecificos_Cat_Subprogramas As Cat_SubprogramasRow, ByVal Modifico As String) As Proyectos_ObjetivosEspecificosRow
            Dim rowProyectos_ObjetivosEspecificosRow As Proyectos_ObjetivosEspecificosRow = CType(Me.NewRow,Proyectos_ObjetivosEspecificosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Num_Objetivo_Especifico, Objetivo_Especifico, Nothing, Nothing, Modifico}
            If (Not (parentProyectosRowByFK_Proyectos_ObjetivosEspecificos_Proyectos) Is Nothing) Then
                columnValuesArray(0) = parentProyectosRowByFK_Proyectos_ObjetivosEspecificos_Proyectos(1)
            End If
            If (Not (parentCat_ProgramasRowByFK_Proyectos_ObjetivosEspecificos_Cat_Programas) Is Nothing) Then
                columnValuesArray(4) = parentCat_ProgramasRowByFK_Proyectos_ObjetivosEspecificos_Cat_Programas(0)
            End If
            If (Not (parentCat_SubprogramasRowByFK_Proyectos_ObjetivosEspecificos_Cat_Subprogramas) Is Nothing) Then
                columnValuesArray(5) = parentCat_SubprogramasRowByFK_Proyectos_ObjetivosEspecificos_Cat_Subprogramas(0)
            End If
            rowProyectos_ObjetivosEspecificosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProyectos_ObjetivosEspecificosRow)
            Return rowProyectos_ObjetivosEspecificosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_ProyectoId_Objetivo_Especifico(ByVal Id_Proyecto As Integer, ByVal Id_Objetivo_Especifico As Integer) As Proyectos_ObjetivosEspecificosRow
            Return CType(Me.Rows.Find(New Object() {Id_Proyecto, Id_Objetivo_Especifico}),Proyectos_ObjetivosEspecificosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Proyectos_ObjetivosEspecificosDataTable = CType(MyBase.Clone,Proyectos_ObjetivosEspecificosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Proyectos_ObjetivosEspecificosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Objetivo_Especifico = MyBase.Columns("Id_Objetivo_Especifico")
            Me.columnNum_Objetivo_Especifico = MyBase.Columns("Num_Objetivo_Especifico")
            Me.columnObjetivo_Especifico = MyBase.Columns("Objetivo_Especifico")
            Me.columnId_Programa = MyBase.Columns("Id_Programa")
            Me.columnId_Subprograma = MyBase.Columns("Id_Subprograma")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Objetivo_Especifico = New Global.System.Data.DataColumn("Id_Objetivo_Especifico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Objetivo_Especifico)
            Me.columnNum_Objetivo_Especifico = New Global.System.Data.DataColumn("Num_Objetivo_Especifico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Objetivo_Especifico)
            Me.columnObjetivo_Especifico = New Global.System.Data.DataColumn("Objetivo_Especifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjetivo_Especifico)
            Me.columnId_Programa = New Global.System.Data.DataColumn("Id_Programa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Programa)
            Me.columnId_Subprograma = New Global.System.Data.DataColumn("Id_Subprograma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subprograma)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Proyecto, Me.columnId_Objetivo_Especifico}, true))
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnId_Objetivo_Especifico.AutoIncrement = true
            Me.columnId_Objetivo_Especifico.AutoIncrementSeed = -1
            Me.columnId_Objetivo_Especifico.AutoIncrementStep = -1
            Me.columnId_Objetivo_Especifico.AllowDBNull = false
            Me.columnId_Objetivo_Especifico.ReadOnly = true
            Me.columnNum_Objetivo_Especifico.AllowDBNull = false
            Me.columnObjetivo_Especifico.AllowDBNull = false
            Me.columnObjetivo_Especifico.MaxLength = 2000
            Me.columnId_Programa.AllowDBNull = false
            Me.columnId_Subprograma.AllowDBNull = false
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProyectos_ObjetivosEspecificosRow() As Proyectos_ObjetivosEspecificosRow
            Return CType(Me.NewRow,Proyectos_ObjetivosEspecificosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Proyectos_ObjetivosEspecificosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Proyectos_ObjetivosEspecificosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Proyectos_ObjetivosEspecificosRowChanged(Me, New Proyectos_ObjetivosEspecificosRowChangeEvent(CType(e.Row,Proyectos_ObjetivosEspecificosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Proyectos_ObjetivosEspecificosRowChanging(Me, New Proyectos_ObjetivosEspecificosRowChangeEvent(CType(e.Row,Proyectos_ObjetivosEspecificosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Proyectos_ObjetivosEspecificosRowDeleted(Me, New Proyectos_ObjetivosEspecificosRowChangeEvent(CType(e.Row,Proyectos_ObjetivosEspecificosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Proyectos_ObjetivosEspecificosRowDeleting(Me, New Proyectos_ObjetivosEspecificosRowChangeEvent(CType(e.Row,Proyectos_ObjetivosEspecificosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveProyectos_ObjetivosEspecificosRow(ByVal row As Proyectos_ObjetivosEspecificosRow)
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
            attribute2.FixedValue = "Proyectos_ObjetivosEspecificosDataTable"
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
    Partial Public Class Proyectos_PA_2010DataTable
        Inherits Global.System.Data.TypedTableBase(Of Proyectos_PA_2010Row)
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        Private columnId_Gestion As Global.System.Data.DataColumn
        
        Private columnId_Linea_Estrategica As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnModifico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Proyectos_PA_2010"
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
        Public ReadOnly Property Id_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Gestion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_Linea_EstrategicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Linea_Estrategica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Proyectos_PA_2010Row
            Get
                Return CType(Me.Rows(index),Proyectos_PA_2010Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Proyectos_PA_2010RowChanging As Proyectos_PA_2010RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Proyectos_PA_2010RowChanged As Proyectos_PA_2010RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Proyectos_PA_2010RowDeleting As Proyectos_PA_2010RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Proyectos_PA_2010RowDeleted As Proyectos_PA_2010RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProyectos_PA_2010Row(ByVal row As Proyectos_PA_2010Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProyectos_PA_2010Row(ByVal parentProyectosRowByFK_Proyectos_PA_2010_Proyectos As ProyectosRow, ByVal Id_Gestion As Integer, ByVal Id_Linea_Estrategica As String, ByVal Tipo As String, ByVal Modifico As String) As Proyectos_PA_2010Row
            Dim rowProyectos_PA_2010Row As Proyectos_PA_2010Row = CType(Me.NewRow,Proyectos_PA_2010Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, Id_Gestion, Id_Linea_Estrategica, Tipo, Modifico}
            If (Not (parentProyectosRowByFK_Proyectos_PA_2010_Proyectos) Is Nothing) Then
                columnValuesArray(0) = parentProyectosRowByFK_Proyectos_PA_2010_Proyectos(1)
            End If
            rowProyectos_PA_2010Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowProyectos_PA_2010Row)
            Return rowProyectos_PA_2010Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_ProyectoId_GestionId_Linea_EstrategicaTipo(ByVal Id_Proyecto As Integer, ByVal Id_Gestion As Integer, ByVal Id_Linea_Estrategica As String, ByVal Tipo As String) As Proyectos_PA_2010Row
            Return CType(Me.Rows.Find(New Object() {Id_Proyecto, Id_Gestion, Id_Linea_Estrategica, Tipo}),Proyectos_PA_2010Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Proyectos_PA_2010DataTable = CType(MyBase.Clone,Proyectos_PA_2010DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Proyectos_PA_2010DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Gestion = MyBase.Columns("Id_Gestion")
            Me.columnId_Linea_Estrategica = MyBase.Columns("Id_Linea_Estrategica")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Gestion = New Global.System.Data.DataColumn("Id_Gestion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Gestion)
            Me.columnId_Linea_Estrategica = New Global.System.Data.DataColumn("Id_Linea_Estrategica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Linea_Estrategica)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Proyecto, Me.columnId_Gestion, Me.columnId_Linea_Estrategica, Me.columnTipo}, true))
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnId_Gestion.AllowDBNull = false
            Me.columnId_Linea_Estrategica.AllowDBNull = false
            Me.columnId_Linea_Estrategica.MaxLength = 8
            Me.columnTipo.AllowDBNull = false
            Me.columnTipo.MaxLength = 1
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProyectos_PA_2010Row() As Proyectos_PA_2010Row
            Return CType(Me.NewRow,Proyectos_PA_2010Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Proyectos_PA_2010Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Proyectos_PA_2010Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Proyectos_PA_2010RowChanged(Me, New Proyectos_PA_2010RowChangeEvent(CType(e.Row,Proyectos_PA_2010Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Proyectos_PA_2010RowChanging(Me, New Proyectos_PA_2010RowChangeEvent(CType(e.Row,Proyectos_PA_2010Row), e.Action))
        End Sub
        
    End Class
    
End Class
