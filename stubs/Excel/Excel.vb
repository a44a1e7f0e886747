' Stand-in for Microsoft.Office.Interop.Excel (Excel is a host program and there is no COM here).
' Only the members the code calls. A worksheet keeps the cells written to it; making the
' application visible saves the first sheet of each workbook as CSV in the temp folder, named
' after the window caption, and prints that path.
Namespace Microsoft.Office.Interop.Excel

    Public Enum XlRangeAutoFormat
        xlRangeAutoFormatSimple = -4154
    End Enum

    Public Class Application
        Private _Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        Public Property Visible As Boolean
            Get
                Return _Visible
            End Get
            Set(value As Boolean)
                _Visible = value
                ' Excel would show its window here. Instead, setting this to true writes each
                ' workbook's first sheet to a CSV file in the temp folder and prints the path.
                If value Then
                    For Each Libro As Workbook In Workbooks.Items
                        Console.WriteLine(Libro.Guardar_CSV())
                    Next
                End If
            End Set
        End Property

        ''' <summary>Closes the application; its workbooks go unsaved.</summary>
        Public Sub Quit()
            Workbooks.Items.Clear()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Friend ReadOnly Items As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim Libro As New Workbook
            Items.Add(Libro)
            Return Libro
        End Function
    End Class

    Public Class Window
        Public Property Caption As Object = "Libro1"
    End Class

    Public Class Workbook
        Private ReadOnly _Ventana As New Window
        Private ReadOnly _Hojas As New List(Of Worksheet) From {New Worksheet}

        Public ReadOnly Property Windows(ByVal Index As Object) As Window
            Get
                Return _Ventana
            End Get
        End Property

        Public ReadOnly Property Worksheets(ByVal Index As Object) As Worksheet
            Get
                ' Each workbook holds one sheet here, so only index 1 works and any other index
                ' throws.
                Return _Hojas(CInt(Index) - 1)
            End Get
        End Property

        ''' <summary>Writes the first sheet as CSV in the temp folder and returns the path.</summary>
        Friend Function Guardar_CSV() As String
            Dim Nombre As String = CStr(_Ventana.Caption)
            For Each c As Char In IO.Path.GetInvalidFileNameChars()
                Nombre = Nombre.Replace(c, "_"c)
            Next
            Dim Ruta As String = IO.Path.Combine(IO.Path.GetTempPath(), Nombre & ".csv")
            IO.File.WriteAllText(Ruta, _Hojas(0).CSV(), Text.Encoding.UTF8)
            Return Ruta
        End Function
    End Class

    Public Class Columns
        ''' <summary>
        ''' Fixed at 256, where Excel's .xlsx sheets have 16384 columns.
        ''' </summary>
        Public ReadOnly Property Count As Integer = 256
    End Class

    Public Class Range
        ''' <summary>
        ''' Does nothing, so no formatting reaches the CSV output.
        ''' </summary>
        Public Sub AutoFormat(ByVal Formato As XlRangeAutoFormat)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly _Celdas As New Dictionary(Of Integer, Dictionary(Of Integer, Object))

        Public ReadOnly Property Columns As New Columns

        Public Sub Activate()
        End Sub

        Public Property Cells(ByVal Fila As Integer, ByVal Columna As Integer) As Object
            Get
                Dim Renglon As Dictionary(Of Integer, Object) = Nothing
                Dim Valor As Object = Nothing
                If _Celdas.TryGetValue(Fila, Renglon) AndAlso Renglon.TryGetValue(Columna, Valor) Then Return Valor
                Return Nothing
            End Get
            Set(value As Object)
                If Not _Celdas.ContainsKey(Fila) Then _Celdas(Fila) = New Dictionary(Of Integer, Object)
                _Celdas(Fila)(Columna) = value
            End Set
        End Property

        ''' <summary>Setting a row writes the array's items into its cells from column 1.</summary>
        Public WriteOnly Property Rows(ByVal Fila As Integer) As Object
            Set(value As Object)
                Dim Columna As Integer = 1
                For Each Valor As Object In CType(value, Array)
                    Cells(Fila, Columna) = Valor
                    Columna += 1
                Next
            End Set
        End Property

        Public Function Range(ByVal Celda1 As Object, ByVal Celda2 As Object) As Range
            Return New Range
        End Function

        Friend Function CSV() As String
            Dim Texto As New Text.StringBuilder
            If _Celdas.Count = 0 Then Return ""
            Dim Ultima_Fila As Integer = 0
            For Each f As Integer In _Celdas.Keys
                Ultima_Fila = Math.Max(Ultima_Fila, f)
            Next
            For Fila As Integer = 1 To Ultima_Fila
                Dim Campos As New List(Of String)
                Dim Renglon As Dictionary(Of Integer, Object) = Nothing
                If _Celdas.TryGetValue(Fila, Renglon) Then
                    Dim Ultima_Columna As Integer = 0
                    For Each c As Integer In Renglon.Keys
                        If Renglon(c) IsNot Nothing AndAlso CStr(Renglon(c)) <> "" Then Ultima_Columna = Math.Max(Ultima_Columna, c)
                    Next
                    For Columna As Integer = 1 To Ultima_Columna
                        Dim Valor As String = If(Renglon.ContainsKey(Columna) AndAlso Renglon(Columna) IsNot Nothing, CStr(Renglon(Columna)), "")
                        If Valor.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then Valor = """" & Valor.Replace("""", """""") & """"
                        Campos.Add(Valor)
                    Next
                End If
                Texto.AppendLine(String.Join(",", Campos))
            Next
            Return Texto.ToString()
        End Function
    End Class
End Namespace
