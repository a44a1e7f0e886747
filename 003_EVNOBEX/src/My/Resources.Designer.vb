' My.Resources: the images the forms and modules read by name (My.Resources.Guardar_16, ...),
' kept in My/Resources.resx under the manifest name EVNOBEX.Resources.
Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("EVNOBEX.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Apuntes_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Apuntes_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Autorizar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Autorizar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Autorizar_circulo_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Autorizar_circulo_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property barra_colores() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("barra_colores", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cancelar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancelar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cancelar_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cancelar_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Casa_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Casa_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Defragmentar_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Defragmentar_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Deshacer_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Deshacer_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Deshacer_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Deshacer_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Eliminar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Eliminar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Eliminar_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Eliminar_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Exportar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Exportar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Fondo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Fondo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Guardar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Guardar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Guardar_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Guardar_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hoja_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hoja_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Imprimir1_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Imprimir1_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Imprimir_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Imprimir_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Inicializar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Inicializar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Inicializar_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Inicializar_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Linkers_256() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Linkers_256", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Llave2_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Llave2_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Llave_48() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Llave_48", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoTelrelin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LogoTelrelin", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lupa2_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lupa2_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lupa_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Lupa_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mas_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mas_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Menos_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Menos_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mensaje_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mensaje_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Modificar1_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Modificar1_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Modificar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Modificar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nuevo_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Nuevo_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Anterior_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Anterior_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Anterior_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Anterior_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Final_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Final_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Final_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Final_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Inicio_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Inicio_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Inicio_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Inicio_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Siguiente_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Siguiente_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_Siguiente_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_Siguiente_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Recargar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Recargar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Recargar_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Recargar_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Signo_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Signo_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Terminar_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Terminar_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Usuario_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Usuario_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Usuarios_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Usuarios_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vista_Preliminar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Vista_Preliminar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vista_Preliminar_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Vista_Preliminar_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
