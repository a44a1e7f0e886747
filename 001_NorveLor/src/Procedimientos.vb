' Wraps ADO.NET calls against SQL Server: it fills a DataTable from a query or stored procedure,
' runs non-query commands once or once per row of a detail table, and reads the next folio value.
' Each method builds its own SqlCommand on the caller's connection and optional transaction. It
' catches every exception inside and reports the outcome through the shared instance state read by
' _Exito, _Mensaje_Error and _No_Registros_Afectados. Callers therefore check _Exito after each
' call. On failure the transaction they passed may have been rolled back and their variable set to
' Nothing, so later calls in the same unit of work run without it unless a new transaction is
' started.
Imports System.Data.SqlClient
Imports System.Data


Public Class Procedimientos


#Region "Variables Publicas"

    ''' <summary>
    ''' A name/value pair that the methods taking _Parametros() turn into a SqlParameter, with
    ''' Nombre passed unchanged as the parameter name and Valor as its value.
    ''' </summary>
    Structure strucParametros
        Public Nombre As String
        Public Valor As Object
        ''' <summary>
        ''' Because this is a Structure, calling it on an array element fills that element in place,
        ''' while calling it on a copy leaves the array unchanged.
        ''' </summary>
        Public Sub Agregar_Parametros(ByVal _Nombre As String, ByVal _Valor As Object)
            Nombre = _Nombre
            Valor = _Valor
        End Sub
    End Structure

    ''' <summary>
    ''' Every method of this class stores only _Error (-1) or _Ok (1) in _Exito; nothing here ever
    ''' sets _Ok_Ref_Afec_Dist (2).
    ''' </summary>
    Enum enumExito
        _Error = -1
        _Ok = 1
        _Ok_Ref_Afec_Dist = 2
        ' Other names the program gives the same results.
        Fracaso = _Error
        Malo = _Error
        Duplicado = _Error
        Ninguno = _Ok
    End Enum

    ' Older names of enumExito that the program still compares _Exito with. Each member is the
    ' enumExito value it stands for.
    Enum enum_Exito
        Fallo = enumExito._Error
    End Enum
    Enum enmExito
        [Error] = enumExito._Error
    End Enum
    Enum enums_Errores
        Hay_Errores = enumExito._Error
    End Enum
    Enum enumResultado
        [Error] = enumExito._Error
        _Error = enumExito._Error
        ocurrio_un_error = enumExito._Error
    End Enum
    Enum enumRegresa
        Fracaso = enumExito._Error
    End Enum
    Enum _Codigo_Error
        Falso = enumExito._Error
    End Enum
    Enum enum_Error
        ''' <summary>
        ''' Sin_Error is the only alias among these older enums that equals _Ok (1); every other
        ''' member equals _Error (-1).
        ''' </summary>
        Sin_Error = enumExito._Ok
    End Enum
    Enum Exito
        Err = enumExito._Error
    End Enum
    Class clsError
        Enum ErrorTipo
            Row_No_Encontrado = enumExito._Error
        End Enum
    End Class
    ''' <summary>
    ''' Equal to -1, so comparing _Exito with it is the same as comparing with enumExito._Error.
    ''' </summary>
    Public Const Error_SQL As enumExito = enumExito._Error

#End Region

#Region "Variables Privadas"

    ''' <summary>
    ''' Written only on failure and never cleared on success, so after a successful call it still
    ''' holds the text of an earlier failure; read it only when _Exito is _Error.
    ''' </summary>
    Dim vMensaje_Error As String = ""
    ''' <summary>
    ''' Holds the row count for reads and the affected-row count for non-queries. The read and
    ''' single non-query methods leave it unchanged on failure, while the detail methods reset it to
    ''' 0 first.
    ''' </summary>
    Dim vNo_Registros_Afectados As Integer = 0
    ''' <summary>
    ''' Before any call this holds 0, which matches no enumExito member, so it equals neither _Ok
    ''' nor _Error.
    ''' </summary>
    Dim vExito As enumExito

#End Region

