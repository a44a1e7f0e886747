''' <summary>
''' Lets the user pick a function and tick some of its programs, then saves each ticked program
''' against _Id_Dependencia and that function. The constructor fills cboFunciones from
''' "_Cat_Funciones". Changing the selection reloads lstProgramas with that function's programs.
''' cmdAgregar sends one "_Cat_Dependencias_Funciones_Guardar" call per ticked program and then
''' closes the form. Each list keeps a parallel _Valores collection, filled at the same index as its
''' Items, so a position maps the shown text to its id. The caller must set _Id_Dependencia before
''' cmdAgregar is clicked and can read _Ok afterwards.
''' </summary>
Public Class frmSel_FuncionesProgramas

    Friend _Id_Dependencia As Integer
    ''' <summary>
    ''' Set True only by cmdAgregar after validation passes, so closing the form any other way
    ''' leaves it False.
    ''' </summary>
    Friend _Ok As Boolean = False

    Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        Dim Cat_Funciones As New NorveLor.Procedimientos
        Dim dt_Funciones As New DataTable
        Dim ii As Integer

        ' On an error the message is shown and the combo stays empty.
        Cat_Funciones._Obtener_Datos(dt_Funciones, _Conexion, "_Cat_Funciones")
        If Cat_Funciones._Exito = Procedimientos.enumExito._Error Then
            MsgBox(Cat_Funciones._Mensaje_Error, vbExclamation + vbOKOnly, Me.Text)
        Else
            With dt_Funciones
                For ii = 0 To .Rows.Count - 1
                    ' Items and _Valores must be added in step, so row (3, "Ventas") shows
                    ' "3-Ventas" and stores 3 at the same index.
                    cboFunciones.Items.Add(.Rows(ii).Item("Id_Funcion") & "-" & .Rows(ii).Item("Funcion"))
                    cboFunciones._Valores.Add(.Rows(ii).Item("Id_Funcion"))
                Next
            End With
        End If
        dt_Funciones.Dispose()
        dt_Funciones = Nothing
        Cat_Funciones = Nothing
    End Sub

    Private Sub cboFunciones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFunciones.SelectedIndexChanged
        Dim Cat_Programas_xFuncion As NorveLor.Procedimientos
        Dim dt_Programas_xFuncion As DataTable
        Dim ii As Integer

        ' Clearing both lists first keeps programs from the earlier function from lingering, and
        ' it leaves them empty when nothing is selected.
        lstProgramas.Items.Clear()
        lstProgramas._Valores.Clear()

        If cboFunciones.SelectedIndex > -1 Then
            Cat_Programas_xFuncion = New NorveLor.Procedimientos
            dt_Programas_xFuncion = New DataTable
            Cat_Programas_xFuncion._Obtener_Datos(dt_Programas_xFuncion, _Conexion, "_Cat_Programas_Buscar_xIdFuncion", "@Id_Funcion", cboFunciones._Valor)
            If Cat_Programas_xFuncion._Exito = Procedimientos.enumExito._Error Then
                MsgBox(Cat_Programas_xFuncion._Mensaje_Error, vbExclamation + vbOKOnly, Me.Text)
            Else
                With dt_Programas_xFuncion
                    For ii = 0 To .Rows.Count - 1
                        ' The text shows Num_Programa but the stored value is Id_Programa, so the
                        ' shown number is not the saved id.
                        lstProgramas.Items.Add(.Rows(ii).Item("Num_Programa") & "-" & .Rows(ii).Item("Programa"))
                        lstProgramas._Valores.Add(.Rows(ii).Item("Id_Programa"))
                    Next
                End With
            End If
            dt_Programas_xFuncion.Dispose()
            dt_Programas_xFuncion = Nothing
            Cat_Programas_xFuncion = Nothing
        End If
    End Sub

    Private Sub cmdAgregar_Click(sender As Object, e As EventArgs) Handles cmdAgregar.Click
        Dim strc_Parametros() As NorveLor.Procedimientos.strucParametros
        Dim Dependencias_xFuncion As New NorveLor.Procedimientos
        Dim ii As Integer

        If cboFunciones.SelectedIndex = -1 Then
            MsgBox("Debe seleccionar una función", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
        ElseIf lstProgramas.CheckedItems.Count = 0 Then
            MsgBox("Debe seleccionar al menos un programa", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)
        Else
            With lstProgramas
                ReDim strc_Parametros(2)
                For ii = 0 To .Items.Count - 1
                    ' IndexOf returns -1 for unticked items, and ii also indexes _Valores, which
                    ' yields the program id.
                    If .CheckedIndices.IndexOf(ii) <> -1 Then
                        ' ReDim without Preserve gives a fresh three-element array for each
                        ' program.
                        ReDim strc_Parametros(2)
                        strc_Parametros(0).Agregar_Parametros("@Id_Dependencia", _Id_Dependencia)
                        strc_Parametros(1).Agregar_Parametros("@Id_Funcion", cboFunciones._Valor)
                        strc_Parametros(2).Agregar_Parametros("@Id_Programa", ._Valores(ii))
                        Dependencias_xFuncion._Actualizar_Datos(_Conexion, "_Cat_Dependencias_Funciones_Guardar", strc_Parametros)
                        ' A failed save (e.g. a program already assigned) is shown and the rest are
                        ' still saved; _Ok stays True so the caller reloads what was saved.
                        If Dependencias_xFuncion._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(Dependencias_xFuncion._Mensaje_Error, vbExclamation + vbOKOnly, Me.Text)
                        End If
                    End If
                Next
            End With
            strc_Parametros = Nothing
            Dependencias_xFuncion = Nothing
            ' This is reached even when some saves reported an error.
            _Ok = True
            ' Closing a dialog keeps the instance, so the caller can still read _Ok afterwards.
            Me.Close()
        End If
    End Sub
End Class
