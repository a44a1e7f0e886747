Option Strict Off
Option Explicit On

'''<summary>
'''rptCat_Usuarios.
'''</summary>
Public Class rptCat_Usuarios
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Name of the embedded layout file. It must match the .rpt in this project. The empty setter
    ''' stops callers from pointing the report at another layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "rptCat_Usuarios.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Always true; assignments are ignored.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Manifest name used to find the layout in the assembly: namespace EVNOBEX plus the file name.
    ''' If either the namespace or the .rpt is renamed without updating this string, the layout is
    ''' not found.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EVNOBEX.rptCat_Usuarios.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
End Class
