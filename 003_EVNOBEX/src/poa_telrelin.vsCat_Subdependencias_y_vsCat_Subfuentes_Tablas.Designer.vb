Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsCat_SubdependenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_SubdependenciasRow)
        
        Private columnId_Dependencia As Global.System.Data.DataColumn
        
        Private columnId_Subdependencia As Global.System.Data.DataColumn
        
        Private columnNum_Subdependencia As Global.System.Data.DataColumn
        
        Private columnSubdependencia As Global.System.Data.DataColumn
        
        Private columnTitular As Global.System.Data.DataColumn
        
        Private columnTitular_Cargo As Global.System.Data.DataColumn
        
        Private columnTitular_Correo As Global.System.Data.DataColumn
        
        Private columnAdministrador As Global.System.Data.DataColumn
        
        Private columnAdministrador_Cargo As Global.System.Data.DataColumn
        
        Private columnAdministrador_Correo As Global.System.Data.DataColumn
        
        Private columnTelefonos As Global.System.Data.DataColumn
        
        Private columnNum_Cuenta As Global.System.Data.DataColumn
        
        Private columnModifico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsCat_SubdependenciasRow
            Get
                Return CType(Me.Rows(index),vsCat_SubdependenciasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubdependenciasRowChanging As vsCat_SubdependenciasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubdependenciasRowChanged As vsCat_SubdependenciasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubdependenciasRowDeleting As vsCat_SubdependenciasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubdependenciasRowDeleted As vsCat_SubdependenciasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsCat_SubdependenciasRow(ByVal row As vsCat_SubdependenciasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsCat_SubdependenciasRow(ByVal Id_Dependencia As Integer, ByVal Num_Subdependencia As String, ByVal Subdependencia As String, ByVal Titular As String, ByVal Titular_Cargo As String, ByVal Titular_Correo As String, ByVal Administrador As String, ByVal Administrador_Cargo As String, ByVal Administrador_Correo As String, ByVal Telefonos As String, ByVal Num_Cuenta As String, ByVal Modifico As String) As vsCat_SubdependenciasRow
            Dim rowvsCat_SubdependenciasRow As vsCat_SubdependenciasRow = CType(Me.NewRow,vsCat_SubdependenciasRow)
            Dim columnValuesArray() As Object = New Object() {Id_Dependencia, Nothing, Num_Subdependencia, Subdependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico}
            rowvsCat_SubdependenciasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsCat_SubdependenciasRow)
            Return rowvsCat_SubdependenciasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNum_Subdependencia(ByVal Num_Subdependencia As String) As vsCat_SubdependenciasRow
            Return CType(Me.Rows.Find(New Object() {Num_Subdependencia}),vsCat_SubdependenciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsCat_SubdependenciasDataTable = CType(MyBase.Clone,vsCat_SubdependenciasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsCat_SubdependenciasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnTitular = MyBase.Columns("Titular")
            Me.columnTitular_Cargo = MyBase.Columns("Titular_Cargo")
            Me.columnTitular_Correo = MyBase.Columns("Titular_Correo")
            Me.columnAdministrador = MyBase.Columns("Administrador")
            Me.columnAdministrador_Cargo = MyBase.Columns("Administrador_Cargo")
            Me.columnAdministrador_Correo = MyBase.Columns("Administrador_Correo")
            Me.columnTelefonos = MyBase.Columns("Telefonos")
            Me.columnNum_Cuenta = MyBase.Columns("Num_Cuenta")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnTitular = New Global.System.Data.DataColumn("Titular", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular)
            Me.columnTitular_Cargo = New Global.System.Data.DataColumn("Titular_Cargo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular_Cargo)
            Me.columnTitular_Correo = New Global.System.Data.DataColumn("Titular_Correo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular_Correo)
            Me.columnAdministrador = New Global.System.Data.DataColumn("Administrador", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministrador)
            Me.columnAdministrador_Cargo = New Global.System.Data.DataColumn("Administrador_Cargo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministrador_Cargo)
            Me.columnAdministrador_Correo = New Global.System.Data.DataColumn("Administrador_Correo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministrador_Correo)
            Me.columnTelefonos = New Global.System.Data.DataColumn("Telefonos", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonos)
            Me.columnNum_Cuenta = New Global.System.Data.DataColumn("Num_Cuenta", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Cuenta)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Subdependencia}, true))
            Me.columnId_Dependencia.AllowDBNull = false
            Me.columnId_Subdependencia.AutoIncrement = true
            Me.columnId_Subdependencia.AutoIncrementSeed = -1
            Me.columnId_Subdependencia.AutoIncrementStep = -1
            Me.columnId_Subdependencia.AllowDBNull = false
            Me.columnId_Subdependencia.ReadOnly = true
            Me.columnNum_Subdependencia.AllowDBNull = false
            Me.columnNum_Subdependencia.Unique = true
            Me.columnNum_Subdependencia.MaxLength = 5
            Me.columnSubdependencia.AllowDBNull = false
            Me.columnSubdependencia.MaxLength = 100
            Me.columnTitular.AllowDBNull = false
            Me.columnTitular.MaxLength = 100
            Me.columnTitular_Cargo.AllowDBNull = false
            Me.columnTitular_Cargo.MaxLength = 100
            Me.columnTitular_Correo.AllowDBNull = false
            Me.columnTitular_Correo.MaxLength = 50
            Me.columnAdministrador.AllowDBNull = false
            Me.columnAdministrador.MaxLength = 100
            Me.columnAdministrador_Cargo.AllowDBNull = false
            Me.columnAdministrador_Cargo.MaxLength = 100
            Me.columnAdministrador_Correo.AllowDBNull = false
            Me.columnAdministrador_Correo.MaxLength = 50
            Me.columnTelefonos.AllowDBNull = false
            Me.columnTelefonos.MaxLength = 50
            Me.columnNum_Cuenta.AllowDBNull = false
            Me.columnNum_Cuenta.MaxLength = 5
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsCat_SubdependenciasRow() As vsCat_SubdependenciasRow
            Return CType(Me.NewRow,vsCat_SubdependenciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsCat_SubdependenciasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsCat_SubdependenciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsCat_SubdependenciasRowChangedEvent) Is Nothing) Then
                RaiseEvent vsCat_SubdependenciasRowChanged(Me, New vsCat_SubdependenciasRowChangeEvent(CType(e.Row,vsCat_SubdependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsCat_SubdependenciasRowChangingEvent) Is Nothing) Then
                RaiseEvent vsCat_SubdependenciasRowChanging(Me, New vsCat_SubdependenciasRowChangeEvent(CType(e.Row,vsCat_SubdependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vsCat_SubdependenciasRowDeletedEvent) Is Nothing) Then
                RaiseEvent vsCat_SubdependenciasRowDeleted(Me, New vsCat_SubdependenciasRowChangeEvent(CType(e.Row,vsCat_SubdependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vsCat_SubdependenciasRowDeletingEvent) Is Nothing) Then
                RaiseEvent vsCat_SubdependenciasRowDeleting(Me, New vsCat_SubdependenciasRowChangeEvent(CType(e.Row,vsCat_SubdependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsCat_SubdependenciasRow(ByVal row As vsCat_SubdependenciasRow)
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
            attribute2.FixedValue = "vsCat_SubdependenciasDataTable"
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
    Partial Public Class vsCat_SubfuentesDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsCat_SubfuentesRow)
        
        Private columnId_Fuente As Global.System.Data.DataColumn
        
        Private columnId_Subfuente As Global.System.Data.DataColumn
        
        Private columnNum_Subfuente As Global.System.Data.DataColumn
        
        Private columnSubfuente As Global.System.Data.DataColumn
        
        Private columnModifico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsCat_Subfuentes"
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
        Public ReadOnly Property Id_FuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Fuente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_SubfuenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subfuente
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsCat_SubfuentesRow
            Get
                Return CType(Me.Rows(index),vsCat_SubfuentesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubfuentesRowChanging As vsCat_SubfuentesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubfuentesRowChanged As vsCat_SubfuentesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubfuentesRowDeleting As vsCat_SubfuentesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsCat_SubfuentesRowDeleted As vsCat_SubfuentesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsCat_SubfuentesRow(ByVal row As vsCat_SubfuentesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsCat_SubfuentesRow(ByVal Id_Fuente As Integer, ByVal Num_Subfuente As String, ByVal Subfuente As String, ByVal Modifico As String) As vsCat_SubfuentesRow
            Dim rowvsCat_SubfuentesRow As vsCat_SubfuentesRow = CType(Me.NewRow,vsCat_SubfuentesRow)
            Dim columnValuesArray() As Object = New Object() {Id_Fuente, Nothing, Num_Subfuente, Subfuente, Modifico}
            rowvsCat_SubfuentesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsCat_SubfuentesRow)
            Return rowvsCat_SubfuentesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNum_Subfuente(ByVal Num_Subfuente As String) As vsCat_SubfuentesRow
            Return CType(Me.Rows.Find(New Object() {Num_Subfuente}),vsCat_SubfuentesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsCat_SubfuentesDataTable = CType(MyBase.Clone,vsCat_SubfuentesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsCat_SubfuentesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Fuente = MyBase.Columns("Id_Fuente")
            Me.columnId_Subfuente = MyBase.Columns("Id_Subfuente")
            Me.columnNum_Subfuente = MyBase.Columns("Num_Subfuente")
            Me.columnSubfuente = MyBase.Columns("Subfuente")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
        
    End Class
    
End Class
