' Stand-in for the Crystal Reports runtime (a renderer that cannot be had here). Only the members
' the code calls. A report keeps the data, parameters and sub-reports it is given; the viewer shows
' the report's title, parameter values and data rows in a grid; PrintToPrinter writes the rows to
' standard output.
Namespace CrystalDecisions.Shared

    Public Interface IParameterField
        ReadOnly Property Name As String
        ReadOnly Property Value As Object
    End Interface

    Public Class ParameterField
        Implements IParameterField
        Private ReadOnly _Name As String
        Friend _Value As Object

        Friend Sub New(ByVal Name As String, ByVal Value As Object)
            _Name = Name
            _Value = Value
        End Sub

        Public ReadOnly Property Name As String Implements IParameterField.Name
            Get
                Return _Name
            End Get
        End Property

        Public ReadOnly Property Value As Object Implements IParameterField.Value
            Get
                Return _Value
            End Get
        End Property
    End Class

    Public Class PageMargins
        Public topMargin As Integer
        Public leftMargin As Integer
        Public bottomMargin As Integer
        Public rightMargin As Integer
    End Class

    Public Class RequestContext
    End Class

    Public Class ExportOptions
    End Class

    Public Enum OpenReportMethod
        OpenReportByDefault = 0
        OpenReportByTempCopy = 1
    End Enum
End Namespace

Namespace CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(48)
    End Class
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class Section
        Public ReadOnly Property Name As String
        Friend Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub
    End Class

    Public Class ReportDefinition
        Private ReadOnly _Sections As New List(Of Section)
        ''' <summary>
        ''' Any index gives a section here, made on demand and named Section1, Section2 and so on; a
        ''' real report has only the sections its layout defines.
        ''' </summary>
        Public ReadOnly Property Sections(ByVal Index As Integer) As Section
            Get
                While _Sections.Count <= Index
                    _Sections.Add(New Section("Section" & (_Sections.Count + 1)))
                End While
                Return _Sections(Index)
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Public ReadOnly ParameterFields As New List(Of CrystalDecisions.Shared.IParameterField)
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = ""
        Public Property PageMargins As New CrystalDecisions.Shared.PageMargins

        Public Sub ApplyPageMargins(ByVal Margins As CrystalDecisions.Shared.PageMargins)
            PageMargins = Margins
        End Sub
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _Cargado As Boolean
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public ReadOnly Property Subreports As New List(Of ReportDocument)
        Public Property Name As String = ""
        Public Property FileName As String = ""
        ''' <summary>The data the report was given (a table, or the first table of a data set).</summary>
        Public ReadOnly Property Datos As DataTable

        Public Overridable Property ResourceName As String = ""
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String = ""

        Public Overridable ReadOnly Property IsLoaded As Boolean
            Get
                Return _Cargado
            End Get
        End Property

        Public Sub Load(ByVal filename As String, Optional ByVal openMethod As CrystalDecisions.Shared.OpenReportMethod = CrystalDecisions.Shared.OpenReportMethod.OpenReportByDefault)
            ' Crystal Reports opens and parses the .rpt, but this stub only checks that the file
            ' exists and records its path.
            If Not IO.File.Exists(filename) Then Throw New IO.FileNotFoundException("No se encontró el reporte", filename)
            Me.FileName = filename
            _Cargado = True
        End Sub

        Public Sub SetDataSource(ByVal dataSet As Object)
            If TypeOf dataSet Is DataSet Then
                ' Only the first table of a data set is kept, where Crystal Reports binds every
                ' table.
                _Datos = If(CType(dataSet, DataSet).Tables.Count > 0, CType(dataSet, DataSet).Tables(0), Nothing)
            ElseIf TypeOf dataSet Is DataView Then
                _Datos = CType(dataSet, DataView).ToTable
            Else
                _Datos = CType(dataSet, DataTable)
            End If
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            For Each Campo As CrystalDecisions.Shared.ParameterField In DataDefinition.ParameterFields
                If String.Equals(Campo.Name, name, StringComparison.OrdinalIgnoreCase) Then
                    Campo._Value = val
                    Return
                End If
            Next
            ' A name the report does not have is added here as a new parameter, where Crystal
            ' Reports throws for an unknown parameter name.
            DataDefinition.ParameterFields.Add(New CrystalDecisions.Shared.ParameterField(name, val))
        End Sub

        ''' <summary>
        ''' Logon details are ignored, and the stub opens no database.
        ''' </summary>
        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String, Optional ByVal server As String = Nothing, Optional ByVal database As String = Nothing)
        End Sub

        Public Sub VerifyDatabase()
        End Sub

        ''' <summary>Writes the report's parameters and rows to standard output.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            ' Rows go to standard output, not a printer. Collation and the page range are ignored,
            ' and a copy count below one still gives one copy.
            For Copia As Integer = 1 To Math.Max(nCopies, 1)
                For Each Campo As CrystalDecisions.Shared.IParameterField In DataDefinition.ParameterFields
                    Console.WriteLine(Campo.Name & ": " & Convert.ToString(Campo.Value))
                Next
                If Datos Is Nothing Then Continue For
                Dim Encabezados As New List(Of String)
                For Each Columna As DataColumn In Datos.Columns
                    Encabezados.Add(Columna.ColumnName)
                Next
                Console.WriteLine(String.Join(vbTab, Encabezados))
                For Each Fila As DataRow In Datos.Rows
                    Console.WriteLine(String.Join(vbTab, Array.ConvertAll(Fila.ItemArray, Function(v) Convert.ToString(v))))
                Next
            Next
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overrides ReadOnly Property IsLoaded As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>Shows the report's title, its parameter values and its data rows in a grid.</summary>
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private _ReportSource As Object
        Private ReadOnly _Titulo As New System.Windows.Forms.Label With {.Dock = System.Windows.Forms.DockStyle.Top, .Height = 24}
        Private ReadOnly _Parametros As New System.Windows.Forms.Label With {.Dock = System.Windows.Forms.DockStyle.Top, .AutoSize = True}
        Private ReadOnly _Grid As New System.Windows.Forms.DataGridView With {.Dock = System.Windows.Forms.DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Property ActiveViewIndex As Integer
        Public Property ShowRefreshButton As Boolean = True

        Public Sub New()
            Controls.Add(_Grid)
            Controls.Add(_Parametros)
            Controls.Add(_Titulo)
        End Sub

        Public Property ReportSource As Object
            Get
                Return _ReportSource
            End Get
            Set(value As Object)
                _ReportSource = value
                Dim Reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If Reporte Is Nothing Then Return
                _Titulo.Text = If(Reporte.ResourceName <> "", Reporte.ResourceName, Reporte.FileName)
                Dim Lineas As New List(Of String)
                For Each Campo As CrystalDecisions.Shared.IParameterField In Reporte.DataDefinition.ParameterFields
                    Lineas.Add(Campo.Name & ": " & Convert.ToString(Campo.Value))
                Next
                _Parametros.Text = String.Join(vbNewLine, Lineas)
                _Grid.DataSource = Reporte.Datos
            End Set
        End Property
    End Class
End Namespace
