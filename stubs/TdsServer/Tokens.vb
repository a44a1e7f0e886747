' Part of the SQL Server stand-in: reading and writing the little-endian pieces of TDS messages.

''' <summary>Reads the payload of one client message.</summary>
Public Class Lector
    Public Datos As Byte()
    Public Pos As Integer

    Sub New(ByVal _Datos As Byte())
        Datos = _Datos
    End Sub

    ReadOnly Property Fin As Boolean
        Get
            Return Pos >= Datos.Length
        End Get
    End Property

    Function Byte1() As Byte
        Pos += 1
        Return Datos(Pos - 1)
    End Function

    Function UShort2() As Integer
        Dim v As Integer = BitConverter.ToUInt16(Datos, Pos)
        Pos += 2
        Return v
    End Function

    Function Int4() As Integer
        Dim v As Integer = BitConverter.ToInt32(Datos, Pos)
        Pos += 4
        Return v
    End Function

    Function UInt4() As UInteger
        Dim v As UInteger = BitConverter.ToUInt32(Datos, Pos)
        Pos += 4
        Return v
    End Function

    Function ULong8() As ULong
        Dim v As ULong = BitConverter.ToUInt64(Datos, Pos)
        Pos += 8
        Return v
    End Function

    Function Bytes(ByVal n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Datos, Pos, b, 0, n)
        Pos += n
        Return b
    End Function

    Function Unicode(ByVal Caracteres As Integer) As String
        Dim s As String = Encoding.Unicode.GetString(Datos, Pos, Caracteres * 2)
        Pos += Caracteres * 2
        Return s
    End Function

    Function BVarchar() As String
        Return Unicode(Byte1())
    End Function

    ''' <summary>Skips ALL_HEADERS (its first DWORD is its whole length).</summary>
    Sub Saltar_Encabezados()
        ' The headers are skipped unread, so a transaction descriptor or any other header the
        ' client sends has no effect here, unlike in SQL Server.
        Dim Total As Integer = BitConverter.ToInt32(Datos, Pos)
        Pos += Total
    End Sub

    ''' <summary>Reads a partially length-prefixed value; Nothing for NULL.</summary>
    Function Plp() As Byte()
        Dim Total As ULong = ULong8()
        If Total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim m As New MemoryStream
        Do
            Dim Trozo As Integer = CInt(UInt4())
            If Trozo = 0 Then Exit Do
            m.Write(Datos, Pos, Trozo)
            Pos += Trozo
        Loop
        Return m.ToArray
    End Function
End Class

''' <summary>Builds the token stream of one server reply.</summary>
Public Class Escritor
    Public m As New MemoryStream

    Sub Byte1(ByVal v As Integer)
        m.WriteByte(CByte(v And &HFF))
    End Sub

    Sub UShort2(ByVal v As Integer)
        m.Write(BitConverter.GetBytes(CUShort(v And &HFFFF)), 0, 2)
    End Sub

    Sub Int4(ByVal v As Integer)
        m.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub

    Sub Long8(ByVal v As Long)
        m.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub

    Sub Bytes(ByVal b As Byte())
        m.Write(b, 0, b.Length)
    End Sub

    Sub BVarchar(ByVal s As String)
        If s Is Nothing Then s = ""
        If s.Length > 255 Then s = s.Substring(0, 255)
        Byte1(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub UsVarchar(ByVal s As String)
        If s Is Nothing Then s = ""
        If s.Length > 32000 Then s = s.Substring(0, 32000)
        UShort2(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>Writes a token whose body starts with a USHORT length.</summary>
    Sub Token_Con_Largo(ByVal Token As Integer, ByVal Cuerpo As Escritor)
        Byte1(Token)
        UShort2(CInt(Cuerpo.m.Length))
        Bytes(Cuerpo.m.ToArray)
    End Sub

    Sub EnvChange_Texto(ByVal Tipo As Integer, ByVal Nuevo As String, ByVal Viejo As String)
        Dim c As New Escritor
        c.Byte1(Tipo)
        c.BVarchar(Nuevo)
        c.BVarchar(Viejo)
        Token_Con_Largo(&HE3, c)
    End Sub

    Sub EnvChange_Bytes(ByVal Tipo As Integer, ByVal Nuevo As Byte(), ByVal Viejo As Byte())
        Dim c As New Escritor
        c.Byte1(Tipo)
        c.Byte1(Nuevo.Length) : c.Bytes(Nuevo)
        c.Byte1(Viejo.Length) : c.Bytes(Viejo)
        Token_Con_Largo(&HE3, c)
    End Sub

    ''' <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).</summary>
    Sub Done(ByVal Token As Integer, ByVal Estado As Integer, ByVal Comando As Integer, ByVal Filas As Long)
        Byte1(Token)
        UShort2(Estado)
        UShort2(Comando)
        Long8(Filas)
    End Sub

    Sub Error_Token(ByVal Numero As Integer, ByVal Clase As Integer, ByVal Mensaje As String, Optional ByVal Procedimiento As String = "")
        Dim c As New Escritor
        c.Int4(Numero)
        c.Byte1(1)
        c.Byte1(Clase)
        c.UsVarchar(Mensaje)
        ' The server name is a fixed string and the line number is a fixed 1, whereas SQL Server
        ' reports its own name and the line that raised the error.
        c.BVarchar("EVNOBEX")
        c.BVarchar(Procedimiento)
        c.Int4(1)
        Token_Con_Largo(&HAA, c)
    End Sub

    Function ToArray() As Byte()
        Return m.ToArray
    End Function
End Class
