' Job 22: a grid and a table exported to Excel through NorveLor reach the Excel stand-in's CSV.
Public Class ExportTests

    ''' <summary>
    ''' Each export is found by its title in the temporary folder, as "&lt;title&gt;.csv".
    ''' </summary>
    Private Shared Function Leer_CSV(ByVal Titulo As String) As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(IO.Path.GetTempPath(), Titulo & ".csv"))
    End Function

    <Fact>
    Public Sub Data_Grid_Exports_Visible_Columns_And_Rows()
        Using Ventana As New Form, Grid As New DataGridView
            Ventana.Controls.Add(Grid)
            Grid.Columns.Add("Clave", "Clave")
            Grid.Columns.Add("Nombre", "Nombre")
            Grid.Columns.Add("Oculta", "Oculta")
            Grid.Columns("Oculta").Visible = False
            For Each Columna As DataGridViewColumn In Grid.Columns
                Columna.ValueType = GetType(String)
            Next
            Grid.AllowUserToAddRows = False
            Grid.Rows.Add("001", "Uno", "x")
            Grid.Rows.Add("002", "Dos", "y")
            Ventana.Show()
            ' A GUID in the title gives each run its own CSV file, so an older file cannot satisfy
            ' the asserts.
            Dim Titulo As String = "Prueba_Grid_" & Guid.NewGuid.ToString("N")
            Call New NorveLor.Data_Grid()._Exportar_A_Excel(Grid, Titulo, Ventana)
            Dim Lineas As String() = Leer_CSV(Titulo)
            ' The hidden column is left out of both the header and the rows. The text values 001
            ' and 002 are expected with a leading apostrophe, "Uno" and "Dos" without one.
            Assert.Equal("Clave,Nombre", Lineas(0))
            Assert.Equal("'001,Uno", Lineas(1))
            Assert.Equal("'002,Dos", Lineas(2))
            ' Lines(3), between the last row and the count, is not checked. The count line comes
            ' two lines after the last row.
            Assert.Equal("Num. de registros: 2", Lineas(4))
            Assert.True(Ventana.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Data_Grid_Exports_The_Headers_Of_An_Empty_Grid()
        ' The Dialogos instance records any message box the export opens, so an empty grid must
        ' export without one.
        Using Cuadros As New Dialogos, Ventana As New Form, Grid As New DataGridView
            Ventana.Controls.Add(Grid)
            Grid.Columns.Add("Clave", "Clave")
            Grid.Columns.Add("Nombre", "Nombre")
            Grid.AllowUserToAddRows = False
            Ventana.Show()
            Dim Titulo As String = "Prueba_Grid_Vacio_" & Guid.NewGuid.ToString("N")
            Call New NorveLor.Data_Grid()._Exportar_A_Excel(Grid, Titulo, Ventana)
            Assert.Empty(Cuadros.Mensajes)
            Dim Lineas As String() = Leer_CSV(Titulo)
            Assert.Equal("Clave,Nombre", Lineas(0))
            ' With no rows, the count line moves up to index 2.
            Assert.Equal("Num. de registros: 0", Lineas(2))
        End Using
    End Sub

    <Fact>
    Public Sub Data_Table_Exports_Rows_With_Numbers_As_Values()
        Dim Tabla As New DataTable
        Tabla.Columns.Add("Clave", GetType(String))
        Tabla.Columns.Add("Importe", GetType(Decimal))
        Tabla.Rows.Add("A1", 12.5D)
        Dim Titulo As String = "Prueba_Tabla_" & Guid.NewGuid.ToString("N")
        Using Ventana As New Form
            ' The export runs with a window that is never shown.
            Call New NorveLor.Data_Table()._Exportar_A_Excel(Tabla, Titulo, Ventana)
        End Using
        Dim Lineas As String() = Leer_CSV(Titulo)
        Assert.Equal("Clave,Importe", Lineas(0))
        ' The decimal 12.5 is expected as 12.5 with no apostrophe, and the text A1 also bare.
        Assert.Equal("A1,12.5", Lineas(1))
    End Sub
End Class
