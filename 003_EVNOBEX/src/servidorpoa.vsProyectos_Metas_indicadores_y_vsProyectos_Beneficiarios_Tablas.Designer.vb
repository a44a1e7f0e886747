Option Strict Off
Option Explicit On

Partial Public Class servidorpoa
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectos_Metas_indicadoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_Metas_indicadoresRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function FindById_ProyectoId_Objetivo_EspecificoId_Meta(ByVal Id_Proyecto As Integer, ByVal Id_Objetivo_Especifico As Integer, ByVal Id_Meta As Integer) As vsProyectos_Metas_indicadoresRow
            Return CType(Me.Rows.Find(New Object() {Id_Proyecto, Id_Objetivo_Especifico, Id_Meta}),vsProyectos_Metas_indicadoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_Metas_indicadoresDataTable = CType(MyBase.Clone,vsProyectos_Metas_indicadoresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_Metas_indicadoresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnId_Objetivo_Especifico = MyBase.Columns("Id_Objetivo_Especifico")
            Me.columnId_Meta = MyBase.Columns("Id_Meta")
            Me.columnNum_Meta = MyBase.Columns("Num_Meta")
            Me.columnMeta = MyBase.Columns("Meta")
            Me.columnModifico = MyBase.Columns("Modifico")
            Me.columnId_Indicador1 = MyBase.Columns("Id_indicador1")
            Me.columnId_Indicador2 = MyBase.Columns("Id_Indicador2")
            Me.columnId_Indicador3 = MyBase.Columns("Id_Indicador3")
            Me.columnindicadores = MyBase.Columns("indicadores")
            Me.columncosto = MyBase.Columns("costo")
            Me.columndescripcion3 = MyBase.Columns("descripcion3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnId_Objetivo_Especifico = New Global.System.Data.DataColumn("Id_Objetivo_Especifico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Objetivo_Especifico)
            Me.columnId_Meta = New Global.System.Data.DataColumn("Id_Meta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Meta)
            Me.columnNum_Meta = New Global.System.Data.DataColumn("Num_Meta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Meta)
            Me.columnMeta = New Global.System.Data.DataColumn("Meta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeta)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.columnId_Indicador1 = New Global.System.Data.DataColumn("Id_indicador1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnId_Indicador1.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Id_Indicador1")
            Me.columnId_Indicador1.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Id_Indicador1Column")
            Me.columnId_Indicador1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnId_Indicador1")
            Me.columnId_Indicador1.ExtendedProperties.Add("Generator_UserColumnName", "Id_indicador1")
            MyBase.Columns.Add(Me.columnId_Indicador1)
            Me.columnId_Indicador2 = New Global.System.Data.DataColumn("Id_Indicador2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Indicador2)
            Me.columnId_Indicador3 = New Global.System.Data.DataColumn("Id_Indicador3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Indicador3)
            Me.columnindicadores = New Global.System.Data.DataColumn("indicadores", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnindicadores)
            Me.columncosto = New Global.System.Data.DataColumn("costo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncosto)
            Me.columndescripcion3 = New Global.System.Data.DataColumn("descripcion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_Proyecto, Me.columnId_Objetivo_Especifico, Me.columnId_Meta}, true))
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnId_Objetivo_Especifico.AllowDBNull = false
            Me.columnId_Meta.AutoIncrement = true
            Me.columnId_Meta.AutoIncrementSeed = -1
            Me.columnId_Meta.AutoIncrementStep = -1
            Me.columnId_Meta.AllowDBNull = false
            Me.columnId_Meta.ReadOnly = true
            Me.columnNum_Meta.AllowDBNull = false
            Me.columnNum_Meta.MaxLength = 5
            Me.columnMeta.AllowDBNull = false
            Me.columnMeta.MaxLength = 200
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 3
            Me.columnindicadores.ReadOnly = true
            Me.columnindicadores.MaxLength = 1073741823
            Me.columncosto.ReadOnly = true
            Me.columncosto.MaxLength = 1073741823
            Me.columndescripcion3.ReadOnly = true
            Me.columndescripcion3.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_Metas_indicadoresRow() As vsProyectos_Metas_indicadoresRow
            Return CType(Me.NewRow,vsProyectos_Metas_indicadoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_Metas_indicadoresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_Metas_indicadoresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsProyectos_Metas_indicadoresRowChangedEvent) Is Nothing) Then
                RaiseEvent vsProyectos_Metas_indicadoresRowChanged(Me, New vsProyectos_Metas_indicadoresRowChangeEvent(CType(e.Row,vsProyectos_Metas_indicadoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsProyectos_Metas_indicadoresRowChangingEvent) Is Nothing) Then
                RaiseEvent vsProyectos_Metas_indicadoresRowChanging(Me, New vsProyectos_Metas_indicadoresRowChangeEvent(CType(e.Row,vsProyectos_Metas_indicadoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vsProyectos_Metas_indicadoresRowDeletedEvent) Is Nothing) Then
                RaiseEvent vsProyectos_Metas_indicadoresRowDeleted(Me, New vsProyectos_Metas_indicadoresRowChangeEvent(CType(e.Row,vsProyectos_Metas_indicadoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vsProyectos_Metas_indicadoresRowDeletingEvent) Is Nothing) Then
                RaiseEvent vsProyectos_Metas_indicadoresRowDeleting(Me, New vsProyectos_Metas_indicadoresRowChangeEvent(CType(e.Row,vsProyectos_Metas_indicadoresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsProyectos_Metas_indicadoresRow(ByVal row As vsProyectos_Metas_indicadoresRow)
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
            attribute2.FixedValue = "vsProyectos_Metas_indicadoresDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vsProyectos_BeneficiariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_BeneficiariosRow)
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        Private columnBeneficiario As Global.System.Data.DataColumn
        
        Private columnDirectos_Hombre As Global.System.Data.DataColumn
        
        Private columnDirectos_Mujer As Global.System.Data.DataColumn
        
        Private columnIndirectos_Hombre As Global.System.Data.DataColumn
        
        Private columnIndirectos_Mujer As Global.System.Data.DataColumn
        
        Private columnModifico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Beneficiarios"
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
        Public ReadOnly Property BeneficiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficiario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Directos_HombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectos_Hombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Directos_MujerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectos_Mujer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Indirectos_HombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirectos_Hombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Indirectos_MujerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirectos_Mujer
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsProyectos_BeneficiariosRow
            Get
                Return CType(Me.Rows(index),vsProyectos_BeneficiariosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_BeneficiariosRowChanging As vsProyectos_BeneficiariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_BeneficiariosRowChanged As vsProyectos_BeneficiariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_BeneficiariosRowDeleting As vsProyectos_BeneficiariosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_BeneficiariosRowDeleted As vsProyectos_BeneficiariosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsProyectos_BeneficiariosRow(ByVal row As vsProyectos_BeneficiariosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsProyectos_BeneficiariosRow(ByVal Id_Proyecto As Integer, ByVal Beneficiario As String, ByVal Directos_Hombre As Integer, ByVal Directos_Mujer As Integer, ByVal Indirectos_Hombre As Integer, ByVal Indirectos_Mujer As Integer, ByVal Modifico As String) As vsProyectos_BeneficiariosRow
            Dim vsProyectos_BeneficiariosRowClass As vsProyectos_BeneficiariosRow = CType(Me.NewRow,vsProyectos_BeneficiariosRow)
            Dim columnValuesArray() As Object = New Object() {Id_Proyecto, Beneficiario, Directos_Hombre, Directos_Mujer, Indirectos_Hombre, Indirectos_Mujer, Modifico}
            vsProyectos_BeneficiariosRowClass.ItemArray = columnValuesArray
            Me.Rows.Add(vsProyectos_BeneficiariosRowClass)
            Return vsProyectos_BeneficiariosRowClass
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsProyectos_BeneficiariosDataTable = CType(MyBase.Clone,vsProyectos_BeneficiariosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsProyectos_BeneficiariosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnBeneficiario = MyBase.Columns("Beneficiario")
            Me.columnDirectos_Hombre = MyBase.Columns("Directos_Hombre")
            Me.columnDirectos_Mujer = MyBase.Columns("Directos_Mujer")
            Me.columnIndirectos_Hombre = MyBase.Columns("Indirectos_Hombre")
            Me.columnIndirectos_Mujer = MyBase.Columns("Indirectos_Mujer")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.columnBeneficiario = New Global.System.Data.DataColumn("Beneficiario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiario)
            Me.columnDirectos_Hombre = New Global.System.Data.DataColumn("Directos_Hombre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectos_Hombre)
            Me.columnDirectos_Mujer = New Global.System.Data.DataColumn("Directos_Mujer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectos_Mujer)
            Me.columnIndirectos_Hombre = New Global.System.Data.DataColumn("Indirectos_Hombre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirectos_Hombre)
            Me.columnIndirectos_Mujer = New Global.System.Data.DataColumn("Indirectos_Mujer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirectos_Mujer)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnBeneficiario.AllowDBNull = false
            Me.columnBeneficiario.MaxLength = 50
            Me.columnDirectos_Hombre.AllowDBNull = false
            Me.columnDirectos_Mujer.AllowDBNull = false
            Me.columnIndirectos_Hombre.AllowDBNull = false
            Me.columnIndirectos_Mujer.AllowDBNull = false
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectos_BeneficiariosRow() As vsProyectos_BeneficiariosRow
            Return CType(Me.NewRow,vsProyectos_BeneficiariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectos_BeneficiariosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectos_BeneficiariosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsProyectos_BeneficiariosRowChangedEvent) Is Nothing) Then
                RaiseEvent vsProyectos_BeneficiariosRowChanged(Me, New vsProyectos_BeneficiariosRowChangeEvent(CType(e.Row,vsProyectos_BeneficiariosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsProyectos_BeneficiariosRowChangingEvent) Is Nothing) Then
                RaiseEvent vsProyectos_BeneficiariosRowChanging(Me, New vsProyectos_BeneficiariosRowChangeEvent(CType(e.Row,vsProyectos_BeneficiariosRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
