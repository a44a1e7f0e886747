''' <summary>
''' The action toolbar that every child form shares (mdiPrincipal.Barra_Acciones) and the record
''' menu entries that go with its buttons. Each form keeps its own copy of the button states
''' (_Obtener_Estatus) and puts it back when it becomes the active form again (_Aplicar_Estatus).
''' A button's Tag names the main menu that holds its entry, and the entry has the button's name
''' with "mnu" in place of "tb": tbR_Nuevo (Tag "mnuP_Archivo") goes with mnuR_Nuevo in
''' mnuP_Archivo. Items tagged "x" (the separators) are not commands and are left as they are.
''' </summary>
Public Class Barra_Herramientas

    Public Structure struc_Barra_Herramientas
        Dim Nombre As String
        Dim Menu As String
        Dim Visible As Boolean
        Dim Enabled As Boolean
    End Structure

    Private Function _Es_Comando(ByVal _Boton As ToolStripItem) As Boolean
        Return Not (TypeOf _Boton Is ToolStripSeparator OrElse "x".Equals(_Boton.Tag))
    End Function

    ''' <summary>
    ''' Shows or hides, and enables or disables, every button of the bar.
    ''' </summary>
    Public Sub _Aplicar_Visible_Enabled(ByVal _Barra As ToolStrip, ByVal _Visible As Boolean, ByVal _Enabled As Boolean)
        For Each _Boton As ToolStripItem In _Barra.Items
            If _Es_Comando(_Boton) Then
                _Boton.Visible = _Visible
                _Boton.Enabled = _Enabled
            End If
        Next
    End Sub

    ''' <summary>
    ''' Enables or disables every button of the bar and leaves their visibility as it is. Forms
    ''' disable all with False and then enable the buttons of their new state one by one.
    ''' </summary>
    Public Sub _Aplicar_Enabled(ByVal _Barra As ToolStrip, ByVal _Enabled As Boolean)
        For Each _Boton As ToolStripItem In _Barra.Items
            If _Es_Comando(_Boton) Then _Boton.Enabled = _Enabled
        Next
    End Sub

    ''' <summary>
    ''' Reads the state of every button. Visible is the button's own setting (Available), so it
    ''' is read right even while the bar itself is not on screen.
    ''' </summary>
    Public Function _Obtener_Estatus(ByVal _Barra As ToolStrip) As struc_Barra_Herramientas()
        Dim _Estatus As New List(Of struc_Barra_Herramientas)
        Dim _Boton_Estatus As struc_Barra_Herramientas

        For Each _Boton As ToolStripItem In _Barra.Items
            If _Es_Comando(_Boton) Then
                _Boton_Estatus.Nombre = _Boton.Name
                _Boton_Estatus.Menu = If(_Boton.Tag Is Nothing, "", _Boton.Tag.ToString)
                _Boton_Estatus.Visible = _Boton.Available
                _Boton_Estatus.Enabled = _Boton.Enabled
                _Estatus.Add(_Boton_Estatus)
            End If
        Next
        Return _Estatus.ToArray
    End Function

    ''' <summary>
    ''' Puts back the button states read by _Obtener_Estatus. Nothing (a form that has not saved a
    ''' state yet) leaves the bar as it is.
    ''' </summary>
    Public Sub _Aplicar_Estatus(ByVal _Barra As ToolStrip, ByVal _Estatus() As struc_Barra_Herramientas)
        If IsNothing(_Estatus) Then Exit Sub

        For Each _Boton_Estatus As struc_Barra_Herramientas In _Estatus
            If _Barra.Items.ContainsKey(_Boton_Estatus.Nombre) Then
                _Barra.Items(_Boton_Estatus.Nombre).Visible = _Boton_Estatus.Visible
                _Barra.Items(_Boton_Estatus.Nombre).Enabled = _Boton_Estatus.Enabled
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives each button's menu entry the button's state, so a hidden or disabled button is also
    ''' hidden or disabled in the menu. Only the menus passed in are searched; buttons whose menu
    ''' is not among them are skipped.
    ''' </summary>
    Public Sub _Sincronizar_con_Menu(ByVal _Estatus() As struc_Barra_Herramientas, ByVal _Menus() As ToolStripMenuItem)
        If IsNothing(_Estatus) OrElse IsNothing(_Menus) Then Exit Sub

        For Each _Boton_Estatus As struc_Barra_Herramientas In _Estatus
            For Each _Menu As ToolStripMenuItem In _Menus
                If Not IsNothing(_Menu) AndAlso _Menu.Name = _Boton_Estatus.Menu AndAlso _Boton_Estatus.Nombre.StartsWith("tb") Then
                    Dim _Opcion As String = "mnu" & _Boton_Estatus.Nombre.Substring(2)
                    If _Menu.DropDownItems.ContainsKey(_Opcion) Then
                        _Menu.DropDownItems(_Opcion).Visible = _Boton_Estatus.Visible
                        _Menu.DropDownItems(_Opcion).Enabled = _Boton_Estatus.Enabled
                    End If
                End If
            Next
        Next
    End Sub

End Class
