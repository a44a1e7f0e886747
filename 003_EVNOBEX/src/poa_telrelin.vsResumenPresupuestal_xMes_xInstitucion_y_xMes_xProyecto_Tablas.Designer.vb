Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet

    Partial Public Class vsResumenPresupuestal_xMes_xInstitucionDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xMes_xInstitucionRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property InstitucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstitucion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Num_ProyectosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proyectos
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_EneroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Enero
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_FebreroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Febrero
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_MarzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Marzo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_AbrilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Abril
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_MayoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Mayo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_JunioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Junio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_JulioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Julio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_AgostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Agosto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_SeptiembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Septiembre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_OctubreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Octubre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_NoviembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Noviembre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_DiciembreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Diciembre
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Sum_ProgramadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_Programado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property AutorizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizado
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsResumenPresupuestal_xMes_xInstitucionRow
            Get
                Return CType(Me.Rows(index), vsResumenPresupuestal_xMes_xInstitucionRow)
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddvsResumenPresupuestal_xMes_xInstitucionRow(ByVal row As vsResumenPresupuestal_xMes_xInstitucionRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddvsResumenPresupuestal_xMes_xInstitucionRow( _
                    ByVal Institucion As String,
                    ByVal Num_Proyectos As Integer,
                    ByVal Sum_Enero As Decimal,
                    ByVal Sum_Febrero As Decimal,
                    ByVal Sum_Marzo As Decimal,
                    ByVal Sum_Abril As Decimal,
                    ByVal Sum_Mayo As Decimal,
                    ByVal Sum_Junio As Decimal,
                    ByVal Sum_Julio As Decimal,
                    ByVal Sum_Agosto As Decimal,
                    ByVal Sum_Septiembre As Decimal,
                    ByVal Sum_Octubre As Decimal,
                    ByVal Sum_Noviembre As Decimal,
                    ByVal Sum_Diciembre As Decimal,
                    ByVal Sum_Programado As Decimal,
                    ByVal Autorizado As Integer) As vsResumenPresupuestal_xMes_xInstitucionRow
            Dim rowvsResumenPresupuestal_xMes_xInstitucionRow As vsResumenPresupuestal_xMes_xInstitucionRow = CType(Me.NewRow, vsResumenPresupuestal_xMes_xInstitucionRow)
            Dim columnValuesArray() As Object = New Object() {Institucion, Num_Proyectos, Sum_Enero, Sum_Febrero, Sum_Marzo, Sum_Abril, Sum_Mayo, Sum_Junio, Sum_Julio, Sum_Agosto, Sum_Septiembre, Sum_Octubre, Sum_Noviembre, Sum_Diciembre, Sum_Programado, Autorizado}
            rowvsResumenPresupuestal_xMes_xInstitucionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsResumenPresupuestal_xMes_xInstitucionRow)
            Return rowvsResumenPresupuestal_xMes_xInstitucionRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsResumenPresupuestal_xMes_xInstitucionDataTable = CType(MyBase.Clone, vsResumenPresupuestal_xMes_xInstitucionDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsResumenPresupuestal_xMes_xInstitucionDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnInstitucion = MyBase.Columns("Institucion")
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnInstitucion = New Global.System.Data.DataColumn("Institucion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstitucion)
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
            Me.columnInstitucion.ReadOnly = True
            Me.columnInstitucion.MaxLength = 31
            Me.columnNum_Proyectos.ReadOnly = True
            Me.columnSum_Enero.ReadOnly = True
            Me.columnSum_Febrero.ReadOnly = True
            Me.columnSum_Marzo.ReadOnly = True
            Me.columnSum_Abril.ReadOnly = True
            Me.columnSum_Mayo.ReadOnly = True
            Me.columnSum_Junio.ReadOnly = True
            Me.columnSum_Julio.ReadOnly = True
            Me.columnSum_Agosto.ReadOnly = True
            Me.columnSum_Septiembre.ReadOnly = True
            Me.columnSum_Octubre.ReadOnly = True
            Me.columnSum_Noviembre.ReadOnly = True
            Me.columnSum_Diciembre.ReadOnly = True
            Me.columnSum_Programado.ReadOnly = True
            Me.columnAutorizado.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewvsResumenPresupuestal_xMes_xInstitucionRow() As vsResumenPresupuestal_xMes_xInstitucionRow
            Return CType(Me.NewRow, vsResumenPresupuestal_xMes_xInstitucionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_xMes_xInstitucionRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_xMes_xInstitucionRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xInstitucionRowChangedEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xInstitucionRowChanged(Me, New vsResumenPresupuestal_xMes_xInstitucionRowChangeEvent(CType(e.Row, vsResumenPresupuestal_xMes_xInstitucionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xInstitucionRowChangingEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xInstitucionRowChanging(Me, New vsResumenPresupuestal_xMes_xInstitucionRowChangeEvent(CType(e.Row, vsResumenPresupuestal_xMes_xInstitucionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xInstitucionRowDeletedEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xInstitucionRowDeleted(Me, New vsResumenPresupuestal_xMes_xInstitucionRowChangeEvent(CType(e.Row, vsResumenPresupuestal_xMes_xInstitucionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.vsResumenPresupuestal_xMes_xInstitucionRowDeletingEvent) Is Nothing) Then
                RaiseEvent vsResumenPresupuestal_xMes_xInstitucionRowDeleting(Me, New vsResumenPresupuestal_xMes_xInstitucionRowChangeEvent(CType(e.Row, vsResumenPresupuestal_xMes_xInstitucionRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovevsResumenPresupuestal_xMes_xInstitucionRow(ByVal row As vsResumenPresupuestal_xMes_xInstitucionRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "vsResumenPresupuestal_xMes_xInstitucionDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class vsResumenPresupuestal_xMes_xProyectoDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_xMes_xProyectoRow)

        Private columnTELRELIN As Global.System.Data.DataColumn

        Private columnId_Dependencia As Global.System.Data.DataColumn

        Private columnNum_Dependencia As Global.System.Data.DataColumn

        Private columnDependencia As Global.System.Data.DataColumn

        Private columnId_Subdependencia As Global.System.Data.DataColumn

        Private columnNum_Subdependencia As Global.System.Data.DataColumn

        Private columnSubdependencia As Global.System.Data.DataColumn

        Private columnId_Proyecto As Global.System.Data.DataColumn

        Private columnNum_Proyecto As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "vsResumenPresupuestal_xMes_xProyecto"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TELRELINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELRELIN
            End Get
        End Property

    End Class

End Class
