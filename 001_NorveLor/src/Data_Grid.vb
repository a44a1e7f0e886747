' Helpers for a Windows Forms DataGridView that style columns from an array of column descriptors,
' copy the visible columns into a new Excel workbook through COM interop while a small progress
' window is shown, and move the current cell by position, by row index or by a value search. Every
' move places the cursor on the column returned by _Primera_Columna_Visible, because WinForms
' rejects a hidden cell as CurrentCell. Each public routine catches its own exceptions and shows
' them in a message box instead of passing them to the caller.
Imports System.Windows.Forms
Imports Microsoft.Office.Interop

Public Class Data_Grid

    ''' <summary>
    ''' Display settings for one grid column; Campo is the column name that _Aplicar_Estilo looks up
    ''' in the grid's Columns collection.
    ''' </summary>
    Public Structure struc_Estilo_Columna

        Dim Campo As String
        Dim Texto As String
        Dim Read_Only As Boolean
        Dim AutoSize As DataGridViewAutoSizeColumnMode
        Dim Ancho As Integer
        Dim Formato As String
        Dim Alineacion As DataGridViewContentAlignment

        ''' <summary>
        ''' Fills every field in one call. Because this is a structure, call it on an array element
        ''' such as arr(i).Agregar_Columna(...) so the element itself is changed; calling it on a
        ''' copy leaves the array untouched.
        ''' </summary>
        Public Sub Agregar_Columna(ByVal _Campo As String, ByVal _Texto As String, Optional ByVal _Read_Only As Boolean = True, Optional ByVal _AutoSize As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.AllCells, Optional ByVal _Ancho As Integer = 0, Optional ByVal _Formato As String = "", Optional ByVal Justificar As DataGridViewContentAlignment = DataGridViewContentAlignment.MiddleLeft)
            Campo = _Campo
            Texto = _Texto
            Read_Only = _Read_Only
            AutoSize = _AutoSize
            Ancho = _Ancho
            Formato = _Formato
            Alineacion = Justificar
        End Sub

    End Structure

    ''' <summary>
    ''' Target positions for _Mover_Registro_xPosicion.
    ''' </summary>
    Public Enum enumPosicion
        Inicial
        Anterior
        Siguiente
        Final
    End Enum

    ''' <summary>
    ''' With no descriptor array, only the grid-wide auto-size mode is set and column visibility is
    ''' left as it was. With an array, every column is hidden first and only the listed ones are
    ''' shown again, so a column left out of the array ends up hidden. An error on one entry ends
    ''' the loop: earlier entries and the hiding keep their effect, and later entries stay unstyled.
    ''' </summary>
    Public Sub _Aplicar_Estilo(ByRef _Grid As DataGridView, Optional ByRef _Campos() As struc_Estilo_Columna = Nothing)

        Try

            If IsNothing(_Campos) = True Then

                _Grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                Exit Sub

            End If

            ' Ocultamos todas las columnas
            Dim Cont As Integer

            For Cont = 0 To _Grid.Columns.Count - 1
                _Grid.Columns(Cont).Visible = False
            Next

            For Cont = 0 To _Campos.Length - 1

                _Grid.Columns(_Campos(Cont).Campo).Visible = True
                _Grid.Columns(_Campos(Cont).Campo).HeaderText = _Campos(Cont).Texto
                _Grid.Columns(_Campos(Cont).Campo).ReadOnly = _Campos(Cont).Read_Only

                ' Ancho is used only when AutoSize is None, and never below the column's minimum
                ' width. Otherwise the width comes from the auto-size mode.
                If _Campos(Cont).AutoSize = DataGridViewAutoSizeColumnMode.None Then
                    _Grid.Columns(_Campos(Cont).Campo).Width = Math.Max(_Campos(Cont).Ancho, _Grid.Columns(_Campos(Cont).Campo).MinimumWidth)
                Else
                    _Grid.Columns(_Campos(Cont).Campo).AutoSizeMode = _Campos(Cont).AutoSize
                End If

                ' An empty Formato clears any format string the column already had.
                _Grid.Columns(_Campos(Cont).Campo).DefaultCellStyle.Format = _Campos(Cont).Formato
                _Grid.Columns(_Campos(Cont).Campo).DefaultCellStyle.Alignment = _Campos(Cont).Alineacion

            Next

        Catch ex As Exception

            MsgBox(ex.Message + vbNewLine + vbNewLine + "Contacte con el Administrador del Sistema", MsgBoxStyle.Critical)

        End Try

    End Sub

    ''' <summary>
    ''' Disables the calling form while the export runs and re-enables it on both the success path
    ''' and the error path. The thread culture is switched to en-US while the workbook is built. It
    ''' is restored afterwards, by culture name on success and directly in the catch.
    ''' </summary>
    Public Sub _Exportar_A_Excel(ByRef _Grid As DataGridView, ByVal _Titulo As String, ByRef _Ventana As Windows.Forms.Form)

        _Ventana.Enabled = False

        Dim Windows As New Form
        Dim Cult As Globalization.CultureInfo = System.Threading.Thread.CurrentThread.CurrentCulture
        Dim Hoja_Excel_App As Excel.Application = Nothing

        Try

            Dim ProgressBar As New ProgressBar

            Windows.FormBorderStyle = FormBorderStyle.FixedToolWindow
            Windows.ControlBox = False

            Windows.Width = 300
            Windows.Height = 60

            Windows.StartPosition = FormStartPosition.CenterScreen
            Windows.Text = "Exportando a Excel"

            ProgressBar.Style = ProgressBarStyle.Continuous
            ProgressBar.Width = 290
            ProgressBar.Height = 30
            ProgressBar.Left = 2
            ProgressBar.Top = 3
            ProgressBar.Minimum = 0
            ' Maximum stays 0 until the row count is known.
            ProgressBar.Maximum = 0
            ProgressBar.Value = 0
            Windows.Controls.Add(ProgressBar)

            Windows.Show()
            ' Lets the progress window paint before Excel is started.
            Application.DoEvents()

            ' Creamos una instancia hacia la hoja de Excel
            Hoja_Excel_App = New Excel.Application
            Dim Hoja_Excel_Wk As Excel.Workbook
            Dim Hoja_Excel As Excel.Worksheet
            Dim Fila_Excel As Integer
            Dim Col_Excel As Integer
            Dim Num_Filas As Integer
            Dim Num_Cols As Integer

            Num_Filas = _Grid.Rows.Count
            Num_Cols = _Grid.Columns.Count

            Windows.Text = "Exportando... 0 de " + CStr(Num_Filas)

            ProgressBar.Minimum = 0
            ' Values run from 0 to Num_Filas-1. For example, 250 rows gives 0..249, and an empty
            ' grid keeps the range 0..0.
            ProgressBar.Maximum = Math.Max(Num_Filas - 1, 0)

            Application.DoEvents()

            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")
            Hoja_Excel_Wk = Hoja_Excel_App.Workbooks.Add
            Hoja_Excel_Wk.Windows(1).Caption = _Titulo
            Hoja_Excel = Hoja_Excel_Wk.Worksheets(1)
            Hoja_Excel.Activate()

            ' Volcamos los titulos de las columnas
            Col_Excel = 1
            ' The header goes in sheet row 1, and only visible columns are written. They are
            ' packed into consecutive sheet columns, so visible grid columns 0, 2 and 5 land in
            ' sheet columns 1, 2 and 3.
            For Cont = 0 To Num_Cols - 1
                If _Grid.Columns(Cont).Visible = True Then
                    Hoja_Excel.Cells(1, Col_Excel) = _Grid.Columns(Cont).HeaderText
                    Col_Excel = Col_Excel + 1
                End If
            Next

            ' Hacemos un bucle que recorre las filas de la biblioteca
            ' y las va escribiendo en la hoja de Excel
            Dim Datos As New ArrayList

            ' Grid row n is written to sheet row n+2, directly under the header.
            For Fila_Excel = 0 To Num_Filas - 1

                ProgressBar.Value = Fila_Excel
                Windows.Text = "Exportando... " + CStr(Fila_Excel + 1) + " de " + CStr(Num_Filas)

                Application.DoEvents()

                Datos.Clear()
                For Cont = 0 To Num_Cols - 1

                    Try

                        If _Grid.Columns(Cont).Visible = True Then
                            Dim Tipo As String = _Grid.Columns(Cont).ValueType.Name
                            ' Numeric-looking text gets a leading apostrophe so Excel stores it as
                            ' text; otherwise a value such as 00123 would become the number 123.
                            If Tipo = "String" Then
                                ' Comprobamos si es numerico y para convertir como STRING
                                If IsNumeric(_Grid.Rows(Fila_Excel).Cells(Cont).Value) Then
                                    Datos.Add("'" + _Grid.Rows(Fila_Excel).Cells(Cont).Value.ToString)
                                Else
                                    Datos.Add(_Grid.Rows(Fila_Excel).Cells(Cont).Value.ToString)
                                End If
                            ElseIf Tipo = "Byte[]" Then
                                ' Byte-array columns, such as images, are written as the
                                ' placeholder text "Foto".
                                Datos.Add("Foto")
                            Else
                                ' Other types are passed as raw values so Excel receives real
                                ' numbers and dates.
                                Datos.Add(_Grid.Rows(Fila_Excel).Cells(Cont).Value)
                            End If

                        End If

                    Catch ex As Exception

                        ' A failing cell, for example one whose Value is Nothing so ToString
                        ' throws, becomes an empty string. This keeps the later values in their
                        ' columns.
                        Datos.Add("")

                    End Try

                Next

                ' Pads the array with blanks up to the sheet's full column count so it can be
                ' assigned to the whole row in one COM call instead of one call per cell.
                For Cont = Num_Cols To Hoja_Excel.Columns.Count
                    Datos.Add("")
                Next

                ' A one-dimensional array assigned to a row range fills its cells from left to
                ' right.
                Hoja_Excel.Rows(Fila_Excel + 2) = Datos.ToArray

            Next

            Datos = Nothing

            ' Ponemos formato a las celdas
            Hoja_Excel.Cells(Fila_Excel + 3, 1) = "Num. de registros: " + CStr(_Grid.Rows.Count)

            ' The formatted block spans Num_Cols columns, which is the grid's full column count
            ' including hidden columns.
            Hoja_Excel.Range(Hoja_Excel.Cells(1, 1), Hoja_Excel.Cells(Fila_Excel + 3, Num_Cols)).AutoFormat(Excel.XlRangeAutoFormat.xlRangeAutoFormatSimple)

            ProgressBar.Dispose()
            ProgressBar = Nothing

            Windows.Close()
            Windows.Dispose()
            Windows = Nothing

            ' Doy el control de Excel al usuario
            Hoja_Excel = Nothing
            Hoja_Excel_Wk = Nothing
            ' Excel is shown and left running for the user. The worksheet and workbook are
            ' released only by dropping these references.
            Hoja_Excel_App.Visible = True
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(Cult.Name)
            Cult = Nothing

        Catch ex As Exception
            Windows.Close()
            Windows.Dispose()
            System.Threading.Thread.CurrentThread.CurrentCulture = Cult
            ' Excel is quit only if it has not yet been handed to the user, so a visible instance
            ' stays open.
            If Not IsNothing(Hoja_Excel_App) AndAlso Not Hoja_Excel_App.Visible Then Hoja_Excel_App.Quit()
            MsgBox(ex.Message + vbNewLine + vbNewLine + "Contacte con el Administrador del programa", MsgBoxStyle.Critical)
            _Ventana.Enabled = True
        End Try

        _Ventana.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns True when another step in the same direction is still possible. It returns False at
    ''' either end, for Inicial and Final, for an empty grid, and after a caught exception, since
    ''' the function's default value is False. Example: Siguiente from row 3 of 5 moves to row 4,
    ''' which is Count-1, so the result is False. A caller should stop stepping once it gets False,
    ''' because stepping past either end raises an index error that is caught and shown.
    ''' </summary>
    Public Function _Mover_Registro_xPosicion(ByRef _Grid As Windows.Forms.DataGridView, ByVal _Posicion As enumPosicion) As Boolean

        Try

            If _Grid.Rows.Count > 0 Then

                Select Case _Posicion

                    Case enumPosicion.Inicial

                        _Grid.CurrentCell = _Grid.Rows(0).Cells(_Primera_Columna_Visible(_Grid))
                        _Mover_Registro_xPosicion = False

                    Case enumPosicion.Anterior

                        ' With no current cell, both Anterior and Siguiente start at row 0.
                        If IsNothing(_Grid.CurrentCell) = True Then
                            _Grid.CurrentCell = _Grid.Rows(0).Cells(_Primera_Columna_Visible(_Grid))
                        Else
                            _Grid.CurrentCell = _Grid.Rows(_Grid.CurrentCell.RowIndex - 1).Cells(_Primera_Columna_Visible(_Grid))
                        End If

                        If _Grid.CurrentCell.RowIndex = 0 Then
                            _Mover_Registro_xPosicion = False
                        Else
                            _Mover_Registro_xPosicion = True
                        End If

                    Case enumPosicion.Siguiente

                        If IsNothing(_Grid.CurrentCell) = True Then
                            _Grid.CurrentCell = _Grid.Rows(0).Cells(_Primera_Columna_Visible(_Grid))
                        Else
                            _Grid.CurrentCell = _Grid.Rows(_Grid.CurrentCell.RowIndex + 1).Cells(_Primera_Columna_Visible(_Grid))
                        End If

                        If _Grid.CurrentCell.RowIndex = _Grid.Rows.Count - 1 Then
                            _Mover_Registro_xPosicion = False
                        Else
                            _Mover_Registro_xPosicion = True
                        End If

                    Case enumPosicion.Final

                        _Grid.CurrentCell = _Grid.Rows(_Grid.Rows.Count - 1).Cells(_Primera_Columna_Visible(_Grid))
                        _Mover_Registro_xPosicion = False


                End Select

            Else

                _Mover_Registro_xPosicion = False

            End If

        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + vbNewLine + "Contacte con el Administrador del Sistema", MsgBoxStyle.Critical)
        End Try

    End Function

    ''' <summary>
    ''' A row index one past the end is pulled back by one, so on a 5-row grid 5 becomes 4, for
    ''' example after the last row was removed. Larger indexes still fail and are shown in the
    ''' catch's message box.
    ''' </summary>
    Public Sub _Mover_Registro_xFila(ByRef _Grid As Windows.Forms.DataGridView, ByVal _Fila As Integer)

        Try

            If _Grid.Rows.Count > 0 Then

                ' Nos cubrimos la espalda por si se mueven de sitio sin darnos cuenta
                If _Fila > _Grid.Rows.Count - 1 Then _Fila = _Fila - 1

                _Grid.CurrentCell = _Grid.Rows.Item(_Fila).Cells(_Primera_Columna_Visible(_Grid))

            End If

        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + vbNewLine + "Contacte con el Administrador del Sistema", MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Requires DataSource to be a DataTable. The table's DefaultView is sorted by _Campo, and a
    ''' grid bound to a DataTable displays that view, so the grid is reordered. The index returned
    ''' by Find in the sorted view therefore matches the grid row index. The new sort stays in place
    ''' after the search.
    ''' </summary>
    Public Sub _Mover_Registro_xBusqueda(ByRef _Grid As Windows.Forms.DataGridView, ByVal _Campo As String, ByVal _Valor As String)

        Try
            If _Grid.Rows.Count > 0 Then

                CType(_Grid.DataSource, DataTable).DefaultView.Sort = _Campo

                Dim Indice As Integer

                Indice = CType(_Grid.DataSource, DataTable).DefaultView.Find(_Valor)

                ' Find returns -1 when no row matches, and then the current cell is left where it
                ' was.
                If Indice > -1 Then
                    _Grid.CurrentCell = _Grid.Rows(Indice).Cells(_Primera_Columna_Visible(_Grid))
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + vbNewLine + "Contacte con el Administrador del Sistema", MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the collection Index, not the DisplayIndex, of the first visible column, or 0 when
    ''' no column is visible.
    ''' </summary>
    Private Function _Primera_Columna_Visible(ByVal _Grid As DataGridView) As Integer
        ' Mono's Columns.GetFirstColumn always returns Nothing, so the columns are walked here.
        For Each Columna As DataGridViewColumn In _Grid.Columns
            If Columna.Visible Then Return Columna.Index
        Next
        Return 0
    End Function

End Class
