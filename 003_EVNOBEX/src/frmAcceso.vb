Imports NorveLor.Utilerias
Imports System.Data.SqlClient

''' <summary>
''' Login form: it checks the typed nick and password against the user catalog and loads the chosen
''' gestion. On success it fills the module-level _Usuario, _Acceso_Ok and _POA_* values that the
''' rest of the program reads, then closes.
''' </summary>
Public Class frmAcceso

    Private Sub frmAcceso_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    End Sub

    Private Sub frmAcceso_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Escape closes the form without touching _Acceso_Ok, so the caller sees whatever value it
        ' already had.
        If e.KeyData = Keys.Escape Then Me.Close()
    End Sub

    Private Sub cboNicks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyData = (Keys.Control Or Keys.F5) Then

        End If
    End Sub

    Private Sub cboNicks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Checks run in a fixed order: a gestion must be selected, then both fields must be non-empty,
    ''' then the account lookup, then the password. Only if a password matches is the gestion row
    ''' read and the form closed. If either text box is blank, nothing happens and no message is
    ''' shown.
    ''' </summary>
    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        Try
            Dim dtParametros As DataTable
            Dim clsProcedimientos As NorveLor.Procedimientos

            ' Stays -1 when the constructor loaded no gestiones, because it only preselects an
            ' item when the list is not empty.
            If cboGestiones.SelectedIndex = -1 Then

                MsgBox("Debe seleccionar la gestion en la desea trabajar", MsgBoxStyle.Information, Me.Text)
            ElseIf txtNick.Text <> "" And txtPassword.Text <> "" Then    'Sí existe la cuenta y contraseña

                dtParametros = New DataTable
                clsProcedimientos = New NorveLor.Procedimientos

                ' Looks up the account by nick through a named procedure with one @Nick parameter.
                ' The SELECT calls below pass raw text with Nothing and False instead.
                clsProcedimientos._Obtener_Datos(dtParametros, _Conexion, "_Cat_Usuarios_Acceso_xNick", "@Nick", txtNick.Text, True)

                ' The table is read only after _Exito reports no error. On error its contents are
                ' not used.
                If clsProcedimientos._Exito = Procedimientos.enumExito._Error Then ' La consulta tuvo problemas
                    MsgBox(clsProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
                Else
                    ' Only the first returned row is used. Any further rows for the same nick are
                    ' ignored.
                    If dtParametros.Rows.Count = 0 Then ' La cuenta no existe
                        MsgBox("Cuenta de Usuario no válida", MsgBoxStyle.Exclamation, Me.Text)
                    Else ' la cuenta existe

                        If IsDBNull(dtParametros.Rows(0).Item("Pass")) Then ' No tiene contraseña
                            MsgBox("La contraseña no está registrada, consulte al Administrador", MsgBoxStyle.Exclamation, Me.Text)
                        Else ' tiene contraseña
                            Dim clsUtilerias As New NorveLor.Utilerias

                            ' The stored value is first compared directly with the typed text. If
                            ' that fails, it is compared with the result of _Encriptar_Texto, so a
                            ' user logs in whether the stored value is plain or in that form.
                            If dtParametros.Rows(0).Item("Pass") = txtPassword.Text Then ' La contraseña coincide con la registrada
                                _Usuario.Id_Usuario = dtParametros.Rows(0).Item("Id_Usuario")
                                _Usuario.Nick = dtParametros.Rows(0).Item("Nick")
                                ' Name parts are trimmed and joined by single spaces. For example,
                                ' "Ana ", "Ruiz" and "Gil" give "Ana Ruiz Gil".
                                _Usuario.Nombre = dtParametros.Rows(0).Item("Nombre").ToString.Trim & " " & dtParametros.Rows(0).Item("Paterno").ToString.Trim & " " & dtParametros.Rows(0).Item("Materno").ToString.Trim
                                _Usuario.Tipo_Usuario = dtParametros.Rows(0).Item("Tipo_Usuario")
                                ' Keeps the text exactly as typed, untrimmed.
                                _Usuario.Password = txtPassword.Text
                                ' The branch id is taken from the Id_Dependencia column.
                                _Usuario.Id_Sucursal = dtParametros.Rows(0).Item("Id_Dependencia")
                                _Acceso_Ok = True
                            Else ' la contraseña no hicieron match; buscar en HASH
                                ' Only the password is trimmed before encryption; the nick is
                                ' passed as typed.
                                If clsUtilerias._Encriptar_Texto(txtPassword.Text.Trim, txtNick.Text) = dtParametros.Rows(0).Item("Pass") Then
                                    ' La contraseña coincide con la registrada
                                    _Usuario.Id_Usuario = dtParametros.Rows(0).Item("Id_Usuario")
                                    _Usuario.Nick = dtParametros.Rows(0).Item("Nick")
                                    _Usuario.Nombre = Trim(dtParametros.Rows(0).Item("Nombre")) & " " & Trim(dtParametros.Rows(0).Item("Paterno")) & " " & Trim(dtParametros.Rows(0).Item("Materno"))
                                    _Usuario.Tipo_Usuario = dtParametros.Rows(0).Item("Tipo_Usuario")
                                    _Usuario.Password = txtPassword.Text
                                    _Usuario.Id_Sucursal = dtParametros.Rows(0).Item("Id_Dependencia")
                                    _Acceso_Ok = True
                                Else
                                    MsgBox("La contraseña no es válida; vuelva a intentarlo", MsgBoxStyle.Exclamation, Me.Text)
                                    ' Focusing and selecting the password lets the user simply
                                    ' retype it.
                                    txtPassword.Focus()
                                    txtPassword.SelectAll()
                                End If
                            End If

                            clsUtilerias = Nothing
                        End If

                    End If
                End If
                dtParametros = Nothing
                clsProcedimientos = Nothing
            End If

            If _Acceso_Ok = True Then
                Dim DtGestion As New DataTable
                Dim Opc As New NorveLor.Procedimientos
                ' cboGestiones._Valor yields the Id_Gestion stored in _Valores at the selected
                ' index, as filled by the constructor.
                Opc._Obtener_Datos(DtGestion, _Conexion, "SELECT * FROM Cat_Gestiones WHERE (Id_Gestion=" & cboGestiones._Valor & ")", Nothing, False)
                If Opc._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(Opc._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                ElseIf DtGestion.Rows.Count = 0 Then
                    ' The login still completes: the form closes and the _POA_* values and status
                    ' text keep their previous contents.
                    MsgBox("Error al obtener los datos de la Gestión seleccionada" & vbNewLine & vbNewLine & "Se accesará a la gestión inicial", MsgBoxStyle.Information)
                Else
                    ' ToString turns a DBNull column into an empty string instead of failing.
                    _POA_Funciones_Politicas = DtGestion.Rows(0)("Funciones_Politicas").ToString
                    _POA_VisionEstrategica_PA = DtGestion.Rows(0)("VisionEstrategica_PA").ToString
                    _POA_VisionEstrategica_PA_Id_Gestion = DtGestion.Rows(0)("Id_Gestion").ToString
                    _POA_VisionEstrategica_PA_Programas = DtGestion.Rows(0)("Programas").ToString
                    _POA_VisionEstrategica_PA_SubProgramas = DtGestion.Rows(0)("Subprogramas").ToString
                    _POA_VisionEstrategica_PA_LineasAccion = DtGestion.Rows(0)("LineasAccion").ToString
                    _POA_VisionEstrategica_PDI = DtGestion.Rows(0)("VisionEstrategica_PDI").ToString
                    ' Shows the chosen gestion's name in the main window's status strip.
                    mdiPrincipal.tsGestion.Text = cboGestiones.Text
                End If
                ' Reached in every branch once access is granted, including when the gestion query
                ' failed.
                Me.Close()
            End If
        Catch ex As Exception
            ' On any exception the message is shown and the form stays open for another attempt.
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Dim dtGestiones As New DataTable
        Dim clsProcedimientos As New NorveLor.Procedimientos

        ' Sorted by Id_Gestion descending, so the highest id comes first in the list.
        clsProcedimientos._Obtener_Datos(dtGestiones, _Conexion, "SELECT * FROM Cat_Gestiones order by Id_Gestion desc", Nothing, False)

        ' On a query error the list stays empty, so Aceptar will keep asking for a gestion.
        If clsProcedimientos._Exito = Procedimientos.enumExito._Error Then
            MsgBox(clsProcedimientos._Mensaje_Error, MsgBoxStyle.Critical, Me.Text)
        Else
            For i As Integer = 0 To dtGestiones.Rows.Count - 1 Step 1
                ' Items and _Valores are filled in the same order, so index i pairs a name with
                ' its id. For example, row 0 with Id_Gestion 7 gives item 0 and value 7.
                cboGestiones.Items.Add(dtGestiones.Rows(i)("Gestion"))
                cboGestiones._Valores.Add(dtGestiones.Rows(i)("Id_Gestion"))
            Next
        End If
        ' Preselects the highest id, but only if at least one row loaded.
        If cboGestiones.Items.Count > 0 Then cboGestiones.SelectedIndex = 0

        dtGestiones = Nothing
        clsProcedimientos = Nothing
    End Sub
End Class
