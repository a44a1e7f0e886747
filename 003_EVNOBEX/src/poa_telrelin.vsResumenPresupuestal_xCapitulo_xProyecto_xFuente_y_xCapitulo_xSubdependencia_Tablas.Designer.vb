Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangedEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChanged(Me, New vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangingEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChanging(Me, New vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowDeletedEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowDeleted(Me, New vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowDeletingEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowDeleting(Me, New vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRowChangeEvent(CType(e.Row,vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow(ByVal row As vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteRow)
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
            attribute2.FixedValue = "vsResumenPresupuestal_xCapitulo_xProyecto_xFuenteDataTable"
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
    Partial Public Class vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
        
        Private columnTELRELIN As Global.System.Data.DataColumn
        
        Private columnId_Dependencia As Global.System.Data.DataColumn
        
        Private columnNum_Dependencia As Global.System.Data.DataColumn
        
        Private columnDependencia As Global.System.Data.DataColumn
        
        Private columnId_Subdependencia As Global.System.Data.DataColumn
        
        Private columnNum_Subdependencia As Global.System.Data.DataColumn
        
        Private columnSubdependencia As Global.System.Data.DataColumn
        
        Private columnNum_Proyectos As Global.System.Data.DataColumn
        
        Private columnc1000 As Global.System.Data.DataColumn
        
        Private columnc2000 As Global.System.Data.DataColumn
        
        Private columnc3000 As Global.System.Data.DataColumn
        
        Private columnc4000 As Global.System.Data.DataColumn
        
        Private columnc5000 As Global.System.Data.DataColumn
        
        Private columnc6000 As Global.System.Data.DataColumn
        
        Private columnc7000 As Global.System.Data.DataColumn
        
        Private columnProgramado As Global.System.Data.DataColumn
        
        Private columnSum_Autorizado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsResumenPresupuestal_xCapitulo_xSubdependencia"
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
        Public ReadOnly Property Id_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Subdependencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Subdependencia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubdependenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubdependencia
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
        Public ReadOnly Property c1000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc1000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c2000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc2000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c3000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc3000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c4000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc4000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c5000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc5000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c6000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc6000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property c7000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc7000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProgramadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_AutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Autorizado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow
            Get
                Return CType(Me.Rows(index),vsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChanging As vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChanged As vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xCapitulo_xSubdependenciaRowDeleting As vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_xCapitulo_xSubdependenciaRowDeleted As vsResumenPresupuestal_xCapitulo_xSubdependenciaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsResumenPresupuestal_xCapitulo_xSubdependenciaRow(ByVal row As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsResumenPresupuestal_xCapitulo_xSubdependenciaRow(ByVal TELRELIN As Integer, ByVal Id_Dependencia As Integer, ByVal Num_Dependencia As String, ByVal Dependencia As String, ByVal Id_Subdependencia As Integer, ByVal Num_Subdependencia As String, ByVal Subdependencia As String, ByVal Num_Proyectos As Integer, ByVal c1000 As Decimal, ByVal c2000 As Decimal, ByVal c3000 As Decimal, ByVal c4000 As Decimal, ByVal c5000 As Decimal, ByVal c6000 As Decimal, ByVal c7000 As Decimal, ByVal Programado As Decimal, ByVal Sum_Autorizado As Decimal) As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow
            Dim rowvsResumenPresupuestal_xCapitulo_xSubdependenciaRow As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow = CType(Me.NewRow,vsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
            Dim columnValuesArray() As Object = New Object() {TELRELIN, Id_Dependencia, Num_Dependencia, Dependencia, Id_Subdependencia, Num_Subdependencia, Subdependencia, Num_Proyectos, c1000, c2000, c3000, c4000, c5000, c6000, c7000, Programado, Sum_Autorizado}
            rowvsResumenPresupuestal_xCapitulo_xSubdependenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
            Return rowvsResumenPresupuestal_xCapitulo_xSubdependenciaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_DependenciaNum_Subdependencia(ByVal Id_Dependencia As Integer, ByVal Num_Subdependencia As String) As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow
            Return CType(Me.Rows.Find(New Object() {Id_Dependencia, Num_Subdependencia}),vsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable = CType(MyBase.Clone,vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsResumenPresupuestal_xCapitulo_xSubdependenciaDataTable()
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
            Me.columnc1000 = MyBase.Columns("c1000")
            Me.columnc2000 = MyBase.Columns("c2000")
            Me.columnc3000 = MyBase.Columns("c3000")
            Me.columnc4000 = MyBase.Columns("c4000")
            Me.columnc5000 = MyBase.Columns("c5000")
            Me.columnc6000 = MyBase.Columns("c6000")
            Me.columnc7000 = MyBase.Columns("c7000")
            Me.columnProgramado = MyBase.Columns("Programado")
            Me.columnSum_Autorizado = MyBase.Columns("Sum_Autorizado")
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
            Me.columnc1000 = New Global.System.Data.DataColumn("c1000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc1000)
            Me.columnc2000 = New Global.System.Data.DataColumn("c2000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc2000)
            Me.columnc3000 = New Global.System.Data.DataColumn("c3000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc3000)
            Me.columnc4000 = New Global.System.Data.DataColumn("c4000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc4000)
            Me.columnc5000 = New Global.System.Data.DataColumn("c5000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc5000)
            Me.columnc6000 = New Global.System.Data.DataColumn("c6000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc6000)
            Me.columnc7000 = New Global.System.Data.DataColumn("c7000", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc7000)
            Me.columnProgramado = New Global.System.Data.DataColumn("Programado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramado)
            Me.columnSum_Autorizado = New Global.System.Data.DataColumn("Sum_Autorizado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_Autorizado)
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
            Me.columnc1000.ReadOnly = true
            Me.columnc2000.ReadOnly = true
            Me.columnc3000.ReadOnly = true
            Me.columnc4000.ReadOnly = true
            Me.columnc5000.ReadOnly = true
            Me.columnc6000.ReadOnly = true
            Me.columnc7000.ReadOnly = true
            Me.columnProgramado.ReadOnly = true
            Me.columnSum_Autorizado.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsResumenPresupuestal_xCapitulo_xSubdependenciaRow() As vsResumenPresupuestal_xCapitulo_xSubdependenciaRow
            Return CType(Me.NewRow,vsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xCapitulo_xSubdependenciaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xCapitulo_xSubdependenciaRow)
        End Function
        
    End Class
    
End Class
