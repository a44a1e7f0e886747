Imports System.Windows.Forms
Imports System.Array
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
''' <summary>
''' Empty class with no members to call.
''' </summary>
Public Class clsCrystal_Reports

End Class
