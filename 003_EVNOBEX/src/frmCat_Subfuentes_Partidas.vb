' Links a subfuente, given by _Id_Subfuente, to budget partidas chosen in two lists. The
' constructor fills lstCapitulos with level-1 partidas. Choosing a chapter reloads lstNivel_2 with
' that chapter's level-2 partidas, matched by its Num_Partida. Both lists keep Id_Partida in
' _Valores and Num_Partida in _Extras, in the same order as Items. Saving stores the chapter and
' then each selected level-2 row through the same stored procedure, then closes the form.
Imports NorveLor
Imports NorveLor.Procedimientos

Public Class frmCat_Subfuentes_Partidas
    ''' <summary>
    ''' Read by the caller after the form closes; stays False if the form is closed without saving
    ''' or the chapter save fails.
    ''' </summary>
    Public _Ok As Boolean = False
    Public _Id_Subfuente As Integer

    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Cargando todos los capítulos de partida
        Dim Proceso As New Procedimientos()
        Dim Tabla_Partidas_Nivel_1 As New DataTable
        Proceso._Obtener_Datos(Tabla_Partidas_Nivel_1, _Conexion, "_Cat_Partidas_xNivel", _
                               "@Nivel", 1, True, Nothing)

        If Proceso._Exito = Procedimientos.enumExito._Error Then
            Call MsgBox(Proceso._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For Fila As Integer = 0 To Tabla_Partidas_Nivel_1.Rows.Count - 1
                ' Display text joins number and name, so Num_Partida 1000 with Partida "Servicios"
                ' shows as "1000-Servicios"; this item's index matches the _Valores and _Extras
                ' entries added next.
                lstCapitulos.Items.Add(Tabla_Partidas_Nivel_1.Rows(Fila).Item("Num_Partida") & "-" & Tabla_Partidas_Nivel_1.Rows(Fila).Item("Partida"))

                lstCapitulos._Valores.Add(Tabla_Partidas_Nivel_1.Rows(Fila).Item("Id_Partida"))
                lstCapitulos._Extras.Add(Tabla_Partidas_Nivel_1.Rows(Fila).Item("Num_Partida"))
            Next
        End If

        Tabla_Partidas_Nivel_1.Dispose()
        Tabla_Partidas_Nivel_1 = Nothing

        Proceso = Nothing
    End Sub

    Private Sub lstCapitulos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstCapitulos.SelectedIndexChanged
        ' Clears first, so a deselected chapter leaves the second list empty instead of showing
        ' the previous chapter's rows.
        lstNivel_2.Items.Clear()
        lstNivel_2._Valores.Clear()
        lstNivel_2._Extras.Clear()

        If lstCapitulos.SelectedIndex > -1 Then
            Dim Proceso As New Procedimientos()
            Dim Tabla_Partidas As New DataTable
            Dim Parametros_Partidas(1) As strucParametros
            Parametros_Partidas(0).Agregar_Parametros("@Nivel", 2)
            ' The chapter's Num_Partida narrows level 2 to that chapter.
            Parametros_Partidas(1).Agregar_Parametros("@Num_Partida", lstCapitulos._Extra)

            Proceso._Obtener_Datos(Tabla_Partidas, _Conexion, "_Cat_Partidas_xNivel_xNumPartida", Parametros_Partidas, True, Nothing)
            If Proceso._Exito = Procedimientos.enumExito._Error Then
                Call MsgBox(Proceso._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
            Else
                For Fila As Integer = 0 To Tabla_Partidas.Rows.Count - 1
                    lstNivel_2.Items.Add(Tabla_Partidas.Rows(Fila).Item("Num_Partida") & "-" & Tabla_Partidas.Rows(Fila).Item("Partida"))

                    lstNivel_2._Valores.Add(Tabla_Partidas.Rows(Fila).Item("Id_Partida"))
                    lstNivel_2._Extras.Add(Tabla_Partidas.Rows(Fila).Item("Num_Partida"))
                Next
            End If

            Tabla_Partidas.Dispose()
            Tabla_Partidas = Nothing

            Parametros_Partidas = Nothing
            Proceso = Nothing
        End If
    End Sub

    Private Sub cmdPartida_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPartida_Guardar.Click
        ' Unless a chapter is selected, nothing is saved and the form stays open.
        If lstCapitulos.SelectedIndex > -1 Then
            Dim Proceso As New Procedimientos()
            Dim Parametros(2) As strucParametros
            Parametros(0).Agregar_Parametros("@Id_Subfuente", _Id_Subfuente)
            Parametros(1).Agregar_Parametros("@Id_Partida", lstCapitulos._Valor)
            Parametros(2).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

            Proceso._Actualizar_Datos(_Conexion, "_Cat_Subfuentes_Partidas_Guardar", Parametros, True, Nothing)

            ' An error whose message contains "PRIMARY" does not stop the save, so an existing
            ' chapter link still lets the level-2 rows be stored.
            If Proceso._Exito = Procedimientos.enumExito._Error And InStr(Proceso._Mensaje_Error, "PRIMARY") = 0 Then
                Call MsgBox(Proceso._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                Exit Sub
            Else
                ' SelectedIndices gives positions in Items, which index the parallel _Valores list
                ' to get each Id_Partida.
                For Fila As Integer = 0 To lstNivel_2.SelectedItems.Count - 1
                    Parametros = New strucParametros(2) {}
                    Parametros(0).Agregar_Parametros("@Id_Subfuente", _Id_Subfuente)
                    Parametros(1).Agregar_Parametros("@Id_Partida", lstNivel_2._Valores.Item(lstNivel_2.SelectedIndices(Fila)))
                    Parametros(2).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                    Proceso._Actualizar_Datos(_Conexion, "_Cat_Subfuentes_Partidas_Guardar", Parametros, True, Nothing)

                    ' Errors on a single row are only shown, and the loop goes on to the next row.
                    If Proceso._Exito = Procedimientos.enumExito._Error And InStr(Proceso._Mensaje_Error, "PRIMARY") = 0 AndAlso InStr(Proceso._Mensaje_Error, "PRIMARY") = 0 Then
                        Call MsgBox(Proceso._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    End If
                Next
            End If

            Parametros = Nothing
            Proceso = Nothing

            ' Set once the chapter step passes, even if some level-2 rows reported errors.
            _Ok = True

            Me.Close()
        End If
    End Sub

    Private Sub chkSeleccionar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeleccionar.CheckedChanged
        ' Unchecking leaves the current selection as it is.
        If chkSeleccionar.Checked = True Then
            For I = 0 To lstNivel_2.Items.Count - 1
                lstNivel_2.SelectedIndex = I
            Next
        End If
    End Sub
End Class