#Region "Propiedades publicas"
    Property _Mensaje_Error() As String
        Get
            Return vMensaje_Error
        End Get
        Set(ByVal vData As String)
            vMensaje_Error = vData
        End Set
    End Property

    Property _No_Registros_Afectados() As Integer
        Get
            Return vNo_Registros_Afectados
        End Get
        Set(ByVal vData As Integer)
            vNo_Registros_Afectados = vData
        End Set
    End Property
    Property _Exito() As enumExito
        Get
            Return vExito
        End Get
        Set(ByVal vData As enumExito)
            vExito = vData
        End Set
    End Property
#End Region

    ''' <exclude/>
    Sub _Obtener_Datos(ByRef _Rs_Datos As DataTable, ByRef _Conexion As SqlConnection, ByVal _Procedimiento As String, _
        Optional ByVal _Parametros() As strucParametros = Nothing, _
        Optional ByVal _Es_Procedimiento As Boolean = True, _
        Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing)

        ' Runs a SELECT-style command and replaces the caller's table with its result, using each
        ' strucParametros entry as one parameter. If _Parametros is Nothing, or an empty array
        ' where the loop runs from 0 to -1, the command has no parameters.
        Dim Adaptador_Datos As New SqlDataAdapter
        Dim Comando_SQL As New SqlCommand
        Dim Contador As Integer
        Try
            If Not IsNothing(_Parametros) Then
                For Contador = 0 To _Parametros.Length - 1
                    Comando_SQL.Parameters.Add(New SqlParameter(_Parametros(Contador).Nombre, _Parametros(Contador).Valor))
                Next
            End If
            Comando_SQL.Connection = _Conexion
            Comando_SQL.CommandText = _Procedimiento
            ' True treats _Procedimiento as a stored procedure name; False sends it as SQL text
            ' exactly as given.
            If _Es_Procedimiento Then
                Comando_SQL.CommandType = CommandType.StoredProcedure
            Else
                Comando_SQL.CommandType = CommandType.Text
            End If
            ' Nothing runs the command outside any transaction; if the connection has a pending
            ' local transaction, SqlClient then refuses to execute the command.
            Comando_SQL.Transaction = _Transaccion_Segura
            Adaptador_Datos.SelectCommand = Comando_SQL
            _Rs_Datos = Nothing 'Libera el espacio del data table
            ' A fresh table is created, so columns or rows of the caller's previous table are not
            ' kept; Fill builds the columns from the result's schema.
            _Rs_Datos = New DataTable
            ' Fill opens and then closes the connection if it was closed, and leaves an open
            ' connection open; only the first result set goes into the table.
            Adaptador_Datos.Fill(_Rs_Datos)
            Adaptador_Datos.Dispose()
            Adaptador_Datos = Nothing
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
            vExito = enumExito._Ok
            ' For example, a query returning 3 rows leaves 3 here.
            vNo_Registros_Afectados = _Rs_Datos.Rows.Count
        Catch ex As Exception
            ' If the failure happened during Fill, the caller's variable already points at the
            ' new, partly filled table; a failure before that point leaves the caller's old table
            ' in place.
            vExito = enumExito._Error
            vMensaje_Error = ex.Message
            ' This rolls back the caller's whole transaction, including work done before this
            ' read, and sets the caller's variable to Nothing.
            If Not IsNothing(Comando_SQL.Transaction) Then
                Comando_SQL.Transaction.Rollback()
                _Transaccion_Segura = Nothing
            End If
            Adaptador_Datos.Dispose()
            Adaptador_Datos = Nothing
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        End Try
    End Sub

    ''' <exclude/>
    Sub _Obtener_Datos(ByRef _Rs_Datos As DataTable, ByRef _Conexion As SqlConnection, ByVal _Procedimiento As String, _
        ByVal _Dato As String, ByVal _Valor As Object, _
        Optional ByVal _Es_Procedimiento As Boolean = True, _
        Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing)

        ' Shortcut for a command with exactly one parameter, e.g. name "@Id" with value 5;
        ' otherwise it fills the table, records counts and rolls back exactly as the array
        ' overload does.
        Dim Adaptador_Datos As New SqlDataAdapter
        Dim Comando_SQL As New SqlCommand
        Try
            Comando_SQL.Parameters.Add(New SqlParameter(_Dato, _Valor))
            Comando_SQL.Connection = _Conexion
            Comando_SQL.CommandText = _Procedimiento
            If _Es_Procedimiento Then
                Comando_SQL.CommandType = CommandType.StoredProcedure
            Else
                Comando_SQL.CommandType = CommandType.Text
            End If
            Comando_SQL.Transaction = _Transaccion_Segura
            Adaptador_Datos.SelectCommand = Comando_SQL
            _Rs_Datos = Nothing 'Libera el espacio del data table
            _Rs_Datos = New DataTable
            Adaptador_Datos.Fill(_Rs_Datos)
            Adaptador_Datos.Dispose()
            Adaptador_Datos = Nothing
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
            vExito = enumExito._Ok
            vNo_Registros_Afectados = _Rs_Datos.Rows.Count
        Catch ex As Exception
            vExito = enumExito._Error
            vMensaje_Error = ex.Message
            ' The rollback depends on the command's transaction, so an exception while adding the
            ' parameter, before the transaction is assigned, leaves the caller's transaction
            ' untouched.
            If Not IsNothing(Comando_SQL.Transaction) Then
                Comando_SQL.Transaction.Rollback()
                _Transaccion_Segura = Nothing
            End If
            Adaptador_Datos.Dispose()
            Adaptador_Datos = Nothing
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        End Try

    End Sub

    ''' <exclude/>
    Sub _Actualizar_Datos(ByRef _Conexion As SqlConnection, ByVal _Procedimiento As String, _
        Optional ByVal _Parametros() As strucParametros = Nothing, _
        Optional ByVal _Es_Procedimiento As Boolean = True, _
        Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing)

        ' Executes a command that returns no rows. Unlike Fill, ExecuteNonQuery requires _Conexion
        ' to be open already.
        Dim Comando_SQL As New SqlCommand
        Dim Contador As Integer
        Try
            If Not IsNothing(_Parametros) Then
                For Contador = 0 To _Parametros.Length - 1
                    Comando_SQL.Parameters.Add(New SqlParameter(_Parametros(Contador).Nombre, _Parametros(Contador).Valor))
                Next
            End If
            Comando_SQL.Connection = _Conexion
            Comando_SQL.CommandText = _Procedimiento
            If _Es_Procedimiento Then
                Comando_SQL.CommandType = CommandType.StoredProcedure
            Else
                Comando_SQL.CommandType = CommandType.Text
            End If
            Comando_SQL.Transaction = _Transaccion_Segura
            ' The count is whatever ExecuteNonQuery reports, which is -1 when the command reports
            ' no row counts. _Exito is _Ok regardless, e.g. an UPDATE matching no rows gives _Ok
            ' with 0.
            vNo_Registros_Afectados = Comando_SQL.ExecuteNonQuery
            vExito = enumExito._Ok
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        Catch ex As Exception
            vExito = enumExito._Error
            vMensaje_Error = ex.Message
            ' Here the check uses the parameter itself, so the caller's transaction is rolled back
            ' even when the failure occurred while adding parameters, before the command held it.
            If Not IsNothing(_Transaccion_Segura) Then
                _Transaccion_Segura.Rollback()
                _Transaccion_Segura = Nothing
            End If
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        End Try
    End Sub

    ''' <exclude/>
    Sub _Actualizar_Datos(ByRef _Conexion As SqlConnection, ByVal _Procedimiento As String, _
        ByVal _Dato As String, ByVal _Valor As Object, _
        Optional ByVal _Es_Procedimiento As Boolean = True, _
        Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing)

        ' Single-parameter form of the non-query call, with the same outcome and rollback rules as
        ' the array form.
        Dim Comando_SQL As New SqlCommand
        Try
            Comando_SQL.Parameters.Add(New SqlParameter(_Dato, _Valor))
            Comando_SQL.Connection = _Conexion
            Comando_SQL.CommandText = _Procedimiento
            If _Es_Procedimiento Then
                Comando_SQL.CommandType = CommandType.StoredProcedure
            Else
                Comando_SQL.CommandType = CommandType.Text
            End If
            Comando_SQL.Transaction = _Transaccion_Segura
            vNo_Registros_Afectados = Comando_SQL.ExecuteNonQuery
            vExito = enumExito._Ok
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        Catch ex As Exception
            vExito = enumExito._Error
            vMensaje_Error = ex.Message
            If Not IsNothing(_Transaccion_Segura) Then
                _Transaccion_Segura.Rollback()
                _Transaccion_Segura = Nothing
            End If
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        End Try
    End Sub

    ''' <exclude/>
    Sub _Actualizar_Datos_Detalle(ByRef _Rs_Detalle As DataTable, ByRef _Conexion As SqlConnection, ByVal _Procedimiento As String, _
         Optional ByVal _Es_Procedimiento As Boolean = True, _
         Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing)

        ' Runs one command once per row of _Rs_Detalle, binding each column as "@" plus its column
        ' name; for columns Clave and Cantidad the call passes @Clave and @Cantidad. Column names
        ' must therefore match the command's parameter names.
        Dim Contador As Integer, Contador_Registros As Integer
        Dim Comando_SQL As New SqlCommand
        ' Reset so that the sum below counts only this call's rows.
        vNo_Registros_Afectados = 0
        Try
            '*********************************
            Comando_SQL.Connection = _Conexion
            Comando_SQL.CommandText = _Procedimiento
            If _Es_Procedimiento Then
                Comando_SQL.CommandType = CommandType.StoredProcedure
            Else
                Comando_SQL.CommandType = CommandType.Text
            End If
            Comando_SQL.Transaction = _Transaccion_Segura
            '*********************************
            For Contador_Registros = 0 To _Rs_Detalle.Rows.Count - 1
                ' The same command object is reused for every row, so the previous row's
                ' parameters are removed first.
                Comando_SQL.Parameters.Clear()
                For Contador = 0 To _Rs_Detalle.Columns.Count - 1
                    ' A DBNull cell is sent as SQL NULL. Rows.Count includes rows marked Deleted,
                    ' and reading such a row's Item throws, which lands in the Catch.
                    Comando_SQL.Parameters.Add(New SqlParameter("@" & _Rs_Detalle.Columns(Contador).ColumnName, _Rs_Detalle.Rows(Contador_Registros).Item(Contador)))
                Next
                vNo_Registros_Afectados += Comando_SQL.ExecuteNonQuery
            Next
            ' Success needs at least one affected row per table row. With 3 rows each affecting 1,
            ' the sum is 3 and the call succeeds; triggers giving 5 also succeed. One row
            ' affecting nothing gives 2 < 3, which is an error. Three -1 results give -3, also an
            ' error. An empty table gives 0 = 0, which is _Ok without executing anything.
            If vNo_Registros_Afectados = _Rs_Detalle.Rows.Count Then
                vExito = enumExito._Ok
            ElseIf vNo_Registros_Afectados > _Rs_Detalle.Rows.Count Then
                vExito = enumExito._Ok
            Else
                vExito = enumExito._Error
                vMensaje_Error = "El número de registros afectados en menor al número de filas capturadas" _
                & vbCrLf & vbCrLf _
                & "Registros capturados= " & _Rs_Detalle.Rows.Count _
                & "Registros Afectados= " & vNo_Registros_Afectados
                ' Without a transaction, rows written before the shortfall was detected stay
                ' written.
                If Not IsNothing(_Transaccion_Segura) Then
                    _Transaccion_Segura.Rollback()
                    _Transaccion_Segura = Nothing
                End If
            End If

            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        Catch ex As Exception
            vExito = enumExito._Error
            vMensaje_Error = ex.Message
            If Not IsNothing(_Transaccion_Segura) Then
                _Transaccion_Segura.Rollback()
                _Transaccion_Segura = Nothing
            End If
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        End Try

    End Sub

    ''' <exclude/>
    Sub _Actualizar_Datos_Detalle(ByRef _Rs_Detalle As DataTable, ByVal _Campo_ID As String, ByVal _Valor_ID As String, ByRef _Conexion As SqlConnection, ByVal _Procedimiento As String, _
         Optional ByVal _Es_Procedimiento As Boolean = True, _
         Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing)

        ' Like the other overload, but column 0 of the table is ignored and "@" plus _Campo_ID is
        ' bound to _Valor_ID in every row. For example, with _Campo_ID "Folio" and _Valor_ID "15",
        ' each row sends @Folio = "15" plus its remaining columns.
        Dim Contador As Integer, Contador_Registros As Integer
        Dim Comando_SQL As New SqlCommand
        vNo_Registros_Afectados = 0
        Try
            '*********************************
            Comando_SQL.Connection = _Conexion
            Comando_SQL.CommandText = _Procedimiento
            If _Es_Procedimiento Then
                Comando_SQL.CommandType = CommandType.StoredProcedure
            Else
                Comando_SQL.CommandType = CommandType.Text
            End If
            Comando_SQL.Transaction = _Transaccion_Segura
            '*********************************
            For Contador_Registros = 0 To _Rs_Detalle.Rows.Count - 1
                Comando_SQL.Parameters.Clear()
                ' _Valor_ID is a String, so the parameter's type is inferred as a string and any
                ' conversion to the column type happens on the server.
                Comando_SQL.Parameters.Add(New SqlParameter("@" & _Campo_ID, _Valor_ID))
                ' Starting at 1 skips column 0, whose place is taken by the _Campo_ID parameter
                ' above.
                For Contador = 1 To _Rs_Detalle.Columns.Count - 1
                    Comando_SQL.Parameters.Add(New SqlParameter("@" & _Rs_Detalle.Columns(Contador).ColumnName, _Rs_Detalle.Rows(Contador_Registros).Item(Contador)))
                Next
                vNo_Registros_Afectados += Comando_SQL.ExecuteNonQuery
            Next
            ' Same threshold as the other overload: the summed affected rows must reach the
            ' table's row count.
            If vNo_Registros_Afectados = _Rs_Detalle.Rows.Count Then
                vExito = enumExito._Ok
            ElseIf vNo_Registros_Afectados > _Rs_Detalle.Rows.Count Then
                vExito = enumExito._Ok
            Else
                vExito = enumExito._Error
                vMensaje_Error = "El número de registros afectados en menor al número de filas capturadas" _
                & vbCrLf & vbCrLf _
                & "Registros capturados= " & _Rs_Detalle.Rows.Count _
                & "Registros Afectados= " & vNo_Registros_Afectados
                If Not IsNothing(_Transaccion_Segura) Then
                    _Transaccion_Segura.Rollback()
                    _Transaccion_Segura = Nothing
                End If
            End If

            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        Catch ex As Exception
            vExito = enumExito._Error
            vMensaje_Error = ex.Message
            If Not IsNothing(_Transaccion_Segura) Then
                _Transaccion_Segura.Rollback()
                _Transaccion_Segura = Nothing
            End If
            Comando_SQL.Dispose()
            Comando_SQL = Nothing
        End Try

    End Sub

    ''' <exclude/>
    Function _Obtener_Folio_Siguiente(ByRef _Conexion As SqlConnection, ByVal _Procedimiento As String, _
        Optional ByVal _Parametros() As strucParametros = Nothing, _
        Optional ByVal _Es_Procedimiento As Boolean = True, _
        Optional ByRef _Transaccion_Segura As SqlTransaction = Nothing, _
        Optional ByVal _Mask As String = "") As String

        ' Runs a command expecting at most one row with a Folio_Siguiente column and returns it as
        ' a string. With mask "00000" a value of 42 becomes "00042", and with no mask it becomes
        ' "42". No row or a NULL value gives "1", or Format(1, mask).
        Dim _Folio As String = ""
        Dim _Rs_Temporal As New DataTable
        Dim _Adaptador_Datos As New SqlDataAdapter
        Dim _Comando_SQL As New SqlCommand
        Dim _Contador As Integer
        Try
            If Not IsNothing(_Parametros) Then
                For _Contador = 0 To _Parametros.Length - 1
                    _Comando_SQL.Parameters.Add(New SqlParameter(_Parametros(_Contador).Nombre, _Parametros(_Contador).Valor))
                Next
            End If
            _Comando_SQL.Connection = _Conexion
            _Comando_SQL.CommandText = _Procedimiento
            If _Es_Procedimiento Then
                _Comando_SQL.CommandType = CommandType.StoredProcedure
            Else
                _Comando_SQL.CommandType = CommandType.Text
            End If
            _Comando_SQL.Transaction = _Transaccion_Segura
            _Adaptador_Datos.SelectCommand = _Comando_SQL

            _Rs_Temporal = Nothing 'Libera el espacio del data table
            _Rs_Temporal = New DataTable
            _Adaptador_Datos.Fill(_Rs_Temporal)
            ' An empty result is treated the same as a NULL Folio_Siguiente, so the first folio of
            ' an empty set is 1.
            If _Rs_Temporal.Rows.Count = 0 Then
                If _Mask = "" Then
                    _Folio = "1"
                Else
                    _Folio = Format(1, _Mask)
                End If
            ElseIf _Rs_Temporal.Rows.Count > 1 Then
                ' When there is more than one row, the function returns "" with _Exito set to
                ' _Error.
                MsgBox("No se pudo obtener un Folio único", vbCritical, "Obtener Folio siguiente")
                ' The message box appears before the throw. This method's own Catch takes the
                ' exception, rolls back the caller's transaction and sets the caller's variable to
                ' Nothing.
                Throw New Exception("No se pudo obtener un Folio único")
            ElseIf _Rs_Temporal.Rows(0).IsNull("Folio_Siguiente") Then
                If _Mask = "" Then
                    _Folio = "1"
                Else
                    _Folio = Format(1, _Mask)
                End If
            Else
                If _Mask = "" Then
                    _Folio = _Rs_Temporal.Rows(0).Item("Folio_Siguiente").ToString
                Else
                    ' Val reads the value as a number before formatting, so the mask controls
                    ' padding, e.g. 7 with "000" gives "007".
                    _Folio = Format(Val(_Rs_Temporal.Rows(0).Item("Folio_Siguiente")), _Mask)
                End If
            End If
            _Adaptador_Datos.Dispose()
            _Adaptador_Datos = Nothing
            _Comando_SQL.Dispose()
            _Comando_SQL = Nothing
            vExito = enumExito._Ok
            ' On success this is the number of rows read, which here can only be 0 or 1.
            vNo_Registros_Afectados = _Rs_Temporal.Rows.Count
            Return _Folio
        Catch ex As Exception
            vExito = enumExito._Error
            vMensaje_Error = ex.Message
            ' As in _Obtener_Datos, the rollback happens only if the exception came after the
            ' transaction was given to the command.
            If Not IsNothing(_Comando_SQL.Transaction) Then
                _Comando_SQL.Transaction.Rollback()
                _Transaccion_Segura = Nothing
            End If
            _Adaptador_Datos.Dispose()
            _Adaptador_Datos = Nothing
            _Comando_SQL.Dispose()
            _Comando_SQL = Nothing
            ' Every assignment to _Folio is the last step of its branch, so a failure returns the
            ' initial "".
            Return _Folio
        End Try

    End Function

End Class

' Names of the failure value that the program reaches through Imports NorveLor.
Public Enum clsErrCode
    ex_error = Procedimientos.enumExito._Error
End Enum
''' <summary>
''' Like clsErrCode, each of these single-member enums holds only -1, so it matches _Exito only
''' after a failed call.
''' </summary>
Public Enum enumEstatus
    ConErrores = Procedimientos.enumExito._Error
End Enum
Public Enum Resultado
    [Error] = Procedimientos.enumExito._Error
End Enum
Public Enum Linkers
    [Error] = Procedimientos.enumExito._Error
End Enum
