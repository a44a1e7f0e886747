' Test helper: starts the program as My.Application does (mdiPrincipal Load -> frmSplash -> frmAcceso)
' and logs in by answering the login window, so a job's test begins from the main window of a user.
' Needs `bash stubs/database.sh start`; the seeded administrator is ADMIN / admin.
Public NotInheritable Class Programa
    Implements IDisposable

    Public ReadOnly Dialogos As New Dialogos
    Public ReadOnly Principal As EVNOBEX.mdiPrincipal

    Public Sub New(Optional ByVal Nick As String = "ADMIN", Optional ByVal Password As String = "admin")
        EVNOBEX.mdl._Conexion = Nothing
        EVNOBEX.mdl._Usuario = Nothing
        EVNOBEX.mdl._Acceso_Ok = False
        Dialogos.Cuando(Of EVNOBEX.frmAcceso)(Sub(Acceso) Acceso.BeginInvoke(Sub()
                                                                                 Acceso.txtNick.Text = Nick
                                                                                 Acceso.txtPassword.Text = Password
                                                                                 Acceso.cmdAceptar.PerformClick()
                                                                                 If Acceso.Visible Then Acceso.Close()
                                                                             End Sub))
        Principal = EVNOBEX.My.MyProject.Forms.mdiPrincipal
        Try
            Principal.Show()
        Catch ex As ObjectDisposedException
            ' Under Mono a window closed by its own Load is already disposed when Show goes on.
        End Try
        Application.DoEvents()
    End Sub

    ''' <summary>The MDI child the last menu or toolbar click opened.</summary>
    Public Function Activo(Of T As Form)() As T
        Application.DoEvents()
        Return CType(Principal.ActiveMdiChild, T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Principal.IsDisposed Then Principal.Close()
        If Not Principal.IsDisposed Then Principal.Dispose()
        Application.DoEvents()
        Dialogos.Dispose()
    End Sub
End Class
