Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Cat_DependenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cat_DependenciasRow)
        
        Private columnId_DES_EDU As Global.System.Data.DataColumn
        
        Private columnId_Dependencia As Global.System.Data.DataColumn
        
        Private columnNum_Dependencia As Global.System.Data.DataColumn
        
        Private columnDependencia As Global.System.Data.DataColumn
        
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
        Public Overloads Function AddCat_DependenciasRow(ByVal parentCat_DES_EDURowByFK_Cat_Dependencias_Cat_DES_EDU As Cat_DES_EDURow, ByVal Num_Dependencia As String, ByVal Dependencia As String, ByVal Titular As String, ByVal Titular_Cargo As String, ByVal Titular_Correo As String, ByVal Administrador As String, ByVal Administrador_Cargo As String, ByVal Administrador_Correo As String, ByVal Telefonos As String, ByVal Num_Cuenta As String, ByVal Modifico As String) As Cat_DependenciasRow
            Dim rowCat_DependenciasRow As Cat_DependenciasRow = CType(Me.NewRow,Cat_DependenciasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico}
            If (Not (parentCat_DES_EDURowByFK_Cat_Dependencias_Cat_DES_EDU) Is Nothing) Then
                columnValuesArray(0) = parentCat_DES_EDURowByFK_Cat_Dependencias_Cat_DES_EDU(0)
            End If
            rowCat_DependenciasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCat_DependenciasRow)
            Return rowCat_DependenciasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_Dependencia(ByVal Id_Dependencia As Integer) As Cat_DependenciasRow
            Return CType(Me.Rows.Find(New Object() {Id_Dependencia}),Cat_DependenciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cat_DependenciasDataTable = CType(MyBase.Clone,Cat_DependenciasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cat_DependenciasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_DES_EDU = MyBase.Columns("Id_DES_EDU")
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnNum_Dependencia = MyBase.Columns("Num_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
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
            Me.columnId_DES_EDU = New Global.System.Data.DataColumn("Id_DES_EDU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_DES_EDU)
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnNum_Dependencia = New Global.System.Data.DataColumn("Num_Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Dependencia)
            Me.columnDependencia = New Global.System.Data.DataColumn("Dependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDependencia)
            Me.columnTitular = New Global.System.Data.DataColumn("Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular)
            Me.columnTitular_Cargo = New Global.System.Data.DataColumn("Titular_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular_Cargo)
            Me.columnTitular_Correo = New Global.System.Data.DataColumn("Titular_Correo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular_Correo)
            Me.columnAdministrador = New Global.System.Data.DataColumn("Administrador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministrador)
            Me.columnAdministrador_Cargo = New Global.System.Data.DataColumn("Administrador_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministrador_Cargo)
            Me.columnAdministrador_Correo = New Global.System.Data.DataColumn("Administrador_Correo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdministrador_Correo)
            Me.columnTelefonos = New Global.System.Data.DataColumn("Telefonos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonos)
            Me.columnNum_Cuenta = New Global.System.Data.DataColumn("Num_Cuenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Cuenta)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Dependencia}, true))
            Me.columnId_DES_EDU.AllowDBNull = false
            Me.columnId_Dependencia.AutoIncrement = true
            Me.columnId_Dependencia.AutoIncrementSeed = -1
            Me.columnId_Dependencia.AutoIncrementStep = -1
            Me.columnId_Dependencia.AllowDBNull = false
            Me.columnId_Dependencia.ReadOnly = true
            Me.columnId_Dependencia.Unique = true
            Me.columnNum_Dependencia.AllowDBNull = false
            Me.columnNum_Dependencia.MaxLength = 5
            Me.columnDependencia.AllowDBNull = false
            Me.columnDependencia.MaxLength = 100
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
        Public Function NewCat_DependenciasRow() As Cat_DependenciasRow
            Return CType(Me.NewRow,Cat_DependenciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_DependenciasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_DependenciasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Cat_DependenciasRowChangedEvent) Is Nothing) Then
                RaiseEvent Cat_DependenciasRowChanged(Me, New Cat_DependenciasRowChangeEvent(CType(e.Row,Cat_DependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Cat_DependenciasRowChangingEvent) Is Nothing) Then
                RaiseEvent Cat_DependenciasRowChanging(Me, New Cat_DependenciasRowChangeEvent(CType(e.Row,Cat_DependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Cat_DependenciasRowDeletedEvent) Is Nothing) Then
                RaiseEvent Cat_DependenciasRowDeleted(Me, New Cat_DependenciasRowChangeEvent(CType(e.Row,Cat_DependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Cat_DependenciasRowDeletingEvent) Is Nothing) Then
                RaiseEvent Cat_DependenciasRowDeleting(Me, New Cat_DependenciasRowChangeEvent(CType(e.Row,Cat_DependenciasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCat_DependenciasRow(ByVal row As Cat_DependenciasRow)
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
            attribute2.FixedValue = "Cat_DependenciasDataTable"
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
    Partial Public Class Cat_Dependencias_FuncionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cat_Dependencias_FuncionesRow)
        
        Private columnId_Dependencia As Global.System.Data.DataColumn
        
        Private columnId_Funcion As Global.System.Data.DataColumn
        
        Private columnId_Programa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Cat_Dependencias_Funciones"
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
        Public ReadOnly Property Id_DependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Dependencia
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Cat_Dependencias_FuncionesRow
            Get
                Return CType(Me.Rows(index),Cat_Dependencias_FuncionesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cat_Dependencias_FuncionesRowChanging As Cat_Dependencias_FuncionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cat_Dependencias_FuncionesRowChanged As Cat_Dependencias_FuncionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cat_Dependencias_FuncionesRowDeleting As Cat_Dependencias_FuncionesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Cat_Dependencias_FuncionesRowDeleted As Cat_Dependencias_FuncionesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCat_Dependencias_FuncionesRow(ByVal row As Cat_Dependencias_FuncionesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCat_Dependencias_FuncionesRow(ByVal Id_Dependencia As Integer, ByVal Id_Funcion As Integer, ByVal Id_Programa As Integer) As Cat_Dependencias_FuncionesRow
            Dim rowCat_Dependencias_FuncionesRow As Cat_Dependencias_FuncionesRow = CType(Me.NewRow,Cat_Dependencias_FuncionesRow)
            Dim columnValuesArray() As Object = New Object() {Id_Dependencia, Id_Funcion, Id_Programa}
            rowCat_Dependencias_FuncionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCat_Dependencias_FuncionesRow)
            Return rowCat_Dependencias_FuncionesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_DependenciaId_FuncionId_Programa(ByVal Id_Dependencia As Integer, ByVal Id_Funcion As Integer, ByVal Id_Programa As Integer) As Cat_Dependencias_FuncionesRow
            Return CType(Me.Rows.Find(New Object() {Id_Dependencia, Id_Funcion, Id_Programa}),Cat_Dependencias_FuncionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cat_Dependencias_FuncionesDataTable = CType(MyBase.Clone,Cat_Dependencias_FuncionesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cat_Dependencias_FuncionesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnId_Funcion = MyBase.Columns("Id_Funcion")
            Me.columnId_Programa = MyBase.Columns("Id_Programa")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
            Me.columnId_Funcion = New Global.System.Data.DataColumn("Id_Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Funcion)
            Me.columnId_Programa = New Global.System.Data.DataColumn("Id_Programa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Programa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Dependencia, Me.columnId_Funcion, Me.columnId_Programa}, true))
            Me.columnId_Dependencia.AllowDBNull = false
            Me.columnId_Funcion.AllowDBNull = false
            Me.columnId_Programa.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCat_Dependencias_FuncionesRow() As Cat_Dependencias_FuncionesRow
            Return CType(Me.NewRow,Cat_Dependencias_FuncionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cat_Dependencias_FuncionesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cat_Dependencias_FuncionesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Cat_Dependencias_FuncionesRowChangedEvent) Is Nothing) Then
                RaiseEvent Cat_Dependencias_FuncionesRowChanged(Me, New Cat_Dependencias_FuncionesRowChangeEvent(CType(e.Row,Cat_Dependencias_FuncionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Cat_Dependencias_FuncionesRowChangingEvent) Is Nothing) Then
                RaiseEvent Cat_Dependencias_FuncionesRowChanging(Me, New Cat_Dependencias_FuncionesRowChangeEvent(CType(e.Row,Cat_Dependencias_FuncionesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Cat_Dependencias_FuncionesRowDeletedEvent) Is Nothing) Then
                RaiseEvent Cat_Dependencias_FuncionesRowDeleted(Me, New Cat_Dependencias_FuncionesRowChangeEvent(CType(e.Row,Cat_Dependencias_FuncionesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
