Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' mdiPrincipal se cierra en su propio Load cuando no hay conexion o no hay acceso. Windows termina
        ''' entonces el programa sin mostrar la ventana; Mono sigue mostrandola ya destruida y lanza
        ''' ObjectDisposedException. Aqui ese caso termina igual que en Windows.
        ''' </summary>
        Protected Overrides Sub OnRun()
            Try
                MyBase.OnRun()
            Catch ex As ObjectDisposedException When ex.ObjectName = GetType(Global.EVNOBEX.mdiPrincipal).FullName
            End Try
        End Sub

    End Class

End Namespace
