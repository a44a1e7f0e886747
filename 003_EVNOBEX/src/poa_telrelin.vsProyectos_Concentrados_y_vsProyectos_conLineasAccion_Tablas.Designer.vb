Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectos_ConcentradosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_ConcentradosRow)
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        Private columnNum_Proyecto As Global.System.Data.DataColumn
        
        Private columnClave_Presupuestal As Global.System.Data.DataColumn
        
        Private columnProyecto As Global.System.Data.DataColumn
        
        Private columnFecha_Inicial As Global.System.Data.DataColumn
        
        Private columnFecha_Final As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnObjetivo_General As Global.System.Data.DataColumn
        
        Private columnId_Dependencia As Global.System.Data.DataColumn
        
        Private columnDependencia As Global.System.Data.DataColumn
        
        Private columnId_Subdependencia As Global.System.Data.DataColumn
        
        Private columnSubdependencia As Global.System.Data.DataColumn
        
        Private columnId_Subfuente As Global.System.Data.DataColumn
        
        Private columnSubfuente As Global.System.Data.DataColumn
        
        Private columnAportacion As Global.System.Data.DataColumn
        
        Private columnCapitulo As Global.System.Data.DataColumn
        
        Private columnSum_Costo As Global.System.Data.DataColumn
        
        Private columnCapitulo_2000 As Global.System.Data.DataColumn
        
        Private columnCapitulo_3000 As Global.System.Data.DataColumn
        
        Private columnCapitulo_4000 As Global.System.Data.DataColumn
        
        Private columnCapitulo_5000 As Global.System.Data.DataColumn
        
        Private columnCapitulo_6000 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnClave_Presupuestal = MyBase.Columns("Clave_Presupuestal")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnObjetivo_General = MyBase.Columns("Objetivo_General")
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnId_Subfuente = MyBase.Columns("Id_Subfuente")
            Me.columnSubfuente = MyBase.Columns("Subfuente")
            Me.columnAportacion = MyBase.Columns("Aportacion")
            Me.columnCapitulo = MyBase.Columns("Capitulo")
            Me.columnSum_Costo = MyBase.Columns("Sum_Costo")
            Me.columnCapitulo_2000 = MyBase.Columns("Capitulo_2000")
            Me.columnCapitulo_3000 = MyBase.Columns("Capitulo_3000")
            Me.columnCapitulo_4000 = MyBase.Columns("Capitulo_4000")
            Me.columnCapitulo_5000 = MyBase.Columns("Capitulo_5000")
            Me.columnCapitulo_6000 = MyBase.Columns("Capitulo_6000")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnNum_Proyecto = New Global.System.Data.DataColumn("Num_Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proyecto)
            Me.columnClave_Presupuestal = New Global.System.Data.DataColumn("Clave_Presupuestal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClave_Presupuestal)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnObjetivo_General = New Global.System.Data.DataColumn("Objetivo_General", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjetivo_General)
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnId_Subfuente = New Global.System.Data.DataColumn("Id_Subfuente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subfuente)
            Me.columnSubfuente = New Global.System.Data.DataColumn("Subfuente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfuente)
            Me.columnAportacion = New Global.System.Data.DataColumn("Aportacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAportacion)
            Me.columnCapitulo = New Global.System.Data.DataColumn("Capitulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitulo)
            Me.columnSum_Costo = New Global.System.Data.DataColumn("Sum_Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Costo)
            Me.columnCapitulo_2000 = New Global.System.Data.DataColumn("Capitulo_2000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitulo_2000)
            Me.columnCapitulo_3000 = New Global.System.Data.DataColumn("Capitulo_3000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitulo_3000)
            Me.columnCapitulo_4000 = New Global.System.Data.DataColumn("Capitulo_4000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitulo_4000)
            Me.columnCapitulo_5000 = New Global.System.Data.DataColumn("Capitulo_5000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitulo_5000)
            Me.columnCapitulo_6000 = New Global.System.Data.DataColumn("Capitulo_6000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitulo_6000)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Proyecto, Me.columnId_Dependencia}, true))
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnNum_Proyecto.AllowDBNull = false
            Me.columnNum_Proyecto.MaxLength = 20
            Me.columnClave_Presupuestal.AllowDBNull = false
            Me.columnClave_Presupuestal.MaxLength = 15
            Me.columnProyecto.AllowDBNull = false
            Me.columnProyecto.MaxLength = 200
            Me.columnFecha_Inicial.AllowDBNull = false
            Me.columnFecha_Final.AllowDBNull = false
            Me.columnCosto.AllowDBNull = false
            Me.columnObjetivo_General.AllowDBNull = false
            Me.columnObjetivo_General.MaxLength = 500
            Me.columnId_Dependencia.AllowDBNull = false
            Me.columnDependencia.ReadOnly = true
            Me.columnDependencia.MaxLength = 106
            Me.columnId_Subdependencia.AllowDBNull = false
            Me.columnSubdependencia.ReadOnly = true
            Me.columnSubdependencia.MaxLength = 106
            Me.columnId_Subfuente.AllowDBNull = false
            Me.columnSubfuente.ReadOnly = true
            Me.columnSubfuente.MaxLength = 106
            Me.columnAportacion.AllowDBNull = false
            Me.columnCapitulo.ReadOnly = true
            Me.columnCapitulo.MaxLength = 1
            Me.columnSum_Costo.ReadOnly = true
            Me.columnCapitulo_2000.ReadOnly = true
            Me.columnCapitulo_3000.ReadOnly = true
            Me.columnCapitulo_4000.ReadOnly = true
            Me.columnCapitulo_5000.ReadOnly = true
            Me.columnCapitulo_6000.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_ConcentradosRow() As vsProyectos_ConcentradosRow
            Return CType(Me.NewRow,vsProyectos_ConcentradosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_ConcentradosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_ConcentradosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vsProyectos_ConcentradosRowChanged(Me, New vsProyectos_ConcentradosRowChangeEvent(CType(e.Row,vsProyectos_ConcentradosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vsProyectos_ConcentradosRowChanging(Me, New vsProyectos_ConcentradosRowChangeEvent(CType(e.Row,vsProyectos_ConcentradosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vsProyectos_ConcentradosRowDeleted(Me, New vsProyectos_ConcentradosRowChangeEvent(CType(e.Row,vsProyectos_ConcentradosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vsProyectos_ConcentradosRowDeleting(Me, New vsProyectos_ConcentradosRowChangeEvent(CType(e.Row,vsProyectos_ConcentradosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsProyectos_ConcentradosRow(ByVal row As vsProyectos_ConcentradosRow)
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
            attribute2.FixedValue = "vsProyectos_ConcentradosDataTable"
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
    Partial Public Class vsProyectos_conLineasAccionDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_conLineasAccionRow)
        
        Private columnId_Funcion As Global.System.Data.DataColumn
        
        Private columnId_Programa As Global.System.Data.DataColumn
        
        Private columnId_Objetivo_Gral As Global.System.Data.DataColumn
        
        Private columnId_Subprograma As Global.System.Data.DataColumn
        
        Private columnId_Linea_Estrategica As Global.System.Data.DataColumn
        
        Private columnLinea_Estrategica As Global.System.Data.DataColumn
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_conLineasAccion"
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
        Public ReadOnly Property Id_FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Funcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_ProgramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Programa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_Objetivo_GralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Objetivo_Gral
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_SubprogramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subprograma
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
        Public ReadOnly Property Linea_EstrategicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Estrategica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsProyectos_conLineasAccionRow
            Get
                Return CType(Me.Rows(index),vsProyectos_conLineasAccionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_conLineasAccionRowChanging As vsProyectos_conLineasAccionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_conLineasAccionRowChanged As vsProyectos_conLineasAccionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_conLineasAccionRowDeleting As vsProyectos_conLineasAccionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_conLineasAccionRowDeleted As vsProyectos_conLineasAccionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsProyectos_conLineasAccionRow(ByVal row As vsProyectos_conLineasAccionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsProyectos_conLineasAccionRow(ByVal Id_Funcion As Integer, ByVal Id_Programa As Integer, ByVal Id_Objetivo_Gral As String, ByVal Id_Subprograma As String, ByVal Id_Linea_Estrategica As String, ByVal Linea_Estrategica As String, ByVal Id_Proyecto As Integer) As vsProyectos_conLineasAccionRow
            Dim rowvsProyectos_conLineasAccionRow As vsProyectos_conLineasAccionRow = CType(Me.NewRow,vsProyectos_conLineasAccionRow)
            Dim columnValuesArray() As Object = New Object() {Id_Funcion, Id_Programa, Id_Objetivo_Gral, Id_Subprograma, Id_Linea_Estrategica, Linea_Estrategica, Id_Proyecto}
            rowvsProyectos_conLineasAccionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsProyectos_conLineasAccionRow)
            Return rowvsProyectos_conLineasAccionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_conLineasAccionDataTable = CType(MyBase.Clone,vsProyectos_conLineasAccionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_conLineasAccionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Funcion = MyBase.Columns("Id_Funcion")
            Me.columnId_Programa = MyBase.Columns("Id_Programa")
            Me.columnId_Objetivo_Gral = MyBase.Columns("Id_Objetivo_Gral")
            Me.columnId_Subprograma = MyBase.Columns("Id_Subprograma")
            Me.columnId_Linea_Estrategica = MyBase.Columns("Id_Linea_Estrategica")
            Me.columnLinea_Estrategica = MyBase.Columns("Linea_Estrategica")
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Funcion = New Global.System.Data.DataColumn("Id_Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Funcion)
            Me.columnId_Programa = New Global.System.Data.DataColumn("Id_Programa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Programa)
            Me.columnId_Objetivo_Gral = New Global.System.Data.DataColumn("Id_Objetivo_Gral", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Objetivo_Gral)
            Me.columnId_Subprograma = New Global.System.Data.DataColumn("Id_Subprograma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subprograma)
            Me.columnId_Linea_Estrategica = New Global.System.Data.DataColumn("Id_Linea_Estrategica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Linea_Estrategica)
            Me.columnLinea_Estrategica = New Global.System.Data.DataColumn("Linea_Estrategica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Estrategica)
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Funcion.AllowDBNull = false
            Me.columnId_Programa.AllowDBNull = false
            Me.columnId_Objetivo_Gral.AllowDBNull = false
            Me.columnId_Objetivo_Gral.MaxLength = 5
            Me.columnId_Subprograma.AllowDBNull = false
            Me.columnId_Subprograma.MaxLength = 5
            Me.columnId_Linea_Estrategica.AllowDBNull = false
            Me.columnId_Linea_Estrategica.MaxLength = 8
            Me.columnLinea_Estrategica.AllowDBNull = false
            Me.columnLinea_Estrategica.MaxLength = 500
            Me.columnId_Proyecto.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_conLineasAccionRow() As vsProyectos_conLineasAccionRow
            Return CType(Me.NewRow,vsProyectos_conLineasAccionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_conLineasAccionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_conLineasAccionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vsProyectos_conLineasAccionRowChanged(Me, New vsProyectos_conLineasAccionRowChangeEvent(CType(e.Row,vsProyectos_conLineasAccionRow), e.Action))
        End Sub
        
    End Class
    
End Class
