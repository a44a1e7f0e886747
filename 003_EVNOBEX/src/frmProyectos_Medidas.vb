' Lets the user pick a unit of measure for an activity, grouped by classification. The constructor
' fills lstClasificaciones from a stored procedure. Choosing a classification runs
' _Cargar_Medidas, which fills lstMedidas with names and a parallel _Valores list with their ids.
' The add and delete buttons write through Procedimientos and then call _Cargar_Medidas again so
' the list shows the change. cmdAgregar sets _Ok and closes, and the caller then reads _Ok and the
' selection.
Imports NorveLor

Public Class frmProyectos_Medidas

    ''' <summary>
    ''' Stays False unless cmdAgregar closes the form with a unit selected, so closing by any other
    ''' way reads as a cancel.
    ''' </summary>
    Public _Ok As Boolean = False

    Sub New()

        'Esta llamada es exigida por el diseñador.
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Dim Dt_Datos As New DataTable
        Dim Bs As New Procedimientos

        ' Fills Dt_Datos with every classification; on failure only the error message is shown and
        ' the list stays empty.
        Bs._Obtener_Datos(Dt_Datos, _Conexion, "_Cat_Medidas_Clasificaciones")

        If Bs._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Bs._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For i = 0 To Dt_Datos.Rows.Count - 1
                lstClasificaciones.Items.Add(Dt_Datos.Rows(i).Item("Clasificacion"))
            Next i
        End If
        Dt_Datos.Dispose() : Dt_Datos = Nothing
        Bs = Nothing

        ' Only users of type ADMINISTRADOR get the delete button made visible here; for others it
        ' keeps its designer setting.
        If _Usuario.Tipo_Usuario = "ADMINISTRADOR" Then cmdMedida_Eliminar.Visible = True

    End Sub

    Private Sub lstClasificaciones_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstClasificaciones.SelectedIndexChanged
        _Cargar_Medidas()
    End Sub

    ''' <summary>
    ''' Clears names and ids together so index i in Items always matches index i in _Valores; with
    ''' no classification selected both lists stay empty.
    ''' </summary>
    Private Sub _Cargar_Medidas()

        lstMedidas.Items.Clear()
        lstMedidas._Valores.Clear()

        If lstClasificaciones.SelectedIndex > -1 Then

            Dim Dt_Datos As New DataTable
            Dim Bs As New Procedimientos

            Bs._Obtener_Datos(Dt_Datos, _Conexion, "_Cat_Medidas_Buscar_xClasificacion", "@Clasificacion", lstClasificaciones.SelectedItem)

            If Bs._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Bs._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For i = 0 To Dt_Datos.Rows.Count - 1
                    lstMedidas.Items.Add(Dt_Datos.Rows(i).Item("Medida"))
                    ' Added in the same loop pass as the name, keeping the two lists aligned row
                    ' by row.
                    Me.lstMedidas._Valores.Add(Dt_Datos.Rows(i).Item("Id_Medida"))
                Next i
            End If
            Dt_Datos.Dispose() : Dt_Datos = Nothing
            Bs = Nothing

        End If

    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        If lstMedidas.SelectedIndex > -1 Then
            _Ok = True
            ' Closing ends the dialog but keeps the instance, so the caller
            ' can still read _Ok and the selected measure.
            Me.Close()
        Else
            MsgBox("Seleccione la medida de la actividad", MsgBoxStyle.Information, Me.Text)
        End If
    End Sub


    Private Sub cmdMedida_Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMedida_Agregar.Click

        If lstClasificaciones.SelectedIndex = -1 Then
            MsgBox("Seleccione una clasificación para la unidad de medida", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        Dim x As New frmInput_TextBox
        x.Text = "Nueva unidad de medida"
        x.lblMensaje.Text = "Clasificación: " & lstClasificaciones.SelectedItem
        x.txtValor.MaxLength = 50
        x.ShowDialog()

        If x._Ok = True Then
            ' Blank or whitespace-only input saves nothing, but the input form is still disposed
            ' below.
            If x.txtValor.Text.Trim <> "" Then

                Dim vProcedimientos As New Procedimientos
                ' A VB upper bound of 3 gives four slots, 0 to 3, one per parameter.
                Dim _Datos(3) As Procedimientos.strucParametros

                ' The new unit is sent with @Id_Medida 0 because it has no loaded id yet.
                _Datos(0).Agregar_Parametros("@Id_Medida", 0)
                _Datos(1).Agregar_Parametros("@Clasificacion", lstClasificaciones.SelectedItem.ToString)
                _Datos(2).Agregar_Parametros("@Medida", x.txtValor.Text.Trim)
                _Datos(3).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                vProcedimientos._Actualizar_Datos(_Conexion, "_Cat_Medidas_Guardar", _Datos)

                If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Else
                    ' Reloads the current classification so the saved unit appears in lstMedidas.
                    _Cargar_Medidas()
                End If
                vProcedimientos = Nothing
                _Datos = Nothing

            End If
        End If

        ' Runs on every path out of the prompt, including cancel and empty input.
        x.Close()
        x.Dispose()
        x = Nothing

    End Sub

    Private Sub cmdMedida_Eliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMedida_Eliminar.Click

        If lstMedidas.SelectedIndex = -1 Then
            MsgBox("Seleccione la unidad de medida que desea eliminar", MsgBoxStyle.Information, Me.Text)
            Exit Sub
        End If

        If MsgBox("¿Eliminar esta Unidad de medida? " & vbCrLf & "" & vbCrLf & "" & lstMedidas.SelectedItem.ToString, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then

            Dim vProcedimientos As New Procedimientos

            ' Sends lstMedidas._Valor as the id of the unit to remove.
            vProcedimientos._Actualizar_Datos(_Conexion, "_Cat_Medidas_Eliminar", "@Id_Medida", lstMedidas._Valor)

            If vProcedimientos._Exito = Procedimientos.enumExito._Error Then
                MsgBox(vProcedimientos._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                ' The reload clears lstMedidas, so no unit stays selected after a delete.
                _Cargar_Medidas()
            End If
            vProcedimientos = Nothing

        End If

    End Sub


End Class
