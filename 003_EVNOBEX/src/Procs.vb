' Runs a SQL text command or stored procedure and loads its result rows into a DataTable the
' caller passes in. Parameters arrive as an array of name/value pairs in strucParametros. Errors
' are not thrown to the caller: the outcome goes into the _Exito, _Mensaje_Error and
' _No_Registros_Afectados properties, which callers read after each call. On failure, any
' transaction attached to the command is rolled back.
Option Strict Off
Option Explicit On
Imports System.Data
Imports System.Data.SqlClient

Public Class Procs
    Public Structure strucParametros
        Dim Nombre As String
        Dim Valor As Object
        Public Sub Agregar_Parametros(ByVal _Nombre As String, ByVal _Valor As Object)
            Nombre = _Nombre
            Valor = _Valor
        End Sub
    End Structure

    Dim vMensaje_Error As String = ""
    Dim vNo_Registros_Afectados As Integer = 0
    Dim vExito As enumExito
    Public Enum enumExito
        _Error = -1
        _Ok = 1
        _Ok_Ref_Afec_Dist = 2
    End Enum
    Public Property _Mensaje_Error() As String
    Public Property _No_Registros_Afectados() As Integer
    Public Property _Exito() As enumExito

    Public Sub _Obtener_Datos2(ByRef _Rs_Datos As DataTable, _
                               ByRef _Conexion As SqlConnection, _
                               ByVal _Procedimiento As String, _
                               Optional ByVal _Parametros() As strucParametros = Nothing, _
                               Optional ByVal _Es_Procedimiento As Boolean = True, _
                               Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing)
        Dim _Da As New SqlDataAdapter
        Dim _Cmd As New SqlCommand
        Try
            If Not IsNothing(_Parametros) Then
                For I As Integer = 0 To _Parametros.Length - 1
                    ' Each pair becomes a SqlParameter matched by name. When the array is Nothing,
                    ' the command runs with no parameters.
                    _Cmd.Parameters.Add(New SqlParameter(_Parametros(I).Nombre, _Parametros(I).Valor))
                Next
            End If
            _Cmd.Connection = _Conexion
            _Cmd.CommandText = _Procedimiento
            If _Es_Procedimiento Then
                _Cmd.CommandType = CommandType.StoredProcedure
            Else
                _Cmd.CommandType = CommandType.Text
            End If
            _Cmd.Transaction = _Transaccion_Segura
            _Da.SelectCommand = _Cmd

            ' The ByRef table is replaced with a new empty one, so rows in the table passed in are
            ' not kept.
            _Rs_Datos = Nothing
            _Rs_Datos = New DataTable
            _Da.Fill(_Rs_Datos)
            ' Holds the number of rows loaded, not rows changed: a query returning 5 rows gives 5.
            _No_Registros_Afectados = _Rs_Datos.Rows.Count
            _Da.Dispose()
            _Da = Nothing
            _Cmd.Dispose()
            _Cmd = Nothing

            _Exito = enumExito._Ok
        Catch ex As Exception
            _Exito = enumExito._Error
            _Mensaje_Error = ex.Message
            ' Rollback runs only when a transaction was attached. The caller's ByRef transaction
            ' is then set to Nothing.
            If Not IsNothing(_Cmd.Transaction) Then
                _Cmd.Transaction.Rollback()
                _Transaccion_Segura = Nothing
            End If
            _Da.Dispose()
            _Da = Nothing
            _Cmd.Dispose()
            _Cmd = Nothing
        End Try
    End Sub

End Class
