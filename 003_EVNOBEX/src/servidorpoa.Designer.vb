Option Strict Off
Option Explicit On

Partial Public Class servidorpoa
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vsProyectosDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectosRow)
        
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
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnResponsable_Cargo = New Global.System.Data.DataColumn("Responsable_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable_Cargo)
            Me.columnResponsable_Correo = New Global.System.Data.DataColumn("Responsable_Correo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable_Correo)
            Me.columnCorresponsable = New Global.System.Data.DataColumn("Corresponsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable)
            Me.columnCorresponsable_Cargo = New Global.System.Data.DataColumn("Corresponsable_Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable_Cargo)
            Me.columnCorresponsable_Correo = New Global.System.Data.DataColumn("Corresponsable_Correo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorresponsable_Correo)
            Me.columnModelo_Educativo = New Global.System.Data.DataColumn("Modelo_Educativo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo_Educativo)
            Me.columnModelo_Gestion = New Global.System.Data.DataColumn("Modelo_Gestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo_Gestion)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnId_Subdependencia = New Global.System.Data.DataColumn("Id_Subdependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Subdependencia)
            Me.columnNum_Subdependencia = New Global.System.Data.DataColumn("Num_Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Subdependencia)
            Me.columnSubdependencia = New Global.System.Data.DataColumn("Subdependencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubdependencia)
            Me.columnId_Dependencia = New Global.System.Data.DataColumn("Id_Dependencia", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Dependencia)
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
            Me.columnCuerpo_Academico = New Global.System.Data.DataColumn("Cuerpo_Academico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuerpo_Academico)
            Me.columnLineas_Generacion = New Global.System.Data.DataColumn("Lineas_Generacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineas_Generacion)
            Me.columnSituacion_Actual = New Global.System.Data.DataColumn("Situacion_Actual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituacion_Actual)
            Me.columnSituacion_Esperada = New Global.System.Data.DataColumn("Situacion_Esperada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSituacion_Esperada)
            Me.columnAntecedentes = New Global.System.Data.DataColumn("Antecedentes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAntecedentes)
            Me.columnObjetivo_General = New Global.System.Data.DataColumn("Objetivo_General", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObjetivo_General)
            Me.columnMetodologia = New Global.System.Data.DataColumn("Metodologia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodologia)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnEstatus = New Global.System.Data.DataColumn("Estatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstatus)
            Me.columnId_Proyecto_Anterior = New Global.System.Data.DataColumn("Id_Proyecto_Anterior", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto_Anterior)
            Me.columnIdentificacion = New Global.System.Data.DataColumn("Identificacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificacion)
            Me.columnAlineacion = New Global.System.Data.DataColumn("Alineacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlineacion)
            Me.columnJustificacion = New Global.System.Data.DataColumn("Justificacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJustificacion)
            Me.columnTecnica = New Global.System.Data.DataColumn("Tecnica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTecnica)
            Me.columnPresupuestal = New Global.System.Data.DataColumn("Presupuestal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresupuestal)
            Me.columnCodigo_Presupuestal = New Global.System.Data.DataColumn("Codigo_Presupuestal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Presupuestal)
            Me.columnModifico = New Global.System.Data.DataColumn("Modifico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifico)
            Me.columnId_Proyecto.AllowDBNull = false
            Me.columnNum_Proyecto.AllowDBNull = false
            Me.columnNum_Proyecto.MaxLength = 20
            Me.columnClave_Presupuestal.AllowDBNull = false
            Me.columnClave_Presupuestal.MaxLength = 15
            Me.columnProyecto.AllowDBNull = false
            Me.columnProyecto.MaxLength = 200
            Me.columnResponsable.AllowDBNull = false
            Me.columnResponsable.MaxLength = 100
            Me.columnResponsable_Cargo.AllowDBNull = false
            Me.columnResponsable_Cargo.MaxLength = 100
            Me.columnResponsable_Correo.AllowDBNull = false
            Me.columnResponsable_Correo.MaxLength = 50
            Me.columnCorresponsable.AllowDBNull = false
            Me.columnCorresponsable.MaxLength = 100
            Me.columnCorresponsable_Cargo.AllowDBNull = false
            Me.columnCorresponsable_Cargo.MaxLength = 100
            Me.columnCorresponsable_Correo.AllowDBNull = false
            Me.columnCorresponsable_Correo.MaxLength = 50
            Me.columnModelo_Educativo.AllowDBNull = false
            Me.columnModelo_Gestion.AllowDBNull = false
            Me.columnFecha_Inicial.AllowDBNull = false
            Me.columnFecha_Final.AllowDBNull = false
            Me.columnCosto.AllowDBNull = false
            Me.columnId_Subdependencia.AllowDBNull = false
            Me.columnNum_Subdependencia.AllowDBNull = false
            Me.columnNum_Subdependencia.MaxLength = 5
            Me.columnSubdependencia.ReadOnly = true
            Me.columnSubdependencia.MaxLength = 106
            Me.columnId_Dependencia.AllowDBNull = false
            Me.columnDependencia.ReadOnly = true
            Me.columnDependencia.MaxLength = 106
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
            Me.columnCuerpo_Academico.AllowDBNull = false
            Me.columnCuerpo_Academico.MaxLength = 500
            Me.columnLineas_Generacion.AllowDBNull = false
            Me.columnLineas_Generacion.MaxLength = 500
            Me.columnSituacion_Actual.AllowDBNull = false
            Me.columnSituacion_Actual.MaxLength = 500
            Me.columnSituacion_Esperada.AllowDBNull = false
            Me.columnSituacion_Esperada.MaxLength = 500
            Me.columnAntecedentes.AllowDBNull = false
            Me.columnAntecedentes.MaxLength = 2000
            Me.columnObjetivo_General.AllowDBNull = false
            Me.columnObjetivo_General.MaxLength = 500
            Me.columnMetodologia.AllowDBNull = false
            Me.columnMetodologia.MaxLength = 2000
            Me.columnObservaciones.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 500
            Me.columnEstatus.AllowDBNull = false
            Me.columnEstatus.MaxLength = 20
            Me.columnModifico.AllowDBNull = false
            Me.columnModifico.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsProyectosRow() As vsProyectosRow
            Return CType(Me.NewRow,vsProyectosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsProyectosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsProyectosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vsProyectosRowChanged(Me, New vsProyectosRowChangeEvent(CType(e.Row,vsProyectosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vsProyectosRowChanging(Me, New vsProyectosRowChangeEvent(CType(e.Row,vsProyectosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vsProyectosRowDeleted(Me, New vsProyectosRowChangeEvent(CType(e.Row,vsProyectosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vsProyectosRowDeleting(Me, New vsProyectosRowChangeEvent(CType(e.Row,vsProyectosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsProyectosRow(ByVal row As vsProyectosRow)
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
            attribute2.FixedValue = "vsProyectosDataTable"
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
    Partial Public Class vsProyectos_Metas_indicadoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsProyectos_Metas_indicadoresRow)
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        Private columnId_Objetivo_Especifico As Global.System.Data.DataColumn
        
        Private columnId_Meta As Global.System.Data.DataColumn
        
        Private columnNum_Meta As Global.System.Data.DataColumn
        
        Private columnMeta As Global.System.Data.DataColumn
        
        Private columnModifico As Global.System.Data.DataColumn
        
        Private columnId_Indicador1 As Global.System.Data.DataColumn
        
        Private columnId_Indicador2 As Global.System.Data.DataColumn
        
        Private columnId_Indicador3 As Global.System.Data.DataColumn
        
        Private columnindicadores As Global.System.Data.DataColumn
        
        Private columncosto As Global.System.Data.DataColumn
        
        Private columndescripcion3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos_Metas_indicadores"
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
        Public ReadOnly Property Id_Objetivo_EspecificoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Objetivo_Especifico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_MetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Meta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Num_MetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Meta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeta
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_Indicador1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Indicador1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_Indicador2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Indicador2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_Indicador3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Indicador3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indicadoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindicadores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property costoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsProyectos_Metas_indicadoresRow
            Get
                Return CType(Me.Rows(index),vsProyectos_Metas_indicadoresRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Metas_indicadoresRowChanging As vsProyectos_Metas_indicadoresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Metas_indicadoresRowChanged As vsProyectos_Metas_indicadoresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Metas_indicadoresRowDeleting As vsProyectos_Metas_indicadoresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsProyectos_Metas_indicadoresRowDeleted As vsProyectos_Metas_indicadoresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsProyectos_Metas_indicadoresRow(ByVal row As vsProyectos_Metas_indicadoresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsProyectos_Metas_indicadoresRow(ByVal Id_Proyecto As Integer, ByVal Id_Objetivo_Especifico As Integer, ByVal Num_Meta As String, ByVal Meta As String, ByVal Modifico As String, ByVal Id_Indicador1 As Integer, ByVal Id_Indicador2 As Integer, ByVal Id_Indicador3 As Integer, ByVal indicadores As String, ByVal costo As String, ByVal descripcion3 As String) As vsProyectos_Metas_indicadoresRow
            Dim rowvsProyectos_Metas_indicadoresRow As vsProyectos_Metas_indicadoresRow = CType(Me.NewRow,vsProyectos_Metas_indicadoresRow)
            Dim columnValuesArray() As Object = New Object() {Id_Proyecto, Id_Objetivo_Especifico, Nothing, Num_Meta, Meta, Modifico, Id_Indicador1, Id_Indicador2, Id_Indicador3, indicadores, costo, descripcion3}
            rowvsProyectos_Metas_indicadoresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsProyectos_Metas_indicadoresRow)
            Return rowvsProyectos_Metas_indicadoresRow
        End Function
        
    End Class
    
End Class
