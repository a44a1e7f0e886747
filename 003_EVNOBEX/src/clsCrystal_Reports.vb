Imports System.Windows.Forms
Imports System.Array
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
''' <summary>
''' Prepara el motor de Crystal Reports al inicio, para que el primer reporte no espere su carga.
''' </summary>
Public Class clsCrystal_Reports

    ''' <summary>
    ''' Carga un reporte vacio con el titulo "INICIALIZAR": se configuran los datos y no se muestra nada.
    ''' Corre en su propio hilo (mdlFunciones._Configurar_Reportes); un error aqui no detiene el sistema.
    ''' </summary>
    Public Sub _Configuracion_Reportes()
        Try
            Dim _Tabla As New DataTable
            Dim _Reporte As New ReportDocument
            Dim _Data_Table As New NorveLor.Data_Table

            _Reporte.SetDatabaseLogon("sa", _Base_Datos_Password, _Servidor, _Base_Datos)
            _Data_Table._Imprimir_A_CrystalReports(_Tabla, _Reporte, "INICIALIZAR", NorveLor.Data_Table.enumImprimir.Pantalla)

            _Reporte.Dispose()
            _Reporte = Nothing
            _Tabla.Dispose()
            _Tabla = Nothing
            _Data_Table = Nothing
        Catch ex As Exception
        End Try
    End Sub

End Class
