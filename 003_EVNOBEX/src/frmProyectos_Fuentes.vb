''' <summary>
''' A dialog for choosing a funding source and one of its sub-sources. The constructor fills the
''' source list from the "_Cat_Fuentes" query. Selecting a source reloads the sub-source list,
''' filtered by that source's Id. The add button accepts a choice only when a sub-source is selected
''' and, if the contribution box is shown, its amount is not zero.
''' </summary>
Public Class frmProyectos_Fuentes
    ''' <summary>
    ''' Set True only by cmdAgregar just before closing; any other way of closing leaves it False.
    ''' </summary>
    Public _Ok As Boolean = False

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()


        '''''''''''''''''''''''''''''''''''''''''
        'Cargar las fuentes de financiamiento'
        '''''''''''''''''''''''''''''''''''''''''
        Dim _Tabla As New DataTable
        Dim _Prc As NorveLor.Procedimientos = New NorveLor.Procedimientos

        _Prc._Obtener_Datos(_Tabla, _Conexion, "_Cat_Fuentes", Nothing, True, Nothing)
        ' Query failures are reported through _Exito and _Mensaje_Error rather than as exceptions,
        ' so the list is simply left empty.
        If _Prc._Exito = Procedimientos.enumExito._Error Then
            MsgBox(_Prc._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For _Fila As Integer = 0 To _Tabla.Rows.Count - 1
                lstFuentes.Items.Add(_Tabla.Rows(_Fila).Item("Num_Fuente") & " - " & _Tabla.Rows(_Fila).Item("Fuente"))
                ' Items and _Valores are appended in the same order, so each list position pairs a
                ' display text with its Id_Fuente.
                lstFuentes._Valores.Add(_Tabla.Rows(_Fila).Item("Id_Fuente"))
            Next
        End If
        _Tabla.Dispose()
        _Tabla = Nothing
        _Prc = Nothing

    End Sub

    Private Sub lstFuentess_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstFuentes.SelectedIndexChanged
        ' The lists are cleared together to stay aligned; with no fund selected or a failed
        ' query, the source list stays empty.
        lstSubfuente.Items.Clear()
        lstSubfuente._Valores.Clear()
        lstSubfuente._Extras.Clear()

        If lstFuentes.SelectedIndex > -1 Then
            Dim _Tabla As New DataTable
            Dim _Prc As NorveLor.Procedimientos = New NorveLor.Procedimientos

            ' The selected source's Id is passed as @Id_Fuente, so only that source's sub-sources
            ' come back.
            _Prc._Obtener_Datos(_Tabla, _Conexion, "_Cat_Subfuentes_Buscar_xIdFuente", "@Id_Fuente", lstFuentes._Valor, True, Nothing)
            If _Prc._Exito = Procedimientos.enumExito._Error Then
                MsgBox(_Prc._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For _Fila As Integer = 0 To _Tabla.Rows.Count - 1
                    lstSubfuente.Items.Add(_Tabla.Rows(_Fila).Item("Num_Subfuente") & " - " & _Tabla.Rows(_Fila).Item("Subfuente"))
                    lstSubfuente._Valores.Add(_Tabla.Rows(_Fila).Item("Id_Subfuente"))
                    ' _Extras holds the sub-source number at the same position as its Id in
                    ' _Valores.
                    lstSubfuente._Extras.Add(_Tabla.Rows(_Fila).Item("Num_Subfuente"))
                Next
            End If
            _Tabla.Dispose()
            _Tabla = Nothing
            _Prc = Nothing
        End If
    End Sub

    Private Sub cmdAgregar_Click(sender As Object, e As EventArgs) Handles cmdAgregar.Click
        ' With the contribution box hidden, a selected sub-source is enough; with nothing
        ' selected, clicking does nothing and shows no message.
        If txtAportacion.Visible = True Then
            If lstSubfuente.SelectedIndex > -1 Then
                ' An amount of 0 keeps the dialog open and returns focus to the box.
                If txtAportacion._Valor = 0 Then
                    MsgBox("Falta especificar la aportación de la fuente de financiamiento", MsgBoxStyle.Information, Me.Text)
                    txtAportacion.Focus()
                Else
                    _Ok = True
                    Me.Close()
                End If
            End If
        Else
            If lstSubfuente.SelectedIndex > -1 Then
                _Ok = True
                Me.Close()
            End If
        End If
    End Sub
End Class
