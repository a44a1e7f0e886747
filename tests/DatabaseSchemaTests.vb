' Checks that every table and view the typed datasets (poa_telrelin, servidorpoa) declare exists in the
' database with the columns they declare. The names come from the datasets themselves: the compiled
' classes when the program's assembly holds them, and the DataColumn declarations of their Designer
' files. The database is loaded by stubs/database.sh before the tests run; this reads it through
' SqlClient and the SQL Server stand-in, as the program does.

Public Class DatabaseSchemaTests

    ''' <summary>
    ''' Raiz climbs one folder at a time from the test's output folder until one of them holds
    ''' 003_EVNOBEX. TrimEnd matters because BaseDirectory ends with a separator, and
    ''' GetDirectoryName would otherwise only remove that separator and return the same folder.
    ''' </summary>
    Private Shared Function Raiz() As String
        Dim Carpeta As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(Carpeta, "003_EVNOBEX"))
            Carpeta = IO.Path.GetDirectoryName(Carpeta.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Return Carpeta
    End Function

    Private Shared Function Buscar(ByVal Texto As String, ByVal Patron As String) As Text.RegularExpressions.Match
        Return Text.RegularExpressions.Regex.Match(Texto, Patron)
    End Function

    ''' <summary>Table name -> column names, from the datasets' own declarations.</summary>
    Private Shared Function Tablas_De_Los_Datasets() As Dictionary(Of String, List(Of String))
        ' Keys ignore case, so the same table named by the compiled class and by a Designer file
        ' ends up as one entry.
        Dim Tablas As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
        ' A Nothing column only registers the table. Repeated columns are skipped regardless of
        ' case, so the two sources merge without duplicates.
        Dim Agregar = Sub(Tabla As String, Columna As String)
                          If Not Tablas.ContainsKey(Tabla) Then Tablas(Tabla) = New List(Of String)
                          If Columna IsNot Nothing AndAlso Not Tablas(Tabla).Exists(Function(c) String.Equals(c, Columna, StringComparison.OrdinalIgnoreCase)) Then Tablas(Tabla).Add(Columna)
                      End Sub

        For Each Nombre As String In {"EVNOBEX.poa_telrelin", "EVNOBEX.servidorpoa"}
            Dim Tipo As Type = Reflection.Assembly.Load("EVNOBEX").GetType(Nombre)
            ' When the program's assembly lacks the dataset type, only the Designer files below
            ' supply its tables.
            If Tipo Is Nothing Then Continue For
            For Each Tabla As DataTable In CType(Activator.CreateInstance(Tipo), DataSet).Tables
                Agregar(Tabla.TableName, Nothing)
                For Each Columna As DataColumn In Tabla.Columns
                    Agregar(Tabla.TableName, Columna.ColumnName)
                Next
            Next
        Next

        Dim Fuente As String = IO.Path.Combine(Raiz(), "003_EVNOBEX", "src")
        For Each Archivo As String In IO.Directory.GetFiles(Fuente, "*.Designer.vb")
            Dim Nombre As String = IO.Path.GetFileName(Archivo).ToLowerInvariant
            If Not (Nombre.StartsWith("poa_telrelin") OrElse Nombre.StartsWith("servidorpoa")) Then Continue For
            Dim Actual As String = Nothing
            For Each Linea As String In IO.File.ReadAllLines(Archivo)
                ' For "Me.tableCat_Usuarios = New Cat_UsuariosDataTable()", group 2 gives
                ' "Cat_Usuarios" and the table is registered even if no column is found.
                Dim m As Text.RegularExpressions.Match = Buscar(Linea, "Me\.table(\w+) = New (\w+)DataTable\(\)")
                If m.Success Then Agregar(m.Groups(2).Value, Nothing)
                ' This regex tracks the class being read. "Partial Public Class
                ' Cat_UsuariosDataTable" sets Actual to "Cat_Usuarios", while a Row class or any
                ' other class resets it to Nothing. The lazy \w+? leaves the suffix to group 2.
                m = Buscar(Linea, "^\s*(?:Public |Partial |Friend )+Class (\w+?)(DataTable|Row)?\s*$")
                If m.Success Then Actual = If(m.Groups(2).Value = "DataTable", m.Groups(1).Value, Nothing)
                m = Buscar(Linea, "New Global\.System\.Data\.DataColumn\(""([^""]+)"", GetType")
                ' A DataColumn is counted only while inside a DataTable class, so columns built
                ' elsewhere are not attributed to a table.
                If m.Success AndAlso Actual IsNot Nothing Then Agregar(Actual, m.Groups(1).Value)
            Next
        Next
        Return Tablas
    End Function

    <Fact>
    Public Sub Every_Dataset_Table_And_View_Exists_With_Its_Columns()
        Dim Tablas As Dictionary(Of String, List(Of String)) = Tablas_De_Los_Datasets()
        ' These checks prove both sources produced data: a table, a view and a known column.
        ' Otherwise an empty dictionary would make the test pass without checking anything.
        Assert.Contains("Cat_Usuarios", Tablas.Keys)
        Assert.Contains("vsProyectos_Metas_indicadores", Tablas.Keys)
        Assert.Contains("Pass", Tablas("Cat_Usuarios"))

        Dim Faltan As New List(Of String)
        Using Cn As SqlClient.SqlConnection = BaseDatos.Abrir()
            For Each Tabla As KeyValuePair(Of String, List(Of String)) In Tablas
                ' A table with no known columns is queried with *. WHERE 1=0 returns no rows, so
                ' each query checks only the names and the shape.
                Dim Columnas As String = If(Tabla.Value.Count = 0, "*", String.Join(", ", Tabla.Value))
                Try
                    Using Cmd As New SqlClient.SqlCommand("SELECT " & Columnas & " FROM " & Tabla.Key & " WHERE 1=0", Cn),
                          Lector As SqlClient.SqlDataReader = Cmd.ExecuteReader()
                        ' A missing column usually fails the query and is caught below. This count
                        ' check flags the case where the query runs but returns a different number
                        ' of fields.
                        If Tabla.Value.Count > 0 AndAlso Lector.FieldCount <> Tabla.Value.Count Then Faltan.Add(Tabla.Key)
                    End Using
                Catch ex As SqlClient.SqlException
                    Faltan.Add(Tabla.Key & ": " & ex.Message)
                End Try
            Next
        End Using
        ' Every failing table is collected first, so one run reports all of them at once.
        Assert.Empty(Faltan)
    End Sub
End Class
