Public Class Data_Table

    ''' <summary>
    ''' This is the copy count that both print methods pass to PrintToPrinter. Set it before calling
    ''' them.
    ''' </summary>
    Public _No_Copias As Integer = 1


    ''' <summary>
    ''' Only element 0 of a margin array is read by the print methods.
    ''' </summary>
    Public Structure struc_Impresion_Margenes
        Dim Margen_Arriba As Integer
        Dim Margen_Izquierda As Integer
        Sub Agregar_Propieades(ByVal _Margen_Arriba As Integer, ByVal _Margen_Izquierda As Integer)
            Margen_Arriba = _Margen_Arriba
            Margen_Izquierda = _Margen_Izquierda
        End Sub
    End Structure

    ''' <summary>
    ''' This fills an already loaded report with the table, subreports and parameters, then shows
    ''' it, prints it, or asks the user which. Errors are shown in a message box and are not
    ''' rethrown.
    ''' </summary>
    Public Sub _Imprimir_A_CrystalReports(ByRef _Rs_Datos As DataTable, _
                                          ByRef _rptReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument, _
                                          ByVal _Titulo As String, _
                                          ByVal _Imprimir_A As enumImprimir, _
                                          Optional ByVal _Parametros_RPT() As Procedimientos.strucParametros = Nothing, _
                                          Optional ByVal _Impresora As String = Nothing, _
                                          Optional ByVal _Impresora_Margenes() As struc_Impresion_Margenes = Nothing, _
                                          Optional ByRef _SubReportes() As struc_SubReportes = Nothing)
        Try
            If Not IsNothing(_Impresora) Then _rptReporte.PrintOptions.PrinterName = _Impresora
            If Not IsNothing(_Impresora_Margenes) Then
                Dim _Ficha_Impresora As CrystalDecisions.Shared.PageMargins
                _Ficha_Impresora = New CrystalDecisions.Shared.PageMargins
                _Ficha_Impresora = _rptReporte.PrintOptions.PageMargins
                _Ficha_Impresora.topMargin = _Impresora_Margenes(0).Margen_Arriba
                _Ficha_Impresora.leftMargin = _Impresora_Margenes(0).Margen_Izquierda
                _rptReporte.PrintOptions.ApplyPageMargins(_Ficha_Impresora)
                _Ficha_Impresora = Nothing
            End If
            ' ToTable copies only the rows and order the view shows, so any filter or sort on the
            ' DefaultView carries into the report.
            _rptReporte.SetDataSource(_Rs_Datos.DefaultView.ToTable)

            'Cargar subreportes
            If Not IsNothing(_SubReportes) Then
                Dim _indice_reportes As Integer
                Dim _indice_subreportes As Integer
                For _indice_reportes = 0 To _rptReporte.Subreports.Count - 1
                    For _indice_subreportes = 0 To _SubReportes.Length - 1
                        ' Subreports are matched by name. A subreport with no matching entry keeps
                        ' its data. If two entries share a name, the later one is applied last.
                        If _rptReporte.Subreports(_indice_reportes).Name = _SubReportes(_indice_subreportes).Reporte Then
                            _rptReporte.Subreports(_indice_reportes).SetDataSource(_SubReportes(_indice_subreportes).Rs_Datos)
                        End If
                    Next
                Next
            End If

            'Cargar parámetros
            If Not IsNothing(_Parametros_RPT) Then
                Dim _indice_parametro As Integer
                For _indice_parametro = 0 To _Parametros_RPT.Length - 1
                    _rptReporte.SetParameterValue(_Parametros_RPT(_indice_parametro).Nombre, _Parametros_RPT(_indice_parametro).Valor)
                Next
            End If
            'Enviar reporte a pantalla o a la impresora
            If _Titulo <> "INICIALIZAR" Then
                If _rptReporte.IsLoaded = True Then
                    ' If the user picks Cancel, _Imprimir_A stays Preguntar, no Case matches, and
                    ' nothing is shown or printed.
                    If _Imprimir_A = enumImprimir.Preguntar Then
                        Dim _Preguntar As Integer
                        _Preguntar = MsgBox("Enviar a pantalla -> [Si]" & vbNewLine & _
                                             "Enviar a impresora -> [No]", MsgBoxStyle.YesNoCancel, _Titulo)
                        If _Preguntar = vbYes Then
                            _Imprimir_A = enumImprimir.Pantalla
                        ElseIf _Preguntar = vbNo Then
                            _Imprimir_A = enumImprimir.Impresora
                        End If
                    End If
                    Select Case _Imprimir_A
                        Case enumImprimir.Impresora
                            ' The second argument turns collation off. Start and end page 0 print
                            ' every page. The copy count comes from _No_Copias.
                            _rptReporte.PrintToPrinter(_No_Copias, False, 0, 0)
                        Case enumImprimir.Pantalla
                            'Mostrar el visualizador de los Crystal Reports
                            Dim _frm_Visualizador As New System.Windows.Forms.Form()
                            Dim _Visualizador As New CrystalDecisions.Windows.Forms.CrystalReportViewer()
                            _frm_Visualizador.SuspendLayout()
                            With _Visualizador
                                .ActiveViewIndex = 0
                                .Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right Or System.Windows.Forms.AnchorStyles.Bottom
                                .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                                .Location = New System.Drawing.Point(1, 1)
                                .Name = "crVisualizador"
                                .ReportSource = _rptReporte
                                .Size = New System.Drawing.Size(782, 547)
                                .TabIndex = 0
                                .ShowRefreshButton = False
                            End With
                            _frm_Visualizador.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
                            _frm_Visualizador.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
                            _frm_Visualizador.ClientSize = New System.Drawing.Size(784, 562)
                            _frm_Visualizador.Controls.Add(_Visualizador)
                            _frm_Visualizador.Name = "frmFormulario"
                            _frm_Visualizador.Text = "Reporte: " & _Titulo
                            _frm_Visualizador.WindowState = System.Windows.Forms.FormWindowState.Maximized
                            _frm_Visualizador.ResumeLayout(False)
                            ' The form is modal, so the viewer and form are only disposed after
                            ' the user closes it.
                            _frm_Visualizador.ShowDialog()
                            _Visualizador.Dispose()
                            _Visualizador = Nothing
                            _frm_Visualizador.Close()
                            _frm_Visualizador.Dispose()
                            _frm_Visualizador = Nothing
                    End Select
                Else
                    'Mostrar mensaje
                    MsgBox("No se puede visualizar el reporte..." & vbNewLine & "Contacte con el administrador del Sistema", MsgBoxStyle.Information, "QuaroNor")
                End If
            End If
        Catch ex As Exception
            'Mostrar mensaje
            MsgBox(ex.Message & vbNewLine & "Contacte con el administrador del programa", MsgBoxStyle.Critical, "QuaroNor")
        End Try
    End Sub

    ''' <summary>
    ''' This writes the visible rows of the table to a new Excel workbook: headers in row 1, data
    ''' from row 2, and a record count below. A progress window is shown while it runs.
    ''' </summary>
    Sub _Exportar_A_Excel(ByRef _Rs_Datos As DataTable, _
                          ByVal _Titulo As String, _
                          ByRef _Ventana As System.Windows.Forms.Form)
        ' The calling window stays disabled for the whole export. Both the success path and the
        ' error path enable it again.
        _Ventana.Enabled = False
        Dim frmTitulo As System.Windows.Forms.Form = Nothing
        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim cultInfoActual As System.Globalization.CultureInfo = Nothing
        Try
            'Creamos la ventana del progresbar
            Dim ProgressBar As New System.Windows.Forms.ProgressBar
            frmTitulo = New System.Windows.Forms.Form
            frmTitulo.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
            frmTitulo.ControlBox = False
            frmTitulo.Width = 300
            frmTitulo.Height = 60
            frmTitulo.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            frmTitulo.Text = "Exportando a Excel"
            ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
            ProgressBar.Width = 290
            ProgressBar.Height = 30
            ProgressBar.Left = 2
            ProgressBar.Top = 3
            ProgressBar.Minimum = 0
            ProgressBar.Maximum = 0
            ProgressBar.Value = 0
            frmTitulo.Controls.Add(ProgressBar)
            frmTitulo.Show()
            ' The export runs on the UI thread, so DoEvents lets the progress window paint before
            ' Excel starts.
            System.Windows.Forms.Application.DoEvents()
            'Fin creacion ventana


            'variables que utilizaremos
            Dim cntCol, cntFil As Integer
            Dim totFil, totCol As Integer
            oExcel = New Microsoft.Office.Interop.Excel.Application

            'Demasiado codigo para explicar
            'Ni se me ocurre como explicar los objetos, metodos y propiedades
            'de visual basic para office
            'De todas formas es un monton de codigo que es casi incomprensible
            'excepto para los amantes de Excel
            Dim oBook As Microsoft.Office.Interop.Excel.Workbook
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet

            'recogemos el total de filas
            totFil = _Rs_Datos.DefaultView.Count
            'recogemos el total de columnas
            totCol = _Rs_Datos.Columns.Count

            'creamos el progresbar
            frmTitulo.Text = "Exportando... 0 de " & totFil
            ProgressBar.Minimum = 0
            ' Value runs from 0 to totFil - 1, so that is the maximum. With no rows the maximum
            ' stays 0.
            If totFil > 0 Then ProgressBar.Maximum = totFil - 1
            System.Windows.Forms.Application.DoEvents()

            '#### IMPORTANTE
            'esta linea signoficia que nuestra aplicacion sera en Ingles
            'es decir, formatos de numero y fecha americanos
            'si comentamos la linea, la aplicacion funcionara
            'con la configuracion regional de nuestro ordenador
            'Luego pondremos el valor que habia en Excel
            'para no interferir con otras aplicaciones
            cultInfoActual = System.Threading.Thread.CurrentThread.CurrentCulture
            ' Excel interop runs under en-US from here on. The previous culture is kept in
            ' cultInfoActual and put back when the export ends.
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("en-US")

            'creamos el libro de trabajo
            oBook = oExcel.Workbooks.Add

            'Proporcionamos un titulo a la ventana que continene el libro
            'El titulo es el texto de la barra de titulo de Excel
            oBook.Windows(1).Caption = _Titulo

            'Seleccionamos la 1ª hoja del libro
            oSheet = oBook.Worksheets(1)
            oSheet.Activate()

            ';=============================================
            'Creamos las cabeceras en la 1ª fila del libro

            For cntCol = 0 To totCol - 1
                'Indicamos el valor
                oSheet.Cells(1, cntCol + 1) = _Rs_Datos.Columns(cntCol).ColumnName
            Next

            'creamos array temporal para pasar los valores a excel
            Dim arrTmp As New System.Collections.ArrayList

            For cntFil = 0 To totFil - 1

                '#### IMPORTANTE
                'Configuramos la barra de progreso
                ProgressBar.Value = cntFil

                '#### IMPORTANTE
                'Tambien es importante escribir la informacion
                '(sobre todo si el volumen de datos es grande) al final de cada pasada
                'en lugar de ir acumulandola en el libro y que se "coma" la memoria

                frmTitulo.Text = "Exportando... " & cntFil + 1 & " de " & totFil
                ' DoEvents on every row lets the title and bar repaint during a long export.
                System.Windows.Forms.Application.DoEvents()

                'Limpiamos la fila
                arrTmp.Clear()

                'recorremos todas las filas, y por cada fila todas las columnas
                'e vamos indicando el valor de cada celda de la tabla
                For cntCol = 0 To totCol - 1

                    'Si produce algun error asignamos una cadena vacia

                    Try
                        'Indicamos el valor
                        Select Case _Rs_Datos.Columns(cntCol).DataType.Name 'Nos devuelve el tipo de dato por columna. Ejemplo: String
                            Case "String"
                                ' Numeric-looking text gets a leading apostrophe so Excel keeps it
                                ' as text, for example "007" is not turned into 7.
                                If IsNumeric(_Rs_Datos.DefaultView(cntFil)(cntCol)) Then
                                    'Almacena el número en tipo texto
                                    arrTmp.Add("'" & _Rs_Datos.DefaultView(cntFil)(cntCol).ToString)
                                Else
                                    arrTmp.Add(_Rs_Datos.DefaultView(cntFil)(cntCol).ToString)
                                End If
                            Case "Byte[]"
                                'Las imagenes almacenadas en la B.D. como tipo BINARY
                                'se exportan como el texto Foto
                                arrTmp.Add("Foto")
                            Case Else
                                ' Other types go in as raw values, so Excel gets numbers and dates
                                ' rather than text.
                                arrTmp.Add(_Rs_Datos.DefaultView(cntFil)(cntCol))
                        End Select
                    Catch ex As Exception
                        ' A cell that cannot be read becomes an empty string, so the later columns
                        ' stay in their places.
                        arrTmp.Add("")
                    End Try

                Next
                'Asignamos una cadena vacía hasta alcanzar el No. de columnas de la hoja de Excel
                For cntCol = totCol To oSheet.Columns.Count
                    arrTmp.Add("")
                Next

                'Efectuamos la exportacion
                oSheet.Rows(cntFil + 2) = arrTmp.ToArray
            Next

            'liberamos el ArrayList temporal
            arrTmp = Nothing

            'Agregar etiqueta con la cantidad de regitros
            oSheet.Cells(cntFil + 3, 1) = "Num. de registros: " & totFil

            'Damos un toque bonito a la Hoja (algunas opciones de Formato)
            oSheet.Range(oSheet.Cells(1, 1), oSheet.Cells(cntFil + 3, totCol)).AutoFormat(Microsoft.Office.Interop.Excel.XlRangeAutoFormat.xlRangeAutoFormatSimple)

            ProgressBar.Dispose()
            ProgressBar = Nothing
            frmTitulo.Close()
            frmTitulo.Dispose()
            frmTitulo = Nothing
            oSheet = Nothing
            oBook = Nothing
            ' Excel only becomes visible at the end. The workbook is left open and unsaved for the
            ' user.
            oExcel.Visible = True

            'Recuperamos la configuracion regional
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo((cultInfoActual.Name))
            cultInfoActual = Nothing
        Catch moExc As Exception
            If Not IsNothing(cultInfoActual) Then System.Threading.Thread.CurrentThread.CurrentCulture = cultInfoActual
            If Not IsNothing(frmTitulo) Then
                frmTitulo.Close()
                frmTitulo.Dispose()
            End If
            If Not IsNothing(oExcel) AndAlso Not oExcel.Visible Then oExcel.Quit()
            'Mostramos el mensaje de error
            'sin ir mas lejos, una excepcion si no encuentra Excel en el equipo
            MsgBox(moExc.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del programa", MsgBoxStyle.Critical)
            _Ventana.Enabled = True
            Exit Sub
        End Try

        _Ventana.Enabled = True
    End Sub

    ''' <summary>
    ''' This works like _Imprimir_A_CrystalReports, except that it loads the template from the path
    ''' in _Reporte and disposes the report document when done.
    ''' </summary>
    Public Sub _Imprimir_A_CrystalReports_Ext(ByRef _Rs_Datos As DataTable, _
                                              ByVal _Reporte As String, _
                                              ByVal _Titulo As String, _
                                              ByVal _Imprimir_A As enumImprimir, _
                                              Optional ByVal _Parametros_RPT() As Procedimientos.strucParametros = Nothing, _
                                              Optional ByVal _Impresora As String = Nothing, _
                                              Optional ByVal _Impresora_Margenes() As struc_Impresion_Margenes = Nothing, _
                                              Optional ByRef _SubReportes() As struc_SubReportes = Nothing)
        Dim _rptReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        Try
            'Asignar el reporte
            _rptReporte = New CrystalDecisions.CrystalReports.Engine.ReportDocument
            _rptReporte.FileName = _Reporte 'Variable almacenada en memoria
            ' The template is opened from a temporary copy of the file, not from the file itself.
            _rptReporte.Load(_Reporte, CrystalDecisions.Shared.OpenReportMethod.OpenReportByTempCopy) 'Ruta de acceso
            'Cargar el reporte
            If _rptReporte.IsLoaded = True Then
                If Not IsNothing(_Impresora) Then _rptReporte.PrintOptions.PrinterName = _Impresora
                If Not IsNothing(_Impresora_Margenes) Then
                    Dim _Ficha_Impresora As CrystalDecisions.Shared.PageMargins
                    _Ficha_Impresora = New CrystalDecisions.Shared.PageMargins
                    _Ficha_Impresora = _rptReporte.PrintOptions.PageMargins
                    _Ficha_Impresora.topMargin = _Impresora_Margenes(0).Margen_Arriba
                    _Ficha_Impresora.leftMargin = _Impresora_Margenes(0).Margen_Izquierda
                    _rptReporte.PrintOptions.ApplyPageMargins(_Ficha_Impresora)
                    _Ficha_Impresora = Nothing
                End If
                _rptReporte.SetDataSource(_Rs_Datos.DefaultView.ToTable)

                'Cargar subreportes
                If Not IsNothing(_SubReportes) Then
                    Dim _indice_reportes As Integer
                    Dim _indice_subreportes As Integer
                    For _indice_reportes = 0 To _rptReporte.Subreports.Count - 1
                        For _indice_subreportes = 0 To _SubReportes.Length - 1
                            If _rptReporte.Subreports(_indice_reportes).Name = _SubReportes(_indice_subreportes).Reporte Then
                                _rptReporte.Subreports(_indice_reportes).SetDataSource(_SubReportes(_indice_subreportes).Rs_Datos)
                            End If
                        Next
                    Next
                End If

                'Cargar parámetros
                If Not IsNothing(_Parametros_RPT) Then
                    Dim _indice_parametro As Integer
                    For _indice_parametro = 0 To _Parametros_RPT.Length - 1
                        _rptReporte.SetParameterValue(_Parametros_RPT(_indice_parametro).Nombre, _Parametros_RPT(_indice_parametro).Valor)
                    Next
                End If
                'Enviar reporte a pantalla o a la impresora
                If _Titulo <> "INICIALIZAR" Then
                    If _Imprimir_A = enumImprimir.Preguntar Then
                        Dim _Preguntar As Integer
                        _Preguntar = MsgBox("Enviar a pantalla -> [Si]" & vbNewLine & _
                                             "Enviar a impresora -> [No]", MsgBoxStyle.YesNoCancel, _Titulo)
                        If _Preguntar = vbYes Then
                            _Imprimir_A = enumImprimir.Pantalla
                        ElseIf _Preguntar = vbNo Then
                            _Imprimir_A = enumImprimir.Impresora
                        End If
                    End If
                    Select Case _Imprimir_A
                        Case enumImprimir.Impresora
                            _rptReporte.PrintToPrinter(_No_Copias, False, 0, 0)
                        Case enumImprimir.Pantalla
                            'Mostrar el reporte
                            Dim _Formulario As New Windows.Forms.Form
                            Dim _CR As New CrystalDecisions.Windows.Forms.CrystalReportViewer
                            _CR.ReportSource = _rptReporte
                            _CR.ShowRefreshButton = False
                            _Formulario.Controls.Add(_CR)
                            _CR.Controls.Item(0).Left = 10
                            _CR.Controls.Item(0).Top = 10
                            _CR.Controls.Item(0).Width = _CR.Width - 25
                            _CR.Controls.Item(0).Height = _CR.Height - 50
                            _CR.Controls.Item(0).Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
                            _Formulario.ShowInTaskbar = True
                            _Formulario.WindowState = FormWindowState.Maximized
                            _CR.Cursor = Cursors.Default
                            _CR.Text = _Titulo
                            _CR.Show()
                            ' The form is modal, so the report document is only disposed after
                            ' the user closes it.
                            _Formulario.ShowDialog()
                    End Select
                End If
            Else
                'Mostrar mensaje
                MsgBox("No se puede visualizar el reporte..." & vbNewLine & "Contacte con el administrador del Sistema", MsgBoxStyle.Information, "QuaroNor")
            End If
            _rptReporte.Dispose()
            _rptReporte = Nothing
        Catch ex As Exception
            'Mostrar mensaje
            MsgBox(ex.Message & vbNewLine & "Contacte con el administrador del programa", MsgBoxStyle.Critical, "QuaroNor")
        Finally
            If Not IsNothing(_rptReporte) Then _rptReporte.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reporte must equal the subreport's Name in the template for Rs_Datos to be applied.
    ''' </summary>
    Structure struc_SubReportes
        Dim Rs_Datos As DataTable
        Dim Reporte As String
        Sub Agregar_Parametros(ByRef _Rs_Datos As DataTable, _
                               ByVal _Reporte As String)
            Rs_Datos = _Rs_Datos
            Reporte = _Reporte
        End Sub
    End Structure

    ''' <summary>
    ''' Preguntar asks the user at run time whether to show or print the report.
    ''' </summary>
    Enum enumImprimir
        Pantalla
        Impresora
        Preguntar
        ' Other names the forms give the same targets.
        Imprimir = Impresora
        Vista_Preliminar = Pantalla
        Vista_Previa = Pantalla
        VistaPreliminar = Pantalla
    End Enum

End Class
