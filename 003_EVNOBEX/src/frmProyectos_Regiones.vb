''' <summary>
''' Lets the user pick a region, then a municipality, then a locality from three cascading lists,
''' and saves the chosen names against the project in _Id_Proyecto. The constructor fills the region
''' list. Picking a region loads its municipalities. Picking a municipality loads its localities
''' into vRs_Localidades, which the search box then filters without another query. Each list keeps
''' three parallel collections: the displayed items, _Valores holding ids and _Extras holding plain
''' names. Any clearing or filling must therefore touch all three together, or their indexes drift
''' apart.
''' </summary>
Public Class frmProyectos_Regiones
    Public _Ok As Boolean = False
    Public _Id_Proyecto As Integer

    ''' <summary>
    ''' Holds the last locality query result as a field so txtBusqueda can filter it later; it is
    ''' emptied whenever the region changes.
    ''' </summary>
    Private vRs_Localidades As New DataTable

    Private Sub lstRegiones_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRegiones.SelectedIndexChanged
        Dim i As Integer

        ' A new region invalidates both lower levels, so municipalities, localities and the cached
        ' locality table are emptied first; if no region is selected they simply stay empty.
        lstMunicipios.Items.Clear()
        lstMunicipios._Valores.Clear()
        lstMunicipios._Extras.Clear()

        lstLocalidades.Items.Clear()
        lstLocalidades._Valores.Clear()
        lstLocalidades._Extras.Clear()
        vRs_Localidades.Clear()

        If lstRegiones.SelectedIndex > -1 Then
            With New NorveLor.Procedimientos
                Dim Tabla As New DataTable

                ' Municipalities are queried by the region id taken from _Valores; on error the
                ' list is left empty and only a message is shown.
                ._Obtener_Datos(Tabla, _Conexion, "_Cat_Municipios_Buscar_xIdRegion", "@Id_Region", lstRegiones._Valor, True, Nothing)
                If ._Exito = NorveLor.Linkers.Error Then
                    MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                Else
                    For i = 0 To Tabla.Rows.Count - 1
                        lstMunicipios.Items.Add(Tabla.Rows(i).Item("Municipio"))
                        lstMunicipios._Valores.Add(Tabla.Rows(i).Item("Id_Municipio"))
                        ' The display text and _Extras both hold the municipality name; _Extras is
                        ' what the save sends, while _Valores feeds the locality query.
                        lstMunicipios._Extras.Add(Tabla.Rows(i).Item("Municipio"))
                    Next
                End If
                Tabla.Dispose()
                Tabla = Nothing
            End With
        End If

    End Sub

    Private Sub lstMunicipios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMunicipios.SelectedIndexChanged
        lstLocalidades.Items.Clear()
        lstLocalidades._Valores.Clear()
        lstLocalidades._Extras.Clear()
        ' Both a region and a municipality are needed because the locality query takes both ids.
        If lstRegiones.SelectedIndex > -1 AndAlso lstMunicipios.SelectedIndex > -1 Then
            With New NorveLor.Procedimientos
                Dim Parametros(1) As NorveLor.Procedimientos.strucParametros
                Dim i As Integer

                Parametros(0).Agregar_Parametros("@Id_Region", lstRegiones._Valor)
                Parametros(1).Agregar_Parametros("@Id_Municipio", lstMunicipios._Valor)
                ' Results land in the shared field rather than a local table so that typing in
                ' txtBusqueda can filter them afterwards.
                ._Obtener_Datos(vRs_Localidades, _Conexion, "_Cat_Localidades_Buscar_xIdRegion_xIdMunicipio", Parametros, True, Nothing)
                If ._Exito = NorveLor.Linkers.Error Then
                    MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                Else
                    For i = 0 To vRs_Localidades.Rows.Count - 1
                        lstLocalidades.Items.Add(vRs_Localidades.Rows(i).Item("Localidad"))
                        lstLocalidades._Valores.Add(vRs_Localidades.Rows(i).Item("Id_Localidad"))
                        lstLocalidades._Extras.Add(vRs_Localidades.Rows(i).Item("Localidad"))
                    Next
                End If
                Parametros = Nothing
            End With
        End If
    End Sub
    Private Sub cmdGuardar_Click(sender As System.Object, e As System.EventArgs) Handles cmdGuardar.Click
        ' Only the region is required; municipality and locality are optional.
        If lstRegiones.SelectedIndex = -1 Then
            MsgBox("Seleccione la Región que desea guardar", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
        Else
            With New NorveLor.Procedimientos
                Dim Parametros(4) As NorveLor.Procedimientos.strucParametros
                Parametros(0).Agregar_Parametros("@Id_Proyecto", _Id_Proyecto)
                Parametros(1).Agregar_Parametros("@Region", lstRegiones._Extra)
                If lstMunicipios.SelectedIndex = -1 Then
                    ' An unselected municipality or locality is sent as a single space rather than
                    ' as an empty or null value.
                    Parametros(2).Agregar_Parametros("@Municipio", " ")
                Else
                    Parametros(2).Agregar_Parametros("@Municipio", lstMunicipios._Extra)
                End If
                If lstLocalidades.SelectedIndex = -1 Then
                    Parametros(3).Agregar_Parametros("@Localidad", " ")
                Else
                    Parametros(3).Agregar_Parametros("@Localidad", lstLocalidades._Extra)
                End If
                Parametros(4).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                ._Actualizar_Datos(_Conexion, "_Proyectos_Regiones_Guardar", Parametros, True, _Transaccion)
                If ._Exito = NorveLor.Linkers.Error Then
                    MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                Else
                    ' _Ok is set only on success, which the closing check below relies on.
                    _Ok = True
                End If
                Parametros = Nothing
            End With
        End If
        ' The form closes only after a successful save. When no region is chosen or the save fails,
        ' _Ok stays False and the dialog remains open.
        If _Ok Then Close()
    End Sub

    Private Sub txtBusqueda_TextChanged(sender As Object, e As System.EventArgs) Handles txtBusqueda.TextChanged
        ' Until localities have been loaded, typing in the search box does nothing.
        If vRs_Localidades.Rows.Count > 0 Then
            ' LIKE with % on both sides matches the text anywhere in the name; the user text is
            ' escaped first so quotes and wildcards match literally.
            vRs_Localidades.DefaultView.RowFilter = "Localidad LIKE '%" & Escapar_Filtro(txtBusqueda.Text) & "%'"

            lstLocalidades.Items.Clear()
            lstLocalidades._Valores.Clear()
            lstLocalidades._Extras.Clear()

            ' The list is rebuilt from DefaultView, so only filtered rows appear and each row's id
            ' stays at the same index as its name.
            For i As Integer = 0 To vRs_Localidades.DefaultView.Count - 1
                lstLocalidades.Items.Add(vRs_Localidades.DefaultView.Item(i).Item("Localidad"))
                lstLocalidades._Valores.Add(vRs_Localidades.DefaultView.Item(i).Item("Id_Localidad"))
                lstLocalidades._Extras.Add(vRs_Localidades.DefaultView.Item(i).Item("Localidad"))
            Next

        End If
    End Sub

    ''' <summary>
    ''' Builds a literal fragment for a DataView LIKE pattern: a single quote is doubled so it
    ''' cannot end the string, and *, %, [ and ] are each wrapped in brackets. For example, a'b*
    ''' becomes a''b[*].
    ''' </summary>
    Private Function Escapar_Filtro(ByVal vTexto As String) As String
        Dim vResultado As New System.Text.StringBuilder
        For Each vCaracter As Char In vTexto
            If vCaracter = "'"c Then
                vResultado.Append("''")
            ElseIf "*%[]".IndexOf(vCaracter) > -1 Then
                vResultado.Append("[").Append(vCaracter).Append("]")
            Else
                vResultado.Append(vCaracter)
            End If
        Next
        Return vResultado.ToString()
    End Function

    Sub New()
        InitializeComponent()
        With New NorveLor.Procedimientos
            Dim Tabla As New DataTable
            Dim i As Integer
            ' Regions are loaded once, at construction, with no parameters.
            ._Obtener_Datos(Tabla, _Conexion, "_Cat_Regiones", Nothing, True, Nothing)
            If ._Exito = NorveLor.Linkers.Error Then
                MsgBox(._Mensaje_Error, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
            Else
                For i = 0 To Tabla.Rows.Count - 1
                    ' The list shows the number and name, such as 3-Norte, but _Extras stores only
                    ' the name, and that name is what the save sends as @Region.
                    lstRegiones.Items.Add(Tabla.Rows(i).Item("Num_Region") & "-" & Tabla.Rows(i).Item("Region"))
                    lstRegiones._Valores.Add(Tabla.Rows(i).Item("Id_Region"))
                    lstRegiones._Extras.Add(Tabla.Rows(i).Item("Region"))
                Next
            End If
            Tabla.Dispose()
            Tabla = Nothing
        End With
    End Sub

End Class
