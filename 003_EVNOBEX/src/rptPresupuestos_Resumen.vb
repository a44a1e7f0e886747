'''<summary>
'''rptPresupuestos_Resumen: the printed budget summary of frmPresupuestos_Resumen (its rows as
'''shown, the grouping as Subtitulo_01 and the funding sources of project control as Fuentes).
'''Written for cmdImprimir, in the shape of the other report classes.
'''</summary>
Public Class rptPresupuestos_Resumen
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "rptPresupuestos_Resumen.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "EVNOBEX.rptPresupuestos_Resumen.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
End Class
