' Connection setup shared by the database tests: the connection string _Conexion_Abrir builds, from
' the registry key HKCU\Software\Telrelin\SUAPOA\Servidores\Server01 that stubs/database.sh seeds.
Public Module BaseDatos

    Public Function Abrir() As SqlClient.SqlConnection
        Dim Llave As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Telrelin\SUAPOA\Servidores\Server01")
        Dim Conexion As New SqlClient.SqlConnection("Data Source=" & Llave.GetValue("Servidor") & ";Initial Catalog=" & Llave.GetValue("Base_Datos") & _
            ";User ID=sa;Password=" & Llave.GetValue("Password") & ";Connect Timeout=30")
        Conexion.Open()
        Return Conexion
    End Function

    ''' <summary>The first cell of a query, on a connection of its own.</summary>
    Public Function Escalar(ByVal Sql As String) As Object
        Using Conexion As SqlClient.SqlConnection = Abrir()
            Using Comando As New SqlClient.SqlCommand(Sql, Conexion)
                Return Comando.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs SQL of the test's own setup, on a connection of its own.</summary>
    Public Sub Ejecutar(ByVal Sql As String)
        Using Conexion As SqlClient.SqlConnection = Abrir()
            Ejecutar(Conexion, Sql)
        End Using
    End Sub

    ''' <summary>Runs SQL of the test's own setup.</summary>
    Public Sub Ejecutar(ByVal Conexion As SqlClient.SqlConnection, ByVal Sql As String)
        Using Comando As New SqlClient.SqlCommand(Sql, Conexion)
            Comando.ExecuteNonQuery()
        End Using
    End Sub

End Module
