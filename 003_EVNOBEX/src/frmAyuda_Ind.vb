''' <summary>
''' Edits one help entry (topic, subtopic and description) in a dialog whose mode the caller puts in
''' _Accion and whose key it puts in _Id_Ayuda. Both must be set before the form is first shown,
''' because the Load handler reads _Accion to pick the button caption and the read-only boxes. The
''' constructor fills the topic and subtopic autocomplete lists from two stored procedures. The
''' action button validates input, calls a save, modify or delete procedure through
''' NorveLor.Procedimientos, and sets _Ok only when that call does not report Fallo, so the caller
''' can read _Ok after closing.
''' </summary>
Public Class frmAyuda_Ind

    '-----------------------------------------------------------
    '--- Definicion de enumeraciones
    Public Enum enumAccion
        ''' <summary>
        ''' Consultar is the enum's zero value, so a form whose _Accion is never assigned opens
        ''' read-only with the action button hidden.
        ''' </summary>
        Consultar
        Nuevo
        Modificar
        Eliminar
    End Enum

    '-----------------------------------------------------------
    '--- Variables a nivel Formulario
    Public _Id_Ayuda As Integer = 0

    ''' <summary>
    ''' Stays False on Cancelar, on a failed validation or on a call reporting Fallo; it becomes
    ''' True only after a stored procedure call that does not report failure.
    ''' </summary>
    Public _Ok As Boolean = False

    '-----------------------------------------------------------
    Public _Accion As enumAccion

    '-----------------------------------------------------------
    '--- Definicion de Procedimientos
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        ' Closing a dialog keeps the instance, so its fields, including _Ok, can still be read after
        ' the dialog ends (hiding it instead leaves the other windows disabled under Mono).
        Me.Close()
    End Sub

    Private Sub cmdAccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccion.Click

        ' Consultar has no branch here, and its button is hidden on load, so this handler only
        ' acts in the three other modes.
        Select Case _Accion

            Case enumAccion.Nuevo, enumAccion.Modificar

                ' For Nuevo the Load handler sets the key to -1, so this check only stops a
                ' Modificar whose caller left the key at its default of 0.
                If _Id_Ayuda = 0 Then
                    MsgBox("Falta especificar el Id. Ayuda", MsgBoxStyle.Information, Me.Text)
                ElseIf txtTema.Text.Trim = "" Then
                    MsgBox("Falta especificar el Tema", MsgBoxStyle.Information, Me.Text)
                    txtTema.Focus()
                ElseIf txtSubtema.Text.Trim = "" Then
                    MsgBox("Falta especificar Subtema", MsgBoxStyle.Information, Me.Text)
                    txtSubtema.Focus()
                ElseIf txtDescripcion.Text.Trim = "" Then
                    MsgBox("Falta especificar la descripción", MsgBoxStyle.Information, Me.Text)
                    txtDescripcion.Focus()
                Else

                    Dim _SQL As New NorveLor.Procedimientos
                    ' An upper bound of 3 gives four slots, one for each parameter filled below;
                    ' the key is sent even for a new entry, where it is -1.
                    Dim _Parametros(3) As NorveLor.Procedimientos.strucParametros

                    _Parametros(0).Agregar_Parametros("@Id_Ayuda", _Id_Ayuda)
                    _Parametros(1).Agregar_Parametros("@Tema", txtTema.Text.Trim)
                    _Parametros(2).Agregar_Parametros("@Subtema", txtSubtema.Text.Trim)
                    _Parametros(3).Agregar_Parametros("@Descripcion", txtDescripcion.Text.Trim)


                    ' Both branches send the same four parameters; only the stored procedure name
                    ' differs.
                    If _Accion = enumAccion.Nuevo Then
                        _SQL._Actualizar_Datos(_Conexion, "_Ayuda_Guardar", _Parametros, True, Nothing)
                    Else
                        _SQL._Actualizar_Datos(_Conexion, "_Ayuda_Modificar", _Parametros, True, Nothing)
                    End If


                    ' On failure the error text is shown and _Ok stays False, so the check below
                    ' keeps the dialog open with the user's input intact.
                    If _SQL._Exito = NorveLor.Procedimientos.enum_Exito.Fallo Then
                        MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    Else
                        _Ok = True
                    End If

                    _SQL = Nothing
                    _Parametros = Nothing
                End If

            Case enumAccion.Eliminar

                ' The confirmation comes before the key check, so a missing key is reported only
                ' after the user answers Yes; answering No leaves _Ok unchanged and the dialog
                ' open.
                If MsgBox("¿Eliminar Ayuda?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    If _Id_Ayuda = 0 Then
                        MsgBox("Falta especificar el Id. Ayuda", MsgBoxStyle.Information, Me.Text)
                    Else
                        Dim _SQL As New NorveLor.Procedimientos

                        _SQL._Actualizar_Datos(_Conexion, "_Ayuda_Eliminar", "@Id_Ayuda", _Id_Ayuda, True, Nothing)

                        If _SQL._Exito = NorveLor.Procedimientos.enum_Exito.Fallo Then
                            MsgBox(_SQL._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            MsgBox("Ayuda eliminada", MsgBoxStyle.Information, Me.Text)
                            _Ok = True
                        End If

                        _SQL = Nothing

                    End If
                End If

        End Select

        'Preguntar si los datos se guardaro o se elimino
        '-> en consulta 
        If _Ok = True Then
            ' The dialog is closed only after a successful save or delete; on a failed one it
            ' stays open for another try.
            Me.Close()
        End If


    End Sub

    Private Sub frmFormulario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Load runs on first show, after the caller has set _Accion; the Nuevo branch does not
        ' touch the text boxes' read-only state.
        Select Case _Accion
            Case enumAccion.Consultar
                cmdAccion.Visible = False
                txtTema._Solo_Lectura = True
                txtSubtema._Solo_Lectura = True
                txtDescripcion._Solo_Lectura = True
            Case enumAccion.Nuevo
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"

                Me._Id_Ayuda = -1
            Case enumAccion.Modificar
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"
                txtTema._Solo_Lectura = False
                txtSubtema._Solo_Lectura = False
                txtDescripcion._Solo_Lectura = False
            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_16
                cmdAccion.Text = "Eliminar"
                txtTema._Solo_Lectura = True
                txtSubtema._Solo_Lectura = True
                txtDescripcion._Solo_Lectura = True
        End Select

    End Sub

    ''' <summary>
    ''' The constructor runs before the caller can set _Accion or _Id_Ayuda, so it loads only the
    ''' suggestion lists shared by every mode.
    ''' </summary>
    Public Sub New()

        ' Llamada requerida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Dim _DT As DataTable
        Dim _Procedimientos_Almacenados As NorveLor.Procedimientos

        _DT = New DataTable
        _Procedimientos_Almacenados = New NorveLor.Procedimientos
        _Procedimientos_Almacenados._Obtener_Datos(_DT, _Conexion, "_Ayuda_Temas", Nothing, True, Nothing)

        If _Procedimientos_Almacenados._Exito = NorveLor.Procedimientos.enum_Exito.Fallo Then
            MsgBox(_Procedimientos_Almacenados._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            ' Each returned row adds its Tema value as one suggestion; when the call fails the
            ' list stays empty and the form still opens.
            For _Fila As Integer = 0 To _DT.Rows.Count - 1
                txtTema.AutoCompleteCustomSource.Add(CStr(_DT.Rows(_Fila).Item("Tema")))
            Next
        End If

        ' The same DataTable and Procedimientos instance are reused for the subtopics query, and
        ' its result is checked the same way.
        _Procedimientos_Almacenados._Obtener_Datos(_DT, _Conexion, "_Ayuda_Subtemas", Nothing, True, Nothing)

        If _Procedimientos_Almacenados._Exito = NorveLor.Procedimientos.enum_Exito.Fallo Then
            MsgBox(_Procedimientos_Almacenados._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For _Fila As Integer = 0 To _DT.Rows.Count - 1
                txtSubtema.AutoCompleteCustomSource.Add(CStr(_DT.Rows(_Fila).Item("Subtema")))
            Next
        End If

        _DT.Dispose()
        _DT = Nothing
        _Procedimientos_Almacenados = Nothing

    End Sub

End Class
