' The NorveLor rules the jobs rest on: the action toolbar and record menu per form state (job 4),
' attachments kept as bytes (job 16), and how a failed database call reaches the forms.
Public Class NorveLorTests

    ' A toolbar and record menus laid out like mdiPrincipal's Barra_Acciones, mnuP_Archivo and
    ' mnuP_Edicion: each button's Tag names the menu that holds its mnuR_ entry, separators are "x".
    Private Shared Function Barra_Acciones(ByVal Ventana As Form, ByRef Menus() As ToolStripMenuItem) As ToolStrip
        Dim Barra As New ToolStrip, Menu_Principal As New MenuStrip
        Dim Archivo As New ToolStripMenuItem("Archivo") With {.Name = "mnuP_Archivo"}
        Dim Edicion As New ToolStripMenuItem("Editar") With {.Name = "mnuP_Edicion"}
        Dim Botones As String() = {"Inicial:E", "Anterior:E", "Siguiente:E", "Final:E", "-", "Buscar:E", "-",
            "Nuevo:A", "Modificar:A", "Guardar:A", "Eliminar:A", "Cerrar:E", "-", "Imprimir:A", "Vista_Previa:A", "-",
            "Cobrar:A", "Autorizar:A", "Inicializar:A", "Cancelar:A"}
        For Each Boton As String In Botones
            If Boton = "-" Then
                Barra.Items.Add(New ToolStripSeparator With {.Tag = "x"})
            Else
                Dim Partes As String() = Boton.Split(":"c)
                Dim Menu As ToolStripMenuItem = If(Partes(1) = "A", Archivo, Edicion)
                Barra.Items.Add(New ToolStripButton(Partes(0)) With {.Name = "tbR_" & Partes(0), .Tag = Menu.Name})
                Menu.DropDownItems.Add(New ToolStripMenuItem(Partes(0)) With {.Name = "mnuR_" & Partes(0)})
            End If
        Next
        Menu_Principal.Items.AddRange({Archivo, Edicion})
        Ventana.Controls.Add(Barra)
        Ventana.Controls.Add(Menu_Principal)
        Menus = {Archivo, Edicion}
        Return Barra
    End Function

    Private Shared Function Boton(ByVal Barra As ToolStrip, ByVal Nombre As String) As ToolStripItem
        Return Barra.Items("tbR_" & Nombre)
    End Function

    Private Shared Function Opcion(ByVal Menus() As ToolStripMenuItem, ByVal Nombre As String) As ToolStripItem
        For Each Menu As ToolStripMenuItem In Menus
            If Menu.DropDownItems.ContainsKey("mnuR_" & Nombre) Then Return Menu.DropDownItems("mnuR_" & Nombre)
        Next
        Return Nothing
    End Function

    ' The steps a catalog form (frmCat_Programas) takes: the MDI hides the bar, the form shows its
    ' buttons, browsing enables the record commands, Nuevo leaves only Guardar and Cerrar, and the
    ' menu follows the bar after each step.
    <Fact>
    Public Sub Toolbar_And_Menu_Follow_The_Form_State()
        Using Ventana As New Form
            Dim Menus() As ToolStripMenuItem = Nothing
            Dim Barra As ToolStrip = Barra_Acciones(Ventana, Menus)
            Ventana.Show()
            Dim Herramientas As New NorveLor.Barra_Herramientas

            Herramientas._Aplicar_Visible_Enabled(Barra, False, False)
            For Each Nombre As String In {"Nuevo", "Modificar", "Guardar", "Eliminar", "Buscar", "Imprimir", "Vista_Previa", "Cerrar", "Inicial", "Anterior", "Siguiente", "Final"}
                Boton(Barra, Nombre).Visible = True
            Next

            ' Consultar, on the first of several records.
            Herramientas._Aplicar_Enabled(Barra, False)
            For Each Nombre As String In {"Nuevo", "Modificar", "Eliminar", "Imprimir", "Vista_Previa", "Buscar", "Siguiente", "Final"}
                Boton(Barra, Nombre).Enabled = True
            Next
            Herramientas._Sincronizar_con_Menu(Herramientas._Obtener_Estatus(Barra), Menus)
            Assert.True(Opcion(Menus, "Nuevo").Available And Opcion(Menus, "Nuevo").Enabled)
            Assert.True(Opcion(Menus, "Guardar").Available)
            Assert.False(Opcion(Menus, "Guardar").Enabled)
            Assert.False(Opcion(Menus, "Inicial").Enabled)
            Assert.True(Opcion(Menus, "Siguiente").Enabled)
            Assert.False(Opcion(Menus, "Cobrar").Available)
            For Each Item As ToolStripItem In Barra.Items
                If TypeOf Item Is ToolStripSeparator Then Assert.True(Item.Available)
            Next

            ' Nuevo.
            Herramientas._Aplicar_Enabled(Barra, False)
            Boton(Barra, "Guardar").Enabled = True : Boton(Barra, "Cerrar").Enabled = True
            Herramientas._Sincronizar_con_Menu(Herramientas._Obtener_Estatus(Barra), Menus)
            Assert.False(Opcion(Menus, "Nuevo").Enabled)
            Assert.True(Opcion(Menus, "Guardar").Enabled)
            Assert.True(Opcion(Menus, "Cerrar").Enabled)
            Assert.True(Boton(Barra, "Modificar").Available)
            Assert.False(Boton(Barra, "Modificar").Enabled)

            ' Closing: the bar and the record menu are hidden.
            Herramientas._Aplicar_Visible_Enabled(Barra, False, False)
            Herramientas._Sincronizar_con_Menu(Herramientas._Obtener_Estatus(Barra), Menus)
            Assert.False(Boton(Barra, "Guardar").Available)
            Assert.False(Opcion(Menus, "Guardar").Available)
            Assert.False(Opcion(Menus, "Buscar").Available)
        End Using
    End Sub

    ' Each child form keeps its own state; when it is activated again its state comes back even
    ' though another form changed the shared bar meanwhile.
    <Fact>
    Public Sub A_Form_Gets_Its_Own_Toolbar_State_Back_When_Activated()
        Using Ventana As New Form
            Dim Menus() As ToolStripMenuItem = Nothing
            Dim Barra As ToolStrip = Barra_Acciones(Ventana, Menus)
            Ventana.Show()
            Dim Herramientas As New NorveLor.Barra_Herramientas

            Herramientas._Aplicar_Visible_Enabled(Barra, True, False)
            Boton(Barra, "Guardar").Enabled = True
            Dim Estado_Primero As NorveLor.Barra_Herramientas.struc_Barra_Herramientas() = Herramientas._Obtener_Estatus(Barra)

            Herramientas._Aplicar_Visible_Enabled(Barra, False, False)
            Boton(Barra, "Buscar").Visible = True : Boton(Barra, "Buscar").Enabled = True

            Herramientas._Aplicar_Estatus(Barra, Estado_Primero)
            Assert.True(Boton(Barra, "Guardar").Available And Boton(Barra, "Guardar").Enabled)
            Assert.True(Boton(Barra, "Nuevo").Available)
            Assert.False(Boton(Barra, "Buscar").Enabled)

            ' A form that has not saved a state yet leaves the bar as it is.
            Herramientas._Aplicar_Estatus(Barra, Nothing)
            Herramientas._Sincronizar_con_Menu(Nothing, Menus)
            Assert.True(Boton(Barra, "Guardar").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Archivos_Image_Round_Trip()
        Dim Archivos As New NorveLor.Archivos
        Using Imagen As New Drawing.Bitmap(8, 6)
            Using Pincel As Drawing.Graphics = Drawing.Graphics.FromImage(Imagen)
                Pincel.Clear(Drawing.Color.Red)
            End Using
            Dim Bytes As Byte() = Archivos._Imagen_aBytes(Imagen)
            Assert.True(Bytes(0) = &HFF AndAlso Bytes(1) = &HD8)
            Using Devuelta As Drawing.Image = Archivos._Bytes_aImagen(Bytes)
                Assert.Equal(New Drawing.Size(8, 6), Devuelta.Size)
                Dim Pixel As Drawing.Color = DirectCast(Devuelta, Drawing.Bitmap).GetPixel(4, 3)
                Assert.True(Pixel.R > 200 AndAlso Pixel.G < 60 AndAlso Pixel.B < 60)
            End Using
        End Using
    End Sub

    ' A document goes to the database as the file's bytes, unchanged. (_Documentos_Visualizar,
    ' the way back, hands the file to the system's viewer, which Mono here does not have.)
    <Fact>
    Public Sub Archivos_Document_Round_Trip()
        Dim Archivos As New NorveLor.Archivos
        Dim Original As String = IO.Path.Combine(IO.Path.GetTempPath, "Prueba_" & Guid.NewGuid.ToString("N") & ".pdf")
        Dim Contenido As Byte() = {&H25, &H50, &H44, &H46, &H2D, 0, 1, 2, 255}
        IO.File.WriteAllBytes(Original, Contenido)

        Dim Bytes As Byte() = Archivos._Documento_aBytes(Original)
        Assert.Equal(Contenido, Bytes)
    End Sub

    ' A command on a closed connection fails: the forms see _Exito = _Error (also under the names
    ' they compare with) and the reason in _Mensaje_Error.
    <Fact>
    Public Sub Procedimientos_Failure_Reaches_Exito_And_Mensaje_Error()
        Using Conexion As New Data.SqlClient.SqlConnection("Data Source=127.0.0.1,1;Initial Catalog=EVNOBEX;User ID=sa;Password=x;Connect Timeout=2")
            Dim Parametros(0) As NorveLor.Procedimientos.strucParametros
            Parametros(0).Agregar_Parametros("@Id_Proyecto", 1)

            Dim Actualizar As New NorveLor.Procedimientos
            Actualizar._Actualizar_Datos(Conexion, "_Proyectos_Eliminar", Parametros)
            Assert.Equal(NorveLor.Procedimientos.enumExito._Error, Actualizar._Exito)
            Assert.True(Actualizar._Exito = NorveLor.Procedimientos.enumExito.Fracaso)
            Assert.NotEqual("", Actualizar._Mensaje_Error)

            ' Fill opens the connection itself; a server that does not answer fails the same way.
            Dim Consultar As New NorveLor.Procedimientos
            Dim Tabla As New DataTable
            Consultar._Obtener_Datos(Tabla, Conexion, "_Cat_Programas")
            Assert.True(Consultar._Exito = NorveLor.Procedimientos.EnumResultado.ocurrio_un_error)
            Assert.NotEqual("", Consultar._Mensaje_Error)
        End Using
    End Sub

End Class
