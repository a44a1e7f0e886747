''' <summary>
''' Lets the user choose a department and then one of its sub-departments, both loaded through
''' stored procedures into two lists. The constructor fills the department list, selecting a
''' department reloads the sub-department list, and the add button closes the form. Each list keeps
''' side collections indexed like its Items, so an entry's id sits at the same position as its text.
''' </summary>
Public Class frmProyectos_Dependencias
    Public _Ok As Boolean = False

    Public Sub New()
        InitializeComponent()

        Dim Tabla As New DataTable
        Dim Cmd As New NorveLor.Procedimientos

        ' A branch id of "0" loads every department; any other value is sent as @Id_Dependencia to
        ' filter the list.
        If _Usuario.Id_Sucursal = "0" Then
            Cmd._Obtener_Datos(Tabla, _Conexion, "_Cat_Dependencias", Nothing, True, Nothing)
        Else
            Cmd._Obtener_Datos(Tabla, _Conexion, "_Cat_Dependencias_Buscar", "@Id_Dependencia", _Usuario.Id_Sucursal, True, Nothing)
        End If

        ' On error the list stays empty, and the table is still disposed below.
        If Cmd._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Cmd._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
        Else
            For I As Integer = 0 To Tabla.Rows.Count - 1
                ' A row with Num_Dependencia 4 shows as "4-" plus its name, and its id goes in at
                ' the same index.
                lstDependencias.Items.Add(Tabla.Rows(I).Item("Num_Dependencia") & "-" & Tabla.Rows(I).Item("Dependencia"))
                lstDependencias._Valores.Add(Tabla.Rows(I).Item("Id_Dependencia"))
            Next
        End If

        Tabla.Dispose()
        Tabla = Nothing
        Cmd = Nothing
    End Sub

    Private Sub lstDependencias_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDependencias.SelectedIndexChanged
        ' Clearing all three first keeps them aligned and leaves the list empty when no department
        ' is selected.
        lstSubdependencias.Items.Clear()
        lstSubdependencias._Valores.Clear()
        lstSubdependencias._Extras.Clear()

        If lstDependencias.SelectedIndex > -1 Then
            Dim Tabla As New DataTable
            Dim Cmd As New NorveLor.Procedimientos

            Cmd._Obtener_Datos(Tabla, _Conexion, "_Cat_Subdependencias_Buscar_xIdDependencia", "@Id_Dependencia", lstDependencias._Valor, True, Nothing)

            If Cmd._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Cmd._Mensaje_Error, MsgBoxStyle.Exclamation, Text)
            Else
                For I As Integer = 0 To Tabla.Rows.Count - 1
                    lstSubdependencias.Items.Add(Tabla.Rows(I).Item("Num_Subdependencia") & "-" & Tabla.Rows(I).Item("Subdependencia"))
                    lstSubdependencias._Valores.Add(Tabla.Rows(I).Item("Id_Subdependencia"))
                    ' The sub-department number is kept beside its id, at the same index.
                    lstSubdependencias._Extras.Add(Tabla.Rows(I).Item("Num_Subdependencia"))
                Next
            End If

            Tabla.Dispose()
            Tabla = Nothing
            Cmd = Nothing
        End If
    End Sub

    Private Sub cmdAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgregar.Click
        ' Only a chosen sub-department sets _Ok; closing a dialog keeps the instance, so its lists keep
        ' their selection.
        If lstSubdependencias.SelectedIndex > -1 Then
            _Ok = True
            Close()
        End If
    End Sub
End Class
