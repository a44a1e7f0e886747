Imports JaltaRix
Imports NorveLor
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

#Region "Identificación"


#End Region

End Class
