' Part of the SQL Server stand-in: one client connection, with its own MariaDB connection.
Imports System.Text.RegularExpressions
Imports System.Threading.Tasks

Public Class Sesion

    Private ReadOnly Cliente As TcpClient
    Private ReadOnly Red As NetworkStream
    Private ReadOnly Spid As Integer
    Private Tamano_Paquete As Integer = 4096
    Private Db As MySqlConnection
    Private Usuario As String = ""
    Private Transaccion As Long = 0
    Private Contador_Transacciones As Long = 0

    Sub New(ByVal _Cliente As TcpClient, ByVal _Spid As Integer)
        Cliente = _Cliente
        Cliente.NoDelay = True
        Red = Cliente.GetStream()
        Spid = _Spid
    End Sub

#Region "Packets"

    Private Sub Leer_Exacto(ByVal b As Byte(), ByVal n As Integer)
        Dim Leidos As Integer = 0
        While Leidos < n
            Dim k As Integer = Red.Read(b, Leidos, n - Leidos)
            If k <= 0 Then Throw New EndOfStreamException
            Leidos += k
        End While
    End Sub

    ''' <summary>Reads one whole message (all its packets); returns its type and the first packet's status.</summary>
    Private Function Leer_Mensaje(ByRef Tipo As Integer, ByRef Estado As Integer) As Byte()
        Dim Datos As New MemoryStream
        Dim Encabezado(7) As Byte
        Dim Primero As Boolean = True
        Do
            Leer_Exacto(Encabezado, 8)
            Dim Largo As Integer = (CInt(Encabezado(2)) << 8) Or Encabezado(3)
            Dim Cuerpo(Largo - 9) As Byte
            If Largo > 8 Then Leer_Exacto(Cuerpo, Largo - 8)
            If Primero Then Tipo = Encabezado(0) : Estado = Encabezado(1) : Primero = False
            If Largo > 8 Then Datos.Write(Cuerpo, 0, Largo - 8)
            If (Encabezado(1) And 1) = 1 Then Exit Do
        Loop
        Return Datos.ToArray
    End Function

    Private Sub Enviar(ByVal Tipo As Integer, ByVal Datos As Byte())
        Dim Maximo As Integer = Tamano_Paquete - 8
        Dim Desde As Integer = 0
        Dim Id As Integer = 1
        Do
            Dim n As Integer = Math.Min(Maximo, Datos.Length - Desde)
            Dim Ultimo As Boolean = (Desde + n >= Datos.Length)
            Dim p(n + 7) As Byte
            p(0) = CByte(Tipo)
            p(1) = CByte(If(Ultimo, 1, 0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And &HFF)
            p(4) = CByte((Spid >> 8) And &HFF) : p(5) = CByte(Spid And &HFF)
            p(6) = CByte(Id And &HFF) : p(7) = 0
            Array.Copy(Datos, Desde, p, 8, n)
            Red.Write(p, 0, p.Length)
            Desde += n
            Id += 1
            If Ultimo Then Exit Do
        Loop
    End Sub

#End Region

    Sub Atender()
        Try
            Do
                Dim Tipo As Integer, Estado As Integer
                Dim Datos As Byte() = Leer_Mensaje(Tipo, Estado)
                Dim w As New Escritor
                ' Reset flags are honoured only as far as Reiniciar goes. SQL Server's reset also
                ' clears session state such as temporary tables and SET options, but here the
                ' MariaDB session is kept as it is and at most an open transaction is rolled back.
                If (Estado And &H18) <> 0 AndAlso Db IsNot Nothing Then Reiniciar(w, (Estado And &H8) <> 0)
                Select Case Tipo
                    Case &H12
                        Enviar(4, Respuesta_Prelogin())
                        Continue Do
                    Case &H10
                        If Not Login(New Lector(Datos)) Then Exit Do
                        Continue Do
                    Case &H1
                        Atento(Sub() Lote(New Lector(Datos), w), w)
                    Case &H3
                        Atento(Sub() Rpc(New Lector(Datos), w), w)
                    Case &HE
                        Transaccion_Pedida(New Lector(Datos), w)
                    Case &H6
                        w.Done(&HFD, &H20, 0, 0)
                    Case Else
                        w.Error_Token(16, 16, "Tipo de mensaje TDS no soportado: 0x" & Hex(Tipo))
                        w.Done(&HFD, 2, 0, 0)
                End Select
                If Atencion Then
                    ' The client cancelled: what was written is dropped and the reply ends in DONE (attention).
                    Atencion = False
                    w = New Escritor
                    w.Done(&HFD, &H20, 0, 0)
                End If
                Enviar(4, w.ToArray)
            Loop
        Catch ex As EndOfStreamException
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("TDS session " & Spid & ": " & ex.ToString)
        Finally
            Try
                If Db IsNot Nothing Then Db.Dispose()
            Catch
            End Try
            Cliente.Close()
        End Try
    End Sub

    Private Atencion As Boolean
    Private Comando_Actual As MySqlCommand

    ''' <summary>Runs a request while watching the socket for an attention (cancel) packet, which cancels the running MariaDB query.</summary>
    Private Sub Atento(ByVal Pedido As Action, ByVal w As Escritor)
        Dim Trabajo As Task = Task.Run(Pedido)
        While Not Trabajo.Wait(50)
            If Not Atencion AndAlso Cliente.Available >= 8 Then
                Dim Tipo As Integer, Estado As Integer
                Leer_Mensaje(Tipo, Estado)
                If Tipo = 6 Then
                    Atencion = True
                    Try
                        Dim c As MySqlCommand = Comando_Actual
                        If c IsNot Nothing Then c.Cancel()
                    Catch
                    End Try
                End If
            End If
        End While
        If Trabajo.Exception IsNot Nothing Then Throw Trabajo.Exception.InnerException
    End Sub

    ''' <summary>RESETCONNECTION: a pooled connection is handed to a new user.</summary>
    Private Sub Reiniciar(ByVal w As Escritor, ByVal Con_Transaccion As Boolean)
        ' As in SQL Server, the isolation level is kept; an open transaction ends unless the client asked to keep it.
        If Con_Transaccion AndAlso Transaccion <> 0 Then
            Ejecutar_Sin_Resultados("ROLLBACK")
            Transaccion = 0
        End If
        w.EnvChange_Bytes(18, New Byte() {}, New Byte() {})
    End Sub

    Private Sub Ejecutar_Sin_Resultados(ByVal Sql As String)
        Using c As New MySqlCommand(Sql, Db)
            c.ExecuteNonQuery()
        End Using
    End Sub

#Region "PRELOGIN and LOGIN7"

    Private Function Respuesta_Prelogin() As Byte()
        ' VERSION, ENCRYPTION (0x02 not supported), INSTOPT, THREADID, MARS.
        Dim Opciones As Byte() = {0, 1, 2, 3, 4}
        Dim Valores As Byte()() = {
            New Byte() {11, 0, &HB, &HB8, 0, 0},
            New Byte() {2},
            New Byte() {0},
            BitConverter.GetBytes(Spid),
            New Byte() {0}}
        Dim w As New Escritor
        Dim Posicion As Integer = Opciones.Length * 5 + 1
        For i As Integer = 0 To Opciones.Length - 1
            w.Byte1(Opciones(i))
            w.Byte1(Posicion >> 8) : w.Byte1(Posicion And &HFF)
            w.Byte1(0) : w.Byte1(Valores(i).Length)
            Posicion += Valores(i).Length
        Next
        w.Byte1(&HFF)
        For Each v As Byte() In Valores
            w.Bytes(v)
        Next
        Return w.ToArray
    End Function

    Private Shared Function Texto_Login(ByVal d As Byte(), ByVal Pos_Offset As Integer) As String
        Dim Desde As Integer = BitConverter.ToUInt16(d, Pos_Offset)
        Dim Caracteres As Integer = BitConverter.ToUInt16(d, Pos_Offset + 2)
        Return Encoding.Unicode.GetString(d, Desde, Caracteres * 2)
    End Function

    Private Function Login(ByVal l As Lector) As Boolean
        Dim d As Byte() = l.Datos
        Dim Paquete As Integer = BitConverter.ToInt32(d, 8)
        Usuario = Texto_Login(d, 40)
        ' The password: each byte had its nibbles swapped and was XORed with 0xA5.
        Dim Desde As Integer = BitConverter.ToUInt16(d, 44)
        Dim Largo As Integer = BitConverter.ToUInt16(d, 46) * 2
        Dim Clave(Largo - 1) As Byte
        For i As Integer = 0 To Largo - 1
            Dim b As Integer = d(Desde + i) Xor &HA5
            Clave(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Dim Password As String = Encoding.Unicode.GetString(Clave)
        Dim Base As String = Texto_Login(d, 68)

        Dim w As New Escritor
        Try
            ' Credentials are checked by opening a MariaDB connection as the same user, not
            ' against SQL Server logins. A bad user or password gives error 18456, and an unknown
            ' database adds error 4060 before it.
            Dim Cadena As New MySqlConnectionStringBuilder
            Cadena.Server = Servidor_MariaDB
            Cadena.Port = CUInt(Puerto_MariaDB)
            Cadena.UserID = Usuario
            Cadena.Password = Password
            If Base <> "" Then Cadena.Database = Base
            Cadena.AllowUserVariables = True
            Cadena.ConvertZeroDateTime = True
            Cadena.GuidFormat = MySqlGuidFormat.None
            Cadena.CharacterSet = "utf8mb4"
            Cadena.DefaultCommandTimeout = 0
            Cadena.SslMode = MySqlSslMode.None
            Cadena.Pooling = False
            Db = New MySqlConnection(Cadena.ConnectionString)
            Db.Open()
        Catch ex As MySqlException
            If ex.ErrorCode = MySqlErrorCode.UnknownDatabase Then
                w.Error_Token(4060, 11, "No se puede abrir la base de datos """ & Base & """ solicitada por el inicio de sesión. Error de inicio de sesión.")
            ElseIf ex.ErrorCode <> MySqlErrorCode.AccessDenied Then
                Console.Error.WriteLine("TDS login: " & ex.Message)
            End If
            w.Error_Token(18456, 14, "Error de inicio de sesión del usuario '" & Usuario & "'.")
            w.Done(&HFD, 2, 0, 0)
            Enviar(4, w.ToArray)
            Db = Nothing
            Return False
        End Try

        If Paquete >= 512 AndAlso Paquete <= 32767 Then Tamano_Paquete = Paquete
        w.EnvChange_Texto(1, Db.Database, "master")
        w.EnvChange_Bytes(7, Collation, New Byte() {})
        w.EnvChange_Texto(2, "Español", "")
        Dim Ack As New Escritor
        Ack.Byte1(1)
        Ack.Bytes(New Byte() {&H74, 0, 0, 4})
        Ack.BVarchar("Microsoft SQL Server")
        Ack.Bytes(New Byte() {11, 0, &HB, &HB8})
        w.Token_Con_Largo(&HAD, Ack)
        w.EnvChange_Texto(4, Tamano_Paquete.ToString, "4096")
        w.Done(&HFD, 0, 0, 0)
        ' The login reply still goes in 4096-byte packets; the new size counts from the next message.
        Dim Tamano_Nuevo As Integer = Tamano_Paquete
        Tamano_Paquete = 4096
        Enviar(4, w.ToArray)
        Tamano_Paquete = Tamano_Nuevo
        Return True
    End Function

#End Region

#Region "Running SQL on MariaDB"

    ''' <summary>Runs a command and writes its result sets; returns MariaDB's count of changed rows (-1 if none).</summary>
    Private Function Ejecutar(ByVal c As MySqlCommand, ByVal w As Escritor, ByVal Token_Fin As Integer, ByVal Solo_Formato As Boolean) As Integer
        Comando_Actual = c
        Using r As MySqlDataReader = c.ExecuteReader()
            Do
                If r.FieldCount > 0 Then
                    Dim Columnas As New List(Of Columna)
                    For Each k As System.Data.Common.DbColumn In r.GetColumnSchema()
                        Columnas.Add(Describir(k))
                    Next
                    Escribir_Metadatos(w, Columnas)
                    If Con_Llaves Then Escribir_Llaves(w, r.GetColumnSchema())
                    Dim n As Long = 0
                    While r.Read()
                        If Not Solo_Formato Then
                            ' A row is built whole first, so a value that fails leaves no half row behind.
                            Dim Fila As New Escritor
                            Fila.Byte1(&HD1)
                            For i As Integer = 0 To Columnas.Count - 1
                                Escribir_Valor(Fila, Columnas(i), r.GetValue(i))
                            Next
                            Fila.m.WriteTo(w.m)
                            n += 1
                        End If
                    End While
                    w.Done(Token_Fin, &H11, &HC1, n)
                End If
            Loop While r.NextResult()
            r.Close()
            Comando_Actual = Nothing
            Return r.RecordsAffected
        End Using
    End Function

    Private Sub Escribir_Error(ByVal w As Escritor, ByVal ex As Exception, Optional ByVal Procedimiento As String = "")
        Dim Numero As Integer = 50000
        ' Error numbers are MariaDB's own, or 50000 for other exceptions, so they do not match SQL
        ' Server's numbers for the same failure.
        If TypeOf ex Is MySqlException Then Numero = CType(ex, MySqlException).Number
        w.Error_Token(Numero, 16, ex.Message, Procedimiento)
        ' Also in the log (tds.log beside the data folder), to find which call failed.
        Console.Error.WriteLine("TDS " & Spid & If(Procedimiento <> "", " " & Procedimiento, "") & ": " & ex.Message)
        If Db Is Nothing OrElse Db.State <> Data.ConnectionState.Open Then Throw New IOException("MariaDB connection lost", ex)
    End Sub

    Private Shared ReadOnly Propias_Del_Cliente As New Regex("SET\s+(FMTONLY|NO_BROWSETABLE)\s+(ON|OFF)\s*;?", RegexOptions.IgnoreCase)

    Private Con_Llaves As Boolean

    ''' <summary>Browse-mode key info (TABNAME + COLINFO) for SqlCommandBuilder.</summary>
    Private Sub Escribir_Llaves(ByVal w As Escritor, ByVal Esquema As System.Collections.ObjectModel.ReadOnlyCollection(Of System.Data.Common.DbColumn))
        Dim Tablas As New List(Of String)
        For Each k In Esquema
            If Not String.IsNullOrEmpty(k.BaseTableName) AndAlso Not Tablas.Contains(k.BaseTableName) Then Tablas.Add(k.BaseTableName)
        Next
        Dim t As New Escritor
        For Each n In Tablas
            t.Byte1(1) : t.UsVarchar(n)
        Next
        w.Token_Con_Largo(&HA4, t)
        Dim c As New Escritor
        Dim i As Integer = 1
        For Each k In Esquema
            c.Byte1(i) : c.Byte1(If(String.IsNullOrEmpty(k.BaseTableName), 0, Tablas.IndexOf(k.BaseTableName) + 1))
            Dim Estado As Integer = If(String.IsNullOrEmpty(k.BaseTableName), 4, 0) Or If(k.IsKey.GetValueOrDefault, 8, 0)
            Dim Diferente As Boolean = Not String.IsNullOrEmpty(k.BaseColumnName) AndAlso k.BaseColumnName <> k.ColumnName
            If Diferente Then Estado = Estado Or &H20
            c.Byte1(Estado)
            If Diferente Then c.BVarchar(k.BaseColumnName)
            i += 1
        Next
        w.Token_Con_Largo(&HA5, c)
    End Sub
    ' SqlCommandBuilder quotes names in brackets; quoted strings are left as they are.
    Private Shared ReadOnly Corchetes As New Regex("'(?:[^']|'')*'|\[([^\]]*)\]")
    Private Shared Function Sin_Corchetes(ByVal Texto As String) As String
        Return Corchetes.Replace(Texto, Function(m) If(m.Groups(1).Success, "`" & m.Groups(1).Value & "`", m.Value))
    End Function

    Private Sub Lote(ByVal l As Lector, ByVal w As Escritor)
        l.Saltar_Encabezados()
        Dim Texto As String = l.Unicode((l.Datos.Length - l.Pos) \ 2)
        ' SqlClient itself wraps schema-only and key-info reads in these SET statements.
        Dim Solo_Formato As Boolean = Regex.IsMatch(Texto, "SET\s+FMTONLY\s+ON", RegexOptions.IgnoreCase)
        Con_Llaves = Regex.IsMatch(Texto, "SET\s+NO_BROWSETABLE\s+ON", RegexOptions.IgnoreCase)
        Texto = Propias_Del_Cliente.Replace(Texto, "").Trim
        ' No other T-SQL is translated: the rest of the batch must already be valid MariaDB SQL,
        ' and only bracketed names are turned into backtick-quoted ones.
        Texto = Sin_Corchetes(Texto)
        If Texto = "" Then
            w.Done(&HFD, 0, 0, 0)
            Return
        End If
        Try
            Using c As New MySqlCommand(Texto, Db)
                Dim Afectados As Integer = Ejecutar(c, w, &HFD, Solo_Formato)
                If Afectados >= 0 Then
                    w.Done(&HFD, &H10, &HC3, Afectados)
                Else
                    w.Done(&HFD, 0, &HC1, 0)
                End If
            End Using
        Catch ex As Exception
            Escribir_Error(w, ex)
            w.Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Private Class Parametro
        Public Nombre As String
        Public Valor As Object
        Public Salida As Boolean
    End Class

    Private Sub Rpc(ByVal l As Lector, ByVal w As Escritor)
        l.Saltar_Encabezados()
        Do While Not l.Fin
            Dim Procedimiento As String = ""
            Dim Id As Integer = 0
            Dim Largo As Integer = l.UShort2()
            If Largo = &HFFFF Then Id = l.UShort2() Else Procedimiento = l.Unicode(Largo)
            l.UShort2() ' OptionFlags
            Dim Parametros As New List(Of Parametro)
            Dim Error_Lectura As Exception = Nothing
            Try
                Do While Not l.Fin AndAlso l.Datos(l.Pos) <> &HFF AndAlso l.Datos(l.Pos) <> &HFE
                    Dim p As New Parametro
                    p.Nombre = l.BVarchar()
                    Dim Estado As Integer = l.Byte1()
                    p.Salida = (Estado And 1) <> 0
                    Dim t As Info_Tipo = Leer_Tipo(l)
                    p.Valor = Leer_Valor(l, t)
                    If (Estado And 2) = 0 Then Parametros.Add(p)
                Loop
            Catch ex As Exception
                Error_Lectura = ex
                l.Pos = l.Datos.Length
            End Try
            If Not l.Fin Then l.Byte1() ' batch separator
            Procedimiento = Limpiar_Nombre(Procedimiento)
            Try
                If Error_Lectura IsNot Nothing Then Throw Error_Lectura
                Dim Afectados As Integer
                If Id = 10 OrElse String.Equals(Procedimiento, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                    Afectados = Sp_ExecuteSql(Parametros, w)
                ElseIf Id <> 0 Then
                    ' sp_executesql is the only procedure given by ID that is served; any other
                    ' procedure ID is refused here.
                    Throw New NotSupportedException("Procedimiento de sistema no soportado (ProcID " & Id & ")")
                Else
                    Afectados = Llamar_Procedimiento(Procedimiento, Parametros, w)
                End If
                ' RETURNSTATUS, then DONEPROC with MariaDB's count of changed rows.
                w.Byte1(&H79) : w.Int4(0)
                ' The return status is always 0 and no RETURNVALUE tokens are sent, so output
                ' parameters get no value back from this server.
                w.Done(&HFE, If(l.Fin, 0, 1) Or If(Afectados >= 0, &H10, 0), &HE0, Math.Max(Afectados, 0))
            Catch ex As Exception
                Escribir_Error(w, ex, Procedimiento)
                w.Done(&HFE, 2 Or If(l.Fin, 0, 1), &HE0, 0)
            End Try
        Loop
    End Sub

    Private Shared Function Limpiar_Nombre(ByVal Nombre As String) As String
        Nombre = Nombre.Replace("[", "").Replace("]", "").Replace("`", "").Trim
        If Nombre.Contains(";") Then Nombre = Nombre.Substring(0, Nombre.IndexOf(";"c))
        If Nombre.Contains(".") Then Nombre = Nombre.Substring(Nombre.LastIndexOf("."c) + 1)
        ' MariaDB keeps routine names to 64 characters; a longer one is stored cut to that.
        If Nombre.Length > 64 Then Nombre = Nombre.Substring(0, 64)
        Return Nombre
    End Function

    ''' <summary>sp_executesql: @stmt, @params, then the named values, bound as MySqlConnector parameters.</summary>
    Private Function Sp_ExecuteSql(ByVal Parametros As List(Of Parametro), ByVal w As Escritor) As Integer
        Dim Texto As String = CStr(Parametros(0).Valor)
        Dim Solo_Formato As Boolean = Regex.IsMatch(Texto, "SET\s+FMTONLY\s+ON", RegexOptions.IgnoreCase)
        Con_Llaves = Regex.IsMatch(Texto, "SET\s+NO_BROWSETABLE\s+ON", RegexOptions.IgnoreCase)
        Texto = Propias_Del_Cliente.Replace(Texto, "").Trim
        Texto = Sin_Corchetes(Texto)
        Using c As New MySqlCommand(Texto, Db)
            ' The @params declaration at index 1 is not read. Each later value is bound by name,
            ' with its type taken from its .NET value by MySqlConnector.
            For i As Integer = 2 To Parametros.Count - 1
                Dim Nombre As String = Parametros(i).Nombre
                If Not Nombre.StartsWith("@") Then Nombre = "@" & Nombre
                c.Parameters.AddWithValue(Nombre, Parametros(i).Valor)
            Next
            Return Ejecutar(c, w, &HFF, Solo_Formato)
        End Using
    End Function

    ''' <summary>A stored procedure: each @Name goes to the MariaDB parameter p_Name, in declared order; a missing one is NULL.</summary>
    Private Function Llamar_Procedimiento(ByVal Nombre As String, ByVal Parametros As List(Of Parametro), ByVal w As Escritor) As Integer
        Dim Declarados As New List(Of String)
        Dim Modos As New List(Of String)
        Using c As New MySqlCommand("SELECT PARAMETER_NAME, PARAMETER_MODE FROM information_schema.PARAMETERS " &
                                    "WHERE SPECIFIC_SCHEMA = DATABASE() AND SPECIFIC_NAME = @n AND ROUTINE_TYPE = 'PROCEDURE' " &
                                    "AND PARAMETER_NAME IS NOT NULL ORDER BY ORDINAL_POSITION", Db)
            c.Parameters.AddWithValue("@n", Nombre)
            Using r As MySqlDataReader = c.ExecuteReader()
                While r.Read()
                    Declarados.Add(r.GetString(0))
                    Modos.Add(If(r.IsDBNull(1), "IN", r.GetString(1)))
                End While
            End Using
        End Using
        Dim Usados As New HashSet(Of Parametro)
        Dim Sql As New StringBuilder
        Dim Previo As New StringBuilder
        Using c As New MySqlCommand("", Db)
            Dim Argumentos As New List(Of String)
            For i As Integer = 0 To Declarados.Count - 1
                Dim Declarado As String = Declarados(i)
                Dim Pasado As Parametro = Nothing
                For Each p As Parametro In Parametros
                    Dim Corto As String = p.Nombre.TrimStart("@"c)
                    ' A declared p_Name or a plain Name both match @Name, and the first match
                    ' wins; this naming rule stands in for SQL Server's direct match of parameter
                    ' names.
                    If String.Equals("p_" & Corto, Declarado, StringComparison.OrdinalIgnoreCase) OrElse
                       String.Equals(Corto, Declarado, StringComparison.OrdinalIgnoreCase) Then
                        Pasado = p : Exit For
                    End If
                Next
                Dim Valor As Object = DBNull.Value
                If Pasado IsNot Nothing Then Valor = Pasado.Valor : Usados.Add(Pasado)
                c.Parameters.AddWithValue("@tds_p" & i, Valor)
                If Modos(i) = "IN" Then
                    Argumentos.Add("@tds_p" & i)
                Else
                    ' OUT and INOUT arguments must be variables in MariaDB.
                    Previo.Append("SET @tds_v" & i & " = @tds_p" & i & "; ")
                    Argumentos.Add("@tds_v" & i)
                End If
            Next
            For Each p As Parametro In Parametros
                If Not Usados.Contains(p) Then
                    Throw New ArgumentException(p.Nombre & " no es un parámetro para el procedimiento " & Nombre & ".")
                End If
            Next
            c.CommandText = Previo.ToString & "CALL `" & Nombre.Replace("`", "") & "`(" & String.Join(", ", Argumentos) & ")"
            Return Ejecutar(c, w, &HFF, False)
        End Using
    End Function

#End Region

#Region "Transactions"

    Private Sub Transaccion_Pedida(ByVal l As Lector, ByVal w As Escritor)
        l.Saltar_Encabezados()
        Dim Pedido As Integer = l.UShort2()
        Try
            Select Case Pedido
                Case 5
                    Dim Nivel As Integer = l.Byte1()
                    Iniciar(w, Nivel)
                Case 7, 8
                    Dim Nombre As String = If(l.Fin, "", Nombre_Transaccion(l))
                    Dim Iniciar_Otra As Boolean = Not l.Fin AndAlso (l.Byte1() And 1) = 1
                    If Pedido = 8 AndAlso Nombre <> "" Then
                        Ejecutar_Sin_Resultados("ROLLBACK TO SAVEPOINT `" & Nombre.Replace("`", "") & "`")
                    Else
                        Ejecutar_Sin_Resultados(If(Pedido = 7, "COMMIT", "ROLLBACK"))
                        w.EnvChange_Bytes(If(Pedido = 7, 9, 10), New Byte() {}, BitConverter.GetBytes(Transaccion))
                        Transaccion = 0
                    End If
                    If Iniciar_Otra Then Iniciar(w, l.Byte1())
                Case 9
                    Ejecutar_Sin_Resultados("SAVEPOINT `" & Nombre_Transaccion(l).Replace("`", "") & "`")
                Case Else
                    ' Only begin, commit, rollback and save requests are served; any other request
                    ' gets an error.
                    Throw New NotSupportedException("Petición de transacción no soportada: " & Pedido)
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            Escribir_Error(w, ex)
            w.Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    ''' <summary>SqlClient sends the length of a transaction or savepoint name in bytes, not characters.</summary>
    Private Shared Function Nombre_Transaccion(ByVal l As Lector) As String
        Return l.Unicode(l.Byte1() \ 2)
    End Function

    Private Sub Iniciar(ByVal w As Escritor, ByVal Nivel As Integer)
        ' Level 5 runs as REPEATABLE READ, and level 0 or any level outside this table leaves the
        ' session's level unchanged.
        Dim Niveles As String() = {"", "READ UNCOMMITTED", "READ COMMITTED", "REPEATABLE READ", "SERIALIZABLE", "REPEATABLE READ"}
        If Nivel > 0 AndAlso Nivel < Niveles.Length Then
            Ejecutar_Sin_Resultados("SET SESSION TRANSACTION ISOLATION LEVEL " & Niveles(Nivel))
        End If
        Ejecutar_Sin_Resultados("START TRANSACTION")
        Contador_Transacciones += 1
        Transaccion = (CLng(Spid) << 32) Or Contador_Transacciones
        w.EnvChange_Bytes(8, BitConverter.GetBytes(Transaccion), New Byte() {})
    End Sub

#End Region

End Class
