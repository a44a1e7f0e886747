Option Strict Off
Option Explicit On

Partial Public Class poa_telrelin
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class vsResumenPresupuestal_Codigos_ExportacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of vsResumenPresupuestal_Codigos_ExportacionRow)
        
        Private columnFUNCION As Global.System.Data.DataColumn
        
        Private columnPROGRAMA As Global.System.Data.DataColumn
        
        Private columnSUBPROGRAMA As Global.System.Data.DataColumn
        
        Private columnDEPENDENCIA As Global.System.Data.DataColumn
        
        Private columnPROYECTO As Global.System.Data.DataColumn
        
        Private columnPARTIDA As Global.System.Data.DataColumn
        
        Private columnENERO As Global.System.Data.DataColumn
        
        Private columnFEBRERO As Global.System.Data.DataColumn
        
        Private columnMARZO As Global.System.Data.DataColumn
        
        Private columnABRIL As Global.System.Data.DataColumn
        
        Private columnMAYO As Global.System.Data.DataColumn
        
        Private columnJUNIO As Global.System.Data.DataColumn
        
        Private columnJULIO As Global.System.Data.DataColumn
        
        Private columnAGOSTO As Global.System.Data.DataColumn
        
        Private columnSEPTIEMBRE As Global.System.Data.DataColumn
        
        Private columnOCTUBRE As Global.System.Data.DataColumn
        
        Private columnNOVIEMBRE As Global.System.Data.DataColumn
        
        Private columnDICIEMBRE As Global.System.Data.DataColumn
        
        Private columnId_Proyecto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vsResumenPresupuestal_Codigos_Exportacion"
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
        Public ReadOnly Property FUNCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFUNCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROGRAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROGRAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUBPROGRAMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBPROGRAMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEPENDENCIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPENDENCIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROYECTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROYECTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTIDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTIDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENEROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENERO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FEBREROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEBRERO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MARZOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARZO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ABRILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABRIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAYOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAYO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JUNIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUNIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JULIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJULIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGOSTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGOSTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEPTIEMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPTIEMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OCTUBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCTUBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOVIEMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOVIEMBRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DICIEMBREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDICIEMBRE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As vsResumenPresupuestal_Codigos_ExportacionRow
            Get
                Return CType(Me.Rows(index),vsResumenPresupuestal_Codigos_ExportacionRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_Codigos_ExportacionRowChanging As vsResumenPresupuestal_Codigos_ExportacionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_Codigos_ExportacionRowChanged As vsResumenPresupuestal_Codigos_ExportacionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_Codigos_ExportacionRowDeleting As vsResumenPresupuestal_Codigos_ExportacionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event vsResumenPresupuestal_Codigos_ExportacionRowDeleted As vsResumenPresupuestal_Codigos_ExportacionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddvsResumenPresupuestal_Codigos_ExportacionRow(ByVal row As vsResumenPresupuestal_Codigos_ExportacionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddvsResumenPresupuestal_Codigos_ExportacionRow(ByVal FUNCION As Integer, ByVal PROGRAMA As String, ByVal SUBPROGRAMA As String, ByVal DEPENDENCIA As String, ByVal PROYECTO As String, ByVal PARTIDA As String, ByVal ENERO As Decimal, ByVal FEBRERO As Decimal, ByVal MARZO As Decimal, ByVal ABRIL As Decimal, ByVal MAYO As Decimal, ByVal JUNIO As Decimal, ByVal JULIO As Decimal, ByVal AGOSTO As Decimal, ByVal SEPTIEMBRE As Decimal, ByVal OCTUBRE As Decimal, ByVal NOVIEMBRE As Decimal, ByVal DICIEMBRE As Decimal, ByVal Id_Proyecto As Integer) As vsResumenPresupuestal_Codigos_ExportacionRow
            Dim rowvsResumenPresupuestal_Codigos_ExportacionRow As vsResumenPresupuestal_Codigos_ExportacionRow = CType(Me.NewRow,vsResumenPresupuestal_Codigos_ExportacionRow)
            Dim columnValuesArray() As Object = New Object() {FUNCION, PROGRAMA, SUBPROGRAMA, DEPENDENCIA, PROYECTO, PARTIDA, ENERO, FEBRERO, MARZO, ABRIL, MAYO, JUNIO, JULIO, AGOSTO, SEPTIEMBRE, OCTUBRE, NOVIEMBRE, DICIEMBRE, Id_Proyecto}
            rowvsResumenPresupuestal_Codigos_ExportacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvsResumenPresupuestal_Codigos_ExportacionRow)
            Return rowvsResumenPresupuestal_Codigos_ExportacionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByFUNCIONDEPENDENCIAPARTIDAId_Proyecto(ByVal FUNCION As Integer, ByVal DEPENDENCIA As String, ByVal PARTIDA As String, ByVal Id_Proyecto As Integer) As vsResumenPresupuestal_Codigos_ExportacionRow
            Return CType(Me.Rows.Find(New Object() {FUNCION, DEPENDENCIA, PARTIDA, Id_Proyecto}),vsResumenPresupuestal_Codigos_ExportacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vsResumenPresupuestal_Codigos_ExportacionDataTable = CType(MyBase.Clone,vsResumenPresupuestal_Codigos_ExportacionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vsResumenPresupuestal_Codigos_ExportacionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFUNCION = MyBase.Columns("FUNCION")
            Me.columnPROGRAMA = MyBase.Columns("PROGRAMA")
            Me.columnSUBPROGRAMA = MyBase.Columns("SUBPROGRAMA")
            Me.columnDEPENDENCIA = MyBase.Columns("DEPENDENCIA")
            Me.columnPROYECTO = MyBase.Columns("PROYECTO")
            Me.columnPARTIDA = MyBase.Columns("PARTIDA")
            Me.columnENERO = MyBase.Columns("ENERO")
            Me.columnFEBRERO = MyBase.Columns("FEBRERO")
            Me.columnMARZO = MyBase.Columns("MARZO")
            Me.columnABRIL = MyBase.Columns("ABRIL")
            Me.columnMAYO = MyBase.Columns("MAYO")
            Me.columnJUNIO = MyBase.Columns("JUNIO")
            Me.columnJULIO = MyBase.Columns("JULIO")
            Me.columnAGOSTO = MyBase.Columns("AGOSTO")
            Me.columnSEPTIEMBRE = MyBase.Columns("SEPTIEMBRE")
            Me.columnOCTUBRE = MyBase.Columns("OCTUBRE")
            Me.columnNOVIEMBRE = MyBase.Columns("NOVIEMBRE")
            Me.columnDICIEMBRE = MyBase.Columns("DICIEMBRE")
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFUNCION = New Global.System.Data.DataColumn("FUNCION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUNCION)
            Me.columnPROGRAMA = New Global.System.Data.DataColumn("PROGRAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROGRAMA)
            Me.columnSUBPROGRAMA = New Global.System.Data.DataColumn("SUBPROGRAMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBPROGRAMA)
            Me.columnDEPENDENCIA = New Global.System.Data.DataColumn("DEPENDENCIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPENDENCIA)
            Me.columnPROYECTO = New Global.System.Data.DataColumn("PROYECTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROYECTO)
            Me.columnPARTIDA = New Global.System.Data.DataColumn("PARTIDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIDA)
            Me.columnENERO = New Global.System.Data.DataColumn("ENERO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENERO)
            Me.columnFEBRERO = New Global.System.Data.DataColumn("FEBRERO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEBRERO)
            Me.columnMARZO = New Global.System.Data.DataColumn("MARZO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARZO)
            Me.columnABRIL = New Global.System.Data.DataColumn("ABRIL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABRIL)
            Me.columnMAYO = New Global.System.Data.DataColumn("MAYO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAYO)
            Me.columnJUNIO = New Global.System.Data.DataColumn("JUNIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUNIO)
            Me.columnJULIO = New Global.System.Data.DataColumn("JULIO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJULIO)
            Me.columnAGOSTO = New Global.System.Data.DataColumn("AGOSTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGOSTO)
            Me.columnSEPTIEMBRE = New Global.System.Data.DataColumn("SEPTIEMBRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPTIEMBRE)
            Me.columnOCTUBRE = New Global.System.Data.DataColumn("OCTUBRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCTUBRE)
            Me.columnNOVIEMBRE = New Global.System.Data.DataColumn("NOVIEMBRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOVIEMBRE)
            Me.columnDICIEMBRE = New Global.System.Data.DataColumn("DICIEMBRE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDICIEMBRE)
            Me.columnId_Proyecto = New Global.System.Data.DataColumn("Id_Proyecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Proyecto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFUNCION, Me.columnDEPENDENCIA, Me.columnPARTIDA, Me.columnId_Proyecto}, true))
            Me.columnFUNCION.AllowDBNull = false
            Me.columnPROGRAMA.ReadOnly = true
            Me.columnPROGRAMA.MaxLength = 2
            Me.columnSUBPROGRAMA.AllowDBNull = false
            Me.columnSUBPROGRAMA.MaxLength = 3
            Me.columnDEPENDENCIA.AllowDBNull = false
            Me.columnDEPENDENCIA.MaxLength = 5
            Me.columnPROYECTO.ReadOnly = true
            Me.columnPROYECTO.MaxLength = 4
            Me.columnPARTIDA.AllowDBNull = false
            Me.columnPARTIDA.MaxLength = 5
            Me.columnENERO.ReadOnly = true
            Me.columnFEBRERO.ReadOnly = true
            Me.columnMARZO.ReadOnly = true
            Me.columnABRIL.ReadOnly = true
            Me.columnMAYO.ReadOnly = true
            Me.columnJUNIO.ReadOnly = true
            Me.columnJULIO.ReadOnly = true
            Me.columnAGOSTO.ReadOnly = true
            Me.columnSEPTIEMBRE.ReadOnly = true
            Me.columnOCTUBRE.ReadOnly = true
            Me.columnNOVIEMBRE.ReadOnly = true
            Me.columnDICIEMBRE.ReadOnly = true
            Me.columnId_Proyecto.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewvsResumenPresupuestal_Codigos_ExportacionRow() As vsResumenPresupuestal_Codigos_ExportacionRow
            Return CType(Me.NewRow,vsResumenPresupuestal_Codigos_ExportacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vsResumenPresupuestal_Codigos_ExportacionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vsResumenPresupuestal_Codigos_ExportacionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vsResumenPresupuestal_Codigos_ExportacionRowChanged(Me, New vsResumenPresupuestal_Codigos_ExportacionRowChangeEvent(CType(e.Row,vsResumenPresupuestal_Codigos_ExportacionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vsResumenPresupuestal_Codigos_ExportacionRowChanging(Me, New vsResumenPresupuestal_Codigos_ExportacionRowChangeEvent(CType(e.Row,vsResumenPresupuestal_Codigos_ExportacionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vsResumenPresupuestal_Codigos_ExportacionRowDeleted(Me, New vsResumenPresupuestal_Codigos_ExportacionRowChangeEvent(CType(e.Row,vsResumenPresupuestal_Codigos_ExportacionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vsResumenPresupuestal_Codigos_ExportacionRowDeleting(Me, New vsResumenPresupuestal_Codigos_ExportacionRowChangeEvent(CType(e.Row,vsResumenPresupuestal_Codigos_ExportacionRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovevsResumenPresupuestal_Codigos_ExportacionRow(ByVal row As vsResumenPresupuestal_Codigos_ExportacionRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
