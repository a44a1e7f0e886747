' Part of the SQL Server stand-in: TDS data types. Reads the parameter values a client sends
' (TYPE_INFO + value) and writes result columns (COLMETADATA + ROW values).
Imports System.Numerics

Public Module Tipos

    ''' <summary>SQL_Latin1_General_CP1_CI_AS, sent with every character column.</summary>
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly Base_DateTime As New DateTime(1900, 1, 1)

#Region "Parameter values from the client"

    Class Info_Tipo
        Public Tipo As Byte
        Public Largo As Integer
        Public Precision As Integer
        Public Escala As Integer
        Public Es_Plp As Boolean
        Public Pagina_Codigos As Integer = 1252
    End Class

    Function Leer_Tipo(ByVal l As Lector) As Info_Tipo
        Dim t As New Info_Tipo
        t.Tipo = l.Byte1()
        Select Case t.Tipo
            Case &H1F, &H30, &H32, &H34, &H38, &H3A, &H3B, &H3C, &H3D, &H3E, &H7A, &H7F, &H28
                ' Fixed length types and DATEN carry no more TYPE_INFO.
            Case &H24, &H26, &H68, &H6D, &H6E, &H6F, &H25, &H2D
                t.Largo = l.Byte1()
            Case &H27, &H2F
                t.Largo = l.Byte1()
                Leer_Collation(l, t)
            Case &H37, &H3F, &H6A, &H6C
                t.Largo = l.Byte1()
                t.Precision = l.Byte1()
                t.Escala = l.Byte1()
            Case &H29, &H2A, &H2B
                t.Escala = l.Byte1()
            Case &HA5, &HAD
                t.Largo = l.UShort2()
                t.Es_Plp = (t.Largo = &HFFFF)
            Case &HA7, &HAF, &HE7, &HEF
                t.Largo = l.UShort2()
                t.Es_Plp = (t.Largo = &HFFFF)
                Leer_Collation(l, t)
            Case &H23, &H63
                t.Largo = l.Int4()
                Leer_Collation(l, t)
            Case &H22, &H62
                t.Largo = l.Int4()
            Case &HF1
                t.Es_Plp = True
                If l.Byte1() = 1 Then
                    l.BVarchar() : l.BVarchar() : l.Unicode(l.UShort2())
                End If
            Case &HF0
                t.Largo = l.UShort2()
                t.Es_Plp = True
                l.BVarchar() : l.BVarchar() : l.BVarchar() : l.Unicode(l.UShort2())
            Case Else
                Throw New NotSupportedException("Tipo de dato TDS no soportado: 0x" & Hex(t.Tipo))
        End Select
        Return t
    End Function

    Private Sub Leer_Collation(ByVal l As Lector, ByVal t As Info_Tipo)
        Dim c As Byte() = l.Bytes(5)
        Dim Lcid As Integer = (c(0) Or (CInt(c(1)) << 8) Or ((CInt(c(2)) And &HF) << 16))
        Try
            If Lcid <> 0 Then t.Pagina_Codigos = Globalization.CultureInfo.GetCultureInfo(Lcid).TextInfo.ANSICodePage
        Catch
            t.Pagina_Codigos = 1252
        End Try
        If t.Pagina_Codigos = 0 Then t.Pagina_Codigos = 1252
    End Sub

    ''' <summary>Reads one value of the given type; DBNull.Value for NULL.</summary>
    Function Leer_Valor(ByVal l As Lector, ByVal t As Info_Tipo) As Object
        Dim b As Byte()
        Select Case t.Tipo
            Case &H1F : Return DBNull.Value
            Case &H30 : b = l.Bytes(1)
            Case &H32 : b = l.Bytes(1)
            Case &H34 : b = l.Bytes(2)
            Case &H38, &H3A, &H3B, &H7A : b = l.Bytes(4)
            Case &H3C, &H3D, &H3E, &H7F : b = l.Bytes(8)
            Case &H62
                Dim n As Integer = l.Int4()
                If n <= 0 Then Return DBNull.Value
                Return Leer_Variante(New Lector(l.Bytes(n)))
            Case &H23, &H63, &H22
                Dim n As Integer = l.Int4()
                If n = -1 Then Return DBNull.Value
                b = l.Bytes(n)
            Case &HA5, &HAD, &HA7, &HAF, &HE7, &HEF, &HF1, &HF0
                If t.Es_Plp Then
                    b = l.Plp()
                    If b Is Nothing Then Return DBNull.Value
                Else
                    Dim n As Integer = l.UShort2()
                    If n = &HFFFF Then Return DBNull.Value
                    b = l.Bytes(n)
                End If
            Case Else
                ' One length byte; 0 is NULL (for the character and binary ones, 0xFF).
                Dim n As Integer = l.Byte1()
                If t.Tipo = &H27 OrElse t.Tipo = &H2F OrElse t.Tipo = &H25 OrElse t.Tipo = &H2D Then
                    If n = &HFF Then Return DBNull.Value
                ElseIf n = 0 Then
                    Return DBNull.Value
                End If
                b = l.Bytes(n)
        End Select
        Return Convertir(t, b)
    End Function

    ''' <summary>A sql_variant value: base type, its properties, then the data.</summary>
    Private Function Leer_Variante(ByVal l As Lector) As Object
        Dim t As New Info_Tipo
        t.Tipo = l.Byte1()
        Dim Propiedades As Integer = l.Byte1()
        Dim Inicio As Integer = l.Pos
        Select Case t.Tipo
            Case &H37, &H3F, &H6A, &H6C : t.Precision = l.Byte1() : t.Escala = l.Byte1()
            Case &H29, &H2A, &H2B : t.Escala = l.Byte1()
            Case &HA7, &HAF, &HE7, &HEF : Leer_Collation(l, t)
        End Select
        l.Pos = Inicio + Propiedades
        Return Convertir(t, l.Bytes(l.Datos.Length - l.Pos))
    End Function

    Private Function Entero_LE(ByVal b As Byte(), ByVal Desde As Integer, ByVal n As Integer) As Long
        Dim v As Long = 0
        For i As Integer = n - 1 To 0 Step -1
            v = (v << 8) Or b(Desde + i)
        Next
        Return v
    End Function

    Private Function Convertir(ByVal t As Info_Tipo, ByVal b As Byte()) As Object
        Select Case t.Tipo
            Case &H30, &H34, &H38, &H7F, &H26
                Select Case b.Length
                    Case 1 : Return b(0)
                    Case 2 : Return BitConverter.ToInt16(b, 0)
                    Case 4 : Return BitConverter.ToInt32(b, 0)
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H32, &H68
                Return b(0) <> 0
            Case &H3B, &H3E, &H6D
                If b.Length = 4 Then Return BitConverter.ToSingle(b, 0)
                Return BitConverter.ToDouble(b, 0)
            Case &H3C, &H7A, &H6E
                If b.Length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Dim Alto As Long = BitConverter.ToInt32(b, 0)
                Dim Bajo As Long = BitConverter.ToUInt32(b, 4)
                Return ((Alto << 32) Or Bajo) / 10000D
            Case &H3A, &H3D, &H6F
                If b.Length = 4 Then
                    Return Base_DateTime.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                End If
                Dim Dias As Integer = BitConverter.ToInt32(b, 0)
                Dim Tics As Long = BitConverter.ToUInt32(b, 4)
                Return Base_DateTime.AddDays(Dias).AddTicks(CLng(Math.Round(Tics * 10000000.0R / 300.0R)))
            Case &H37, &H3F, &H6A, &H6C
                Dim Magnitud As New BigInteger(b.Skip(1).Concat(New Byte() {0}).ToArray)
                If b(0) = 0 Then Magnitud = -Magnitud
                Dim d As Decimal
                If BigInteger.Abs(Magnitud) < BigInteger.Pow(2, 96) Then
                    d = CDec(Magnitud)
                    Dim e As Integer = t.Escala
                    While e > 28
                        d = d / 10D : e -= 1
                    End While
                    Return New Decimal(Decimal.GetBits(d)(0), Decimal.GetBits(d)(1), Decimal.GetBits(d)(2), d < 0, CByte(e))
                End If
                Return CDec(CDbl(Magnitud) / Math.Pow(10, t.Escala))
            Case &H28
                Return New DateTime(1, 1, 1).AddDays(Entero_LE(b, 0, 3))
            Case &H29
                Return New TimeSpan(Entero_LE(b, 0, b.Length) * CLng(Math.Pow(10, 7 - t.Escala)))
            Case &H2A, &H2B
                Dim Largo_Hora As Integer = If(t.Tipo = &H2B, b.Length - 5, b.Length - 3)
                Dim Hora As Long = Entero_LE(b, 0, Largo_Hora) * CLng(Math.Pow(10, 7 - t.Escala))
                Dim Fecha As DateTime = New DateTime(1, 1, 1).AddDays(Entero_LE(b, Largo_Hora, 3)).AddTicks(Hora)
                If t.Tipo = &H2B Then Fecha = Fecha.AddMinutes(BitConverter.ToInt16(b, Largo_Hora + 3))
                Return Fecha
            Case &H24
                Return New Guid(b)
            Case &HE7, &HEF, &H63, &HF1
                Return Encoding.Unicode.GetString(b)
            Case &HA7, &HAF, &H27, &H2F, &H23
                Return Encoding.GetEncoding(t.Pagina_Codigos).GetString(b)
            Case Else
                Return b
        End Select
    End Function

#End Region

#Region "Result columns to the client"

    Enum Clase_Columna
        Entero
        Bit
        Flotante
        Real
        Decimal_
        Fecha
        Hora
        Texto
        Texto_Max
        Binario
        Binario_Max
        Guid_
    End Enum

    Class Columna
        Public Nombre As String
        Public Clase As Clase_Columna
        Public Largo As Integer
        Public Precision As Integer
        Public Escala As Integer
    End Class

    ''' <summary>Chooses the TDS type of a MariaDB result column.</summary>
    Function Describir(ByVal c As System.Data.Common.DbColumn) As Columna
        Dim k As New Columna
        k.Nombre = c.ColumnName
        Dim t As Type = c.DataType
        Dim Nombre_Tipo As String = If(c.DataTypeName, "").ToUpperInvariant
        Dim Tamano As Integer = If(c.ColumnSize.HasValue, c.ColumnSize.Value, 0)
        If t Is GetType(Boolean) OrElse (Nombre_Tipo = "BIT" AndAlso Tamano = 1) Then
            k.Clase = Clase_Columna.Bit
        ElseIf t Is GetType(Byte) Then
            k.Clase = Clase_Columna.Entero : k.Largo = 1
        ElseIf t Is GetType(SByte) OrElse t Is GetType(Short) Then
            k.Clase = Clase_Columna.Entero : k.Largo = 2
        ElseIf t Is GetType(UShort) OrElse t Is GetType(Integer) Then
            k.Clase = Clase_Columna.Entero : k.Largo = 4
        ElseIf t Is GetType(UInteger) OrElse t Is GetType(Long) OrElse t Is GetType(ULong) Then
            k.Clase = Clase_Columna.Entero : k.Largo = 8
        ElseIf t Is GetType(Double) Then
            k.Clase = Clase_Columna.Flotante
        ElseIf t Is GetType(Single) Then
            k.Clase = Clase_Columna.Real
        ElseIf t Is GetType(Decimal) Then
            k.Clase = Clase_Columna.Decimal_
            ' Always sent as DECIMAL(38, scale): MariaDB's computed columns may report a precision
            ' that their values exceed.
            k.Precision = 38
            k.Escala = If(c.NumericScale.HasValue, c.NumericScale.Value, 0)
            ' Scales above 28 are cut to 28, the most a .NET Decimal can hold, although SQL
            ' Server's decimal allows a scale of up to 38.
            If k.Escala > 28 Then k.Escala = 28
        ElseIf t Is GetType(DateTime) OrElse t Is GetType(DateTimeOffset) OrElse t Is GetType(DateOnly) Then
            k.Clase = Clase_Columna.Fecha
        ElseIf t Is GetType(TimeSpan) OrElse t Is GetType(TimeOnly) Then
            k.Clase = Clase_Columna.Hora
        ElseIf t Is GetType(Guid) Then
            k.Clase = Clase_Columna.Guid_
        ElseIf t Is GetType(Byte()) Then
            If Tamano > 0 AndAlso Tamano <= 8000 Then
                k.Clase = Clase_Columna.Binario : k.Largo = Tamano
            Else
                k.Clase = Clase_Columna.Binario_Max
            End If
        Else
            If Tamano > 0 AndAlso Tamano <= 4000 Then
                k.Clase = Clase_Columna.Texto : k.Largo = Tamano
            Else
                k.Clase = Clase_Columna.Texto_Max
            End If
        End If
        Return k
    End Function

    Sub Escribir_Metadatos(ByVal w As Escritor, ByVal Columnas As List(Of Columna))
        w.Byte1(&H81)
        w.UShort2(Columnas.Count)
        For Each k As Columna In Columnas
            w.Int4(0)            ' UserType
            w.UShort2(&H9)       ' nullable, updateable unknown
            Select Case k.Clase
                Case Clase_Columna.Entero : w.Byte1(&H26) : w.Byte1(k.Largo)
                Case Clase_Columna.Bit : w.Byte1(&H68) : w.Byte1(1)
                Case Clase_Columna.Flotante : w.Byte1(&H6D) : w.Byte1(8)
                Case Clase_Columna.Real : w.Byte1(&H6D) : w.Byte1(4)
                Case Clase_Columna.Decimal_
                    w.Byte1(&H6A) : w.Byte1(17) : w.Byte1(k.Precision) : w.Byte1(k.Escala)
                Case Clase_Columna.Fecha : w.Byte1(&H6F) : w.Byte1(8)
                Case Clase_Columna.Hora : w.Byte1(&H29) : w.Byte1(7)
                Case Clase_Columna.Guid_ : w.Byte1(&H24) : w.Byte1(16)
                Case Clase_Columna.Texto : w.Byte1(&HE7) : w.UShort2(k.Largo * 2) : w.Bytes(Collation)
                Case Clase_Columna.Texto_Max : w.Byte1(&HE7) : w.UShort2(&HFFFF) : w.Bytes(Collation)
                Case Clase_Columna.Binario : w.Byte1(&HA5) : w.UShort2(k.Largo)
                Case Clase_Columna.Binario_Max : w.Byte1(&HA5) : w.UShort2(&HFFFF)
            End Select
            w.BVarchar(If(k.Nombre.Length > 128, k.Nombre.Substring(0, 128), k.Nombre))
        Next
    End Sub

    Private Sub Escribir_Plp(ByVal w As Escritor, ByVal b As Byte())
        w.Long8(b.Length)
        If b.Length > 0 Then
            w.Int4(b.Length)
            w.Bytes(b)
        End If
        w.Int4(0)
    End Sub

    Sub Escribir_Valor(ByVal w As Escritor, ByVal k As Columna, ByVal v As Object)
        ' Dates before 1753 fall outside the range of SQL Server's datetime, which starts on 1
        ' January 1753, so they are sent as NULL instead of as a value.
        If TypeOf v Is DateTime AndAlso (CDate(v).Year < 1753) Then v = DBNull.Value
        If TypeOf v Is DateOnly Then v = CType(v, DateOnly).ToDateTime(TimeOnly.MinValue)
        ' Only the clock time is kept and the offset is dropped, because every date-like value
        ' goes out as a plain datetime column.
        If TypeOf v Is DateTimeOffset Then v = CType(v, DateTimeOffset).DateTime
        If TypeOf v Is TimeOnly Then v = CType(v, TimeOnly).ToTimeSpan
        Dim Nulo As Boolean = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case k.Clase
            Case Clase_Columna.Entero
                If Nulo Then w.Byte1(0) : Return
                w.Byte1(k.Largo)
                Select Case k.Largo
                    Case 1 : w.Byte1(CInt(v))
                    Case 2 : w.UShort2(CInt(v))
                    Case 4 : w.Int4(CInt(CLng(v)))
                    Case Else : w.Long8(If(TypeOf v Is ULong, CLng(CULng(v) And &H7FFFFFFFFFFFFFFFUL), CLng(v)))
                End Select
            Case Clase_Columna.Bit
                If Nulo Then w.Byte1(0) : Return
                w.Byte1(1) : w.Byte1(If(CBool(v), 1, 0))
            Case Clase_Columna.Flotante
                If Nulo Then w.Byte1(0) : Return
                w.Byte1(8) : w.Bytes(BitConverter.GetBytes(CDbl(v)))
            Case Clase_Columna.Real
                If Nulo Then w.Byte1(0) : Return
                w.Byte1(4) : w.Bytes(BitConverter.GetBytes(CSng(v)))
            Case Clase_Columna.Decimal_
                If Nulo Then w.Byte1(0) : Return
                Dim d As Decimal = Math.Round(CDec(v), k.Escala, MidpointRounding.AwayFromZero)
                Dim Bits As Integer() = Decimal.GetBits(d)
                Dim Escala_Valor As Integer = (Bits(3) >> 16) And &HFF
                Dim Mantisa As New BigInteger(New Byte() {} _
                    .Concat(BitConverter.GetBytes(Bits(0))).Concat(BitConverter.GetBytes(Bits(1))) _
                    .Concat(BitConverter.GetBytes(Bits(2))).Concat(New Byte() {0}).ToArray)
                Mantisa *= BigInteger.Pow(10, k.Escala - Escala_Valor)
                Dim Crudo As Byte() = Mantisa.ToByteArray
                Dim Salida(15) As Byte
                Array.Copy(Crudo, Salida, Math.Min(Crudo.Length, 16))
                w.Byte1(17) : w.Byte1(If(d < 0, 0, 1)) : w.Bytes(Salida)
            Case Clase_Columna.Fecha
                If Nulo Then w.Byte1(0) : Return
                Dim f As DateTime = CDate(v)
                Dim Dias As Integer = CInt((f.Date - Base_DateTime).TotalDays)
                Dim Tics As Long = CLng(Math.Round(f.TimeOfDay.Ticks * 300.0R / 10000000.0R))
                If Tics >= 300L * 86400L Then Dias += 1 : Tics = 0
                w.Byte1(8) : w.Int4(Dias) : w.Int4(CInt(CUInt(Tics)))
            Case Clase_Columna.Hora
                If Nulo Then w.Byte1(0) : Return
                Dim h As Long = CType(v, TimeSpan).Ticks Mod TimeSpan.TicksPerDay
                If h < 0 Then h += TimeSpan.TicksPerDay
                w.Byte1(5) : w.Bytes(BitConverter.GetBytes(h).Take(5).ToArray)
            Case Clase_Columna.Guid_
                If Nulo Then w.Byte1(0) : Return
                w.Byte1(16) : w.Bytes(CType(v, Guid).ToByteArray)
            Case Clase_Columna.Texto
                If Nulo Then w.UShort2(&HFFFF) : Return
                Dim b As Byte() = Encoding.Unicode.GetBytes(Texto_De(v))
                If b.Length > 8000 Then b = b.Take(8000).ToArray
                w.UShort2(b.Length) : w.Bytes(b)
            Case Clase_Columna.Texto_Max
                If Nulo Then w.Long8(-1) : Return
                Escribir_Plp(w, Encoding.Unicode.GetBytes(Texto_De(v)))
            Case Clase_Columna.Binario
                If Nulo Then w.UShort2(&HFFFF) : Return
                Dim b As Byte() = Binario_De(v)
                w.UShort2(b.Length) : w.Bytes(b)
            Case Clase_Columna.Binario_Max
                If Nulo Then w.Long8(-1) : Return
                Escribir_Plp(w, Binario_De(v))
        End Select
    End Sub

    Private Function Texto_De(ByVal v As Object) As String
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        If TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture)
        Return v.ToString
    End Function

    Private Function Binario_De(ByVal v As Object) As Byte()
        If TypeOf v Is Byte() Then Return CType(v, Byte())
        If TypeOf v Is Guid Then Return CType(v, Guid).ToByteArray
        Return Encoding.UTF8.GetBytes(v.ToString)
    End Function

#End Region

End Module
