' Shows one calculation record of a project item and, depending on the mode set through
' _Configurar, lets the user view it, switch to editing, save it as new or changed, or delete it.
' _Configurar must run before the form loads, because the Load handler reads vAccion to set up the
' action button and lock fields; if it never runs, vAccion stays at 0, which is Consultar. The
' action button drives everything: it validates the ids and inputs, gathers the parameters
' including three optional attachments, and calls one of three stored procedures through the data
' helper. Each attachment slot is a checkbox, a preview box whose Tag holds the file extension,
' and a byte array; checking loads a file, unchecking clears it, and the view button opens the
' image or document. A provider search dialog, which can chain into a new-provider form, fills the
' provider combo.
Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Edit window for one calculation record. It ends its dialog with Close, which keeps the instance, so the
''' instance, _Ok and the _Adjunto_n arrays stay readable after it goes away.
''' </summary>
Public Class frmProyectos_Memorias
    'Variables
    Private vId_Proyecto As Integer = 0
    ''' <summary>
    ''' The three ids form the record key; zero means unset, and both save and delete refuse to run
    ''' while any of them is zero.
    ''' </summary>
    Private vId_Partida As Integer = 0
    Private vId_Memoria As Integer = 0
    ''' <summary>
    ''' With no initializer this starts at 0, Consultar, so the form opens read-only unless
    ''' _Configurar sets another mode. The checkbox handlers also read it as a guard, which
    ''' _Cambiar_Marca relies on.
    ''' </summary>
    Private vAccion As enumAccion
    ''' <summary>
    ''' Bytes of each attachment as picked in _Guardar_Eliminar; they are sent only when the
    ''' matching checkbox is checked at save time.
    ''' </summary>
    Public _Adjunto_1() As Byte
    Public _Adjunto_2() As Byte
    Public _Adjunto_3() As Byte
    ''' <summary>
    ''' Set True only after the stored procedure reports success; cmdAccion_Click then closes the
    ''' form.
    ''' </summary>
    Public _Ok As Boolean = False

    Enum enumAccion
        Consultar = 0
        Guardar = 1
        Modificar = 2
        Eliminar = 3
    End Enum

    ''' <summary>
    ''' Stores the key and mode. Call it before the form is shown, since Load reads the mode once to
    ''' set up the button and the locks.
    ''' </summary>
    Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Id_Partida As Integer, ByVal _Id_Memoria As Integer, ByVal _Accion As enumAccion)
        vId_Proyecto = _Id_Proyecto
        vId_Partida = _Id_Partida
        vId_Memoria = _Id_Memoria
        vAccion = _Accion
    End Sub

    Private Sub frmFormulario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Consultar and Eliminar lock the provider, description and attachment boxes; Guardar and
        ' Modificar leave the designer state. In Consultar the button reads Modificar because its
        ' first click only unlocks the form.
        Select Case vAccion
            Case enumAccion.Consultar
                cmdAccion.Image = My.Resources.Modificar_16
                cmdAccion.Text = "Modificar"

                cboProveedor._Solo_Lectura = True
                txtConcepto._Solo_Lectura = True
                chkAdjunto_1.Enabled = False
                chkAdjunto_2.Enabled = False
                chkAdjunto_3.Enabled = False
            Case enumAccion.Guardar, enumAccion.Modificar
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"
            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_16
                cmdAccion.Text = "Eliminar"

                cboProveedor._Solo_Lectura = True
                txtConcepto._Solo_Lectura = True
                chkAdjunto_1.Enabled = False
                chkAdjunto_2.Enabled = False
                chkAdjunto_3.Enabled = False
        End Select
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        ' Closing keeps the instance, so _Ok keeps its last value.
        Me.Close()
    End Sub

    ''' <summary>
    ''' One button serves all modes, its behavior chosen by vAccion at click time. In Consultar a
    ''' click changes vAccion to Modificar, so the next click saves through the Modificar procedure.
    ''' </summary>
    Private Sub cmdAccion_Click(sender As Object, e As EventArgs) Handles cmdAccion.Click
        Select Case vAccion
            Case enumAccion.Consultar
                'Cambia la Accion del Botón
                cmdAccion.Image = My.Resources.Guardar_16
                ' From here the attachment checkbox handlers pass their guard, so checking a box
                ' opens the file picker.
                vAccion = enumAccion.Modificar
                cmdAccion.Text = "Guardar"

                'Habilita los controles para modificar
                cmdProveedor_Buscar.Visible = True

                cboProveedor._Solo_Lectura = False
                txtConcepto._Solo_Lectura = False
                chkAdjunto_1.Enabled = True
                chkAdjunto_2.Enabled = True
                chkAdjunto_3.Enabled = True
            Case enumAccion.Guardar, enumAccion.Modificar
                ' Checks run in order and stop at the first failure, so only one message is shown;
                ' for the provider and the description the caret is moved to the offending
                ' control. Nothing is written and _Ok stays False.
                If vId_Proyecto = 0 Then
                    MsgBox("Falta especificar el Proyecto", vbInformation, Me.Text)
                ElseIf vId_Partida = 0 Then
                    MsgBox("Falta especificar el Id. de la Partida", vbInformation, Me.Text)
                ElseIf vId_Memoria = 0 Then
                    MsgBox("Falta especificar el Id. de la Memoria de calculo", vbInformation, Me.Text)
                ElseIf cboProveedor.SelectedIndex = -1 Then
                    MsgBox("Falta especificar el proveedor", vbInformation, Me.Text)
                    cboProveedor.Focus()
                ElseIf txtConcepto.Text.Trim = "" Then
                    MsgBox("Falta especificar la descripción", vbInformation, Me.Text)
                    txtConcepto.Focus()
                Else
                    '---------------------------------------------------------------------------------------------------------------
                    Dim _Archivos As New NorveLor.Archivos
                    Dim _Datos As New NorveLor.Procedimientos
                    ' Thirteen slots, indexes 0 through 12, each filled once below in the order
                    ' the stored procedures take them.
                    Dim _Tabla(12) As NorveLor.Procedimientos.strucParametros
                    '---------------------------------------------------------------------------------------------------------------

                    '---------------------------------------------------------------------------------------------------------------
                    'Guarda los Datos
                    '---------------------------------------------------------------------------------------------------------------
                    _Tabla(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                    _Tabla(1).Agregar_Parametros("@Id_Partida", vId_Partida)
                    _Tabla(2).Agregar_Parametros("@Id_Memoria", vId_Memoria)

                    _Tabla(3).Agregar_Parametros("@Id_Proveedor", cboProveedor._Valor)
                    ' The date goes as short date text in the current culture, not as a Date
                    ' value.
                    _Tabla(4).Agregar_Parametros("@Fecha", Today.ToShortDateString)
                    _Tabla(5).Agregar_Parametros("@Concepto", txtConcepto.Text)

                    ' A checked slot sends its stored bytes and the extension kept in the
                    ' preview's Tag; an unchecked slot sends the bytes of the preview's
                    ' InitialImage with an empty type, so bytes left in _Adjunto_1 after
                    ' unchecking are not written.
                    If chkAdjunto_1.Checked Then
                        _Tabla(6).Agregar_Parametros("@Adjunto_1", _Adjunto_1)
                        _Tabla(7).Agregar_Parametros("@Adjunto_1_Tipo", foto_Adjunto_1.Tag.ToString)
                    Else
                        _Tabla(6).Agregar_Parametros("@Adjunto_1", _Archivos._Imagen_aBytes(foto_Adjunto_1.InitialImage))
                        _Tabla(7).Agregar_Parametros("@Adjunto_1_Tipo", "")
                    End If

                    If chkAdjunto_2.Checked Then
                        _Tabla(8).Agregar_Parametros("@Adjunto_2", _Adjunto_2)
                        _Tabla(9).Agregar_Parametros("@Adjunto_2_Tipo", foto_Adjunto_2.Tag.ToString)
                    Else
                        _Tabla(8).Agregar_Parametros("@Adjunto_2", _Archivos._Imagen_aBytes(foto_Adjunto_2.InitialImage))
                        _Tabla(9).Agregar_Parametros("@Adjunto_2_Tipo", "")
                    End If

                    If chkAdjunto_3.Checked Then
                        _Tabla(10).Agregar_Parametros("@Adjunto_3", _Adjunto_3)
                        _Tabla(11).Agregar_Parametros("@Adjunto_3_Tipo", foto_Adjunto_3.Tag.ToString)
                    Else
                        _Tabla(10).Agregar_Parametros("@Adjunto_3", _Archivos._Imagen_aBytes(foto_Adjunto_3.InitialImage))
                        _Tabla(11).Agregar_Parametros("@Adjunto_3_Tipo", "")
                    End If

                    _Tabla(12).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)

                    ' Guardar inserts and Modificar updates; both take the same thirteen
                    ' parameters.
                    If vAccion = enumAccion.Guardar Then
                        _Datos._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Guardar", _Tabla, True, Nothing)
                    Else
                        _Datos._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Modificar", _Tabla, True, Nothing)
                    End If
                    '---------------------------------------------------------------------------------------------------------------
                    'Si existe algún error al guardar los Datos
                    '---------------------------------------------------------------------------------------------------------------
                    If _Datos._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Datos._Mensaje_Error, vbExclamation + vbOKOnly, Me.Text)
                    Else
                        _Ok = True
                    End If
                    '---------------------------------------------------------------------------------------------------------------
                    'Limpia la memoria utilizada
                    '---------------------------------------------------------------------------------------------------------------
                    _Archivos = Nothing
                    _Datos = Nothing
                    Erase _Tabla
                    '---------------------------------------------------------------------------------------------------------------
                End If
            Case enumAccion.Eliminar
                ' Confirmation comes before the key checks, so a missing id is reported only after
                ' the user says Yes. Answering No does nothing and leaves the form open.
                If MsgBox("¿Eliminar esta Memoria de calculo?" & vbNewLine & vbNewLine & txtConcepto.Text, vbQuestion + vbYesNo, Me.Text) = vbYes Then
                    If vId_Proyecto = 0 Then
                        MsgBox("Falta especificar el Proyecto", vbInformation, Me.Text)
                    ElseIf vId_Partida = 0 Then
                        MsgBox("Falta especificar el Id. de la Partida", vbInformation, Me.Text)
                    ElseIf vId_Memoria = 0 Then
                        MsgBox("Falta especificar el Id. de la Memoria de calculo", vbInformation, Me.Text)
                    Else
                        '---------------------------------------------------------------------------------------------------------------
                        Dim _Datos As New NorveLor.Procedimientos
                        ' Delete needs only the three key parameters, slots 0 through 2.
                        Dim _Tabla(2) As NorveLor.Procedimientos.strucParametros
                        '---------------------------------------------------------------------------------------------------------------
                        'Elimina los Datos
                        '---------------------------------------------------------------------------------------------------------------
                        _Tabla(0).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                        _Tabla(1).Agregar_Parametros("@Id_Partida", vId_Partida)
                        _Tabla(2).Agregar_Parametros("@Id_Memoria", vId_Memoria)
                        _Datos._Actualizar_Datos(_Conexion, "_Proyectos_Memorias_Eliminar", _Tabla, True, Nothing)
                        '---------------------------------------------------------------------------------------------------------------
                        'Si existe algún error al eliminar los Datos
                        '---------------------------------------------------------------------------------------------------------------
                        If _Datos._Exito = Procedimientos.enumExito._Error Then
                            MsgBox(_Datos._Mensaje_Error, vbExclamation + vbOKOnly, Me.Text)
                        Else
                            MsgBox("Memoria de calculo eliminada", vbInformation + vbOKOnly, Me.Text)
                            _Ok = True
                        End If
                        '---------------------------------------------------------------------------------------------------------------
                        'Limpia la memoria utilizada
                        '---------------------------------------------------------------------------------------------------------------
                        _Datos = Nothing
                        Erase _Tabla
                        '---------------------------------------------------------------------------------------------------------------
                    End If
                End If
        End Select

        ' Only a successful save or delete closes the form. Switching from Consultar to edit leaves
        ' it open.
        If _Ok Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each handler acts only while editing; in Consultar and Eliminar, and during _Cambiar_Marca,
    ''' the guard skips the change.
    ''' </summary>
    Private Sub chkAdjunto_1_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdjunto_1.CheckedChanged
        If vAccion = enumAccion.Guardar Or vAccion = enumAccion.Modificar Then
            _Guardar_Eliminar(chkAdjunto_1, foto_Adjunto_1, _Adjunto_1, "Cotización 1")
        End If
    End Sub

    Private Sub chkAdjunto_2_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdjunto_2.CheckedChanged
        If vAccion = enumAccion.Guardar Or vAccion = enumAccion.Modificar Then
            _Guardar_Eliminar(chkAdjunto_2, foto_Adjunto_2, _Adjunto_2, "Cotización 2")
        End If
    End Sub

    Private Sub chkAdjunto_3_CheckedChanged(sender As Object, e As EventArgs) Handles chkAdjunto_3.CheckedChanged
        If vAccion = enumAccion.Guardar Or vAccion = enumAccion.Modificar Then
            _Guardar_Eliminar(chkAdjunto_3, foto_Adjunto_3, _Adjunto_3, "Cotización 3")
        End If
    End Sub

    ''' <summary>
    ''' _Adjunto is ByRef so the form's own array field is replaced. Checking a box picks a file.
    ''' Unchecking it asks before clearing the preview. If the answer is No, the box is checked
    ''' again and the attachment is kept.
    ''' </summary>
    Private Sub _Guardar_Eliminar(ByRef _CheckBox As CheckBox, ByRef _PictureBox As PictureBox, ByRef _Adjunto() As Byte, ByVal _Titulo As String)
        ' Runs after the box has already changed, so Checked here is the new state: True means a
        ' file is to be added, False means the user is removing one.
        If _CheckBox.Checked Then
            Dim _OpenFile As New OpenFileDialog
            _OpenFile.Title = Me.Text
            _OpenFile.Filter = "PDF (*.pdf)|*.pdf|Word (*.doc)|*.doc|JPG (*.jpg)|*.jpg"
            ' FilterIndex is 1-based, so 3 preselects the JPG filter.
            _OpenFile.FilterIndex = 3

            ' If the dialog is cancelled, the box is unchecked again and the slot keeps its previous
            ' Tag and bytes.
            Dim _Cargado As Boolean = False
            If _OpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim _Archivo As New System.IO.FileInfo(_OpenFile.FileName)
                ' Size is compared in kilobytes with fractional division; for example a
                ' 1,536,000-byte file is 1500 kb and is rejected whenever _Archivo_Size is below
                ' 1500. A rejected file leaves _Cargado False, so the box is unchecked again.
                If _Archivo.Length / 1024 > _Archivo_Size Then
                    MsgBox("El tamaño máximo del archvio es de " & _Archivo_Size & " kb.", vbInformation + vbOKOnly, Me.Text)
                Else
                    Dim _Archivos As New NorveLor.Archivos
                    ' The extension is lowercased, so FOTO.JPG matches .jpg; an extension other
                    ' than the three listed falls through with _Cargado False and the box is
                    ' unchecked. The lowercase extension stored in Tag is what save and view read
                    ' later.
                    Select Case _Archivo.Extension.ToLower
                        Case ".jpg"
                            _PictureBox.Tag = _Archivo.Extension.ToLower
                            _Cambiar_Imagen(_PictureBox, Image.FromFile(_OpenFile.FileName))
                            _Cargado = True

                            ' The image bytes come from the image now shown, after _Cambiar_Imagen
                            ' has placed it.
                            _Adjunto = _Archivos._Imagen_aBytes(_PictureBox.Image)
                        Case ".pdf", ".doc"
                            _PictureBox.Tag = _Archivo.Extension.ToLower
                            ' Documents get a fixed icon as preview, and their bytes are read
                            ' straight from the file.
                            _Cambiar_Imagen(_PictureBox, My.Resources.Apuntes_48)
                            _Cargado = True
                            _Adjunto = _Archivos._Documento_aBytes(_OpenFile.FileName)
                    End Select
                    _Archivos = Nothing
                End If
                _Archivo = Nothing
            End If
            ' _Cambiar_Marca is used so that unchecking here does not run this routine again and
            ' ask the removal question.
            If Not _Cargado Then
                _Cambiar_Marca(_CheckBox, False)
            End If

            _OpenFile.Dispose()
            _OpenFile = Nothing
        Else
            ' Yes empties the Tag and preview but leaves the byte array as it is; the unchecked
            ' box alone keeps those bytes out of the save. No rechecks the box silently through
            ' _Cambiar_Marca, so the file picker does not reopen.
            If MsgBox("¿Desea eliminar este Documento: " & _Titulo & "?", vbQuestion + vbYesNo, Me.Text) = vbYes Then
                _PictureBox.Tag = ""
                _Cambiar_Imagen(_PictureBox, Nothing)
            Else
                _Cambiar_Marca(_CheckBox, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the box without running the attachment logic: changing Checked raises CheckedChanged at
    ''' once, and with vAccion briefly at Consultar the handler's guard skips _Guardar_Eliminar. The
    ''' saved mode is restored right after, so the next user click is handled normally.
    ''' </summary>
    Private Sub _Cambiar_Marca(ByVal _CheckBox As CheckBox, ByVal _Marcado As Boolean)
        Dim _Accion As enumAccion = vAccion
        vAccion = enumAccion.Consultar
        _CheckBox.Checked = _Marcado
        vAccion = _Accion
    End Sub

    ''' <summary>
    ''' The new image is assigned before the old one is disposed, so the PictureBox never holds a
    ''' disposed image; passing Nothing just clears the box and disposes the current image.
    ''' </summary>
    Private Sub _Cambiar_Imagen(ByVal _PictureBox As PictureBox, ByVal _Imagen As Image)
        Dim _Anterior As Image = _PictureBox.Image
        _PictureBox.Image = _Imagen
        If _Anterior IsNot Nothing Then _Anterior.Dispose()
    End Sub

    Private Sub cmdAdjunto_1_Click(sender As Object, e As EventArgs) Handles cmdAdjunto_1.Click
        ' Only a checked slot can be viewed. A Tag of .jpg shows the preview image itself in a
        ' modal window; any other Tag sends the stored bytes and extension to the document viewer.
        If chkAdjunto_1.Checked Then
            If foto_Adjunto_1.Tag.ToString = ".jpg" Then
                '-------------------------------------------------------------------------
                Dim _Formulario As frmImagenes
                _Formulario = New frmImagenes
                _Formulario.lblImagen.Text = chkAdjunto_1.Text
                _Formulario.PictureBox1.Image = foto_Adjunto_1.Image
                _Formulario.ShowDialog()

                _Formulario.Close()
                _Formulario.Dispose()
                _Formulario = Nothing
                '-------------------------------------------------------------------------
            Else
                Dim _Archivos As New NorveLor.Archivos
                _Archivos._Documentos_Visualizar(_Adjunto_1, foto_Adjunto_1.Tag.ToString, "Cotizacion 1")
                _Archivos = Nothing
            End If
        End If
    End Sub

    Private Sub cmdAdjunto_2_Click(sender As Object, e As EventArgs) Handles cmdAdjunto_2.Click
        If chkAdjunto_2.Checked Then
            If foto_Adjunto_2.Tag.ToString = ".jpg" Then
                '-------------------------------------------------------------------------
                Dim _Formulario As frmImagenes
                _Formulario = New frmImagenes
                _Formulario.lblImagen.Text = chkAdjunto_2.Text
                _Formulario.PictureBox1.Image = foto_Adjunto_2.Image
                _Formulario.ShowDialog()

                _Formulario.Close()
                _Formulario.Dispose()
                _Formulario = Nothing
                '-------------------------------------------------------------------------
            Else
                Dim _Archivos As New NorveLor.Archivos
                _Archivos._Documentos_Visualizar(_Adjunto_2, foto_Adjunto_2.Tag.ToString, "Cotizacion 2")
                _Archivos = Nothing
            End If
        End If
    End Sub

    Private Sub cmdAdjunto_3_Click(sender As Object, e As EventArgs) Handles cmdAdjunto_3.Click
        If chkAdjunto_3.Checked Then
            If foto_Adjunto_3.Tag.ToString = ".jpg" Then
                '-------------------------------------------------------------------------
                Dim _Formulario As frmImagenes
                _Formulario = New frmImagenes
                _Formulario.lblImagen.Text = chkAdjunto_3.Text
                _Formulario.PictureBox1.Image = foto_Adjunto_3.Image
                _Formulario.ShowDialog()

                _Formulario.Close()
                _Formulario.Dispose()
                _Formulario = Nothing
                '-------------------------------------------------------------------------
            Else
                Dim _Archivos As New NorveLor.Archivos
                _Archivos._Documentos_Visualizar(_Adjunto_3, foto_Adjunto_3.Tag.ToString, "Cotizacion 3")
                _Archivos = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Whenever a provider is chosen or created here, the combo is cleared and left with that
    ''' single entry selected, so index 0 passes the save check and its value is what save reads
    ''' through _Valor.
    ''' </summary>
    Private Sub cmdProveedor_Buscar_Click(sender As Object, e As EventArgs) Handles cmdProveedor_Buscar.Click
        '------------------------------------------------------------------------------------
        Dim _Campos() As String = {"Id_Proveedor", "Proveedor", "RFC"}
        Dim _Visibles() As String = {"", "Proveedor", "RFC"}
        Dim _Formulario As New frmBusquedas_Combos
        ' Lets the search form offer adding a new record, which it reports back through
        ' _Ok_Agregar_Registro.
        _Formulario._Agregar_Registro = True
        _Formulario._Configurar("PROVEEDORES", "_Cat_Proveedores", Nothing, _Campos, _Visibles, "Proveedor", 600, 400, 100)
        _Formulario.ShowDialog()
        If _Formulario._Ok Then
            cboProveedor.Items.Clear()
            cboProveedor._Valores.Clear()

            cboProveedor.Items.Add(_Visibles(1))
            cboProveedor._Valores.Add(_Visibles(0))

            cboProveedor.SelectedIndex = 0
        Else
            ' Reached when the search was not accepted; a new provider is offered only if the user
            ' asked for it there, and the new-provider form starts with the typed search text.
            If _Formulario._Ok_Agregar_Registro Then
                '....................................................................................................
                'INICIO
                'Si se desea agregar un Registro nuevo
                Dim _Formulario_Agregar As New frmCat_Proveedores
                _Formulario_Agregar._Administrador_Eventos(mdiPrincipal.enumEventos.aConfiguracion_Inicial, True)
                _Formulario_Agregar.txtProveedor.Text = _Formulario.txtBuscar.Text
                _Formulario_Agregar.txtProveedor.Focus()
                _Formulario_Agregar.ShowDialog()
                If _Formulario_Agregar._Ok_NuevoProveedor Then
                    Dim _Datos_Forma As New NorveLor.Procedimientos
                    Dim _Tabla As New DataTable

                    ' The new record is looked up again by the number entered in the catalog form
                    ' to get its id and name.
                    _Datos_Forma._Obtener_Datos(_Tabla, _Conexion, "_Cat_Proveedores_Buscar_xNumProveedor", "@Num_Proveedor", _Formulario_Agregar.txtNum_Proveedor.Text, True, Nothing)
                    If _Datos_Forma._Exito = Procedimientos.enumExito._Error Then
                        MsgBox(_Datos_Forma._Mensaje_Error, vbInformation + vbOKOnly, Me.Text)
                    Else
                        ' Only an exact single match fills the combo; zero or several rows leave
                        ' it as it was, with no message.
                        If _Tabla.Rows.Count = 1 Then
                            cboProveedor.Items.Clear()
                            cboProveedor._Valores.Clear()

                            cboProveedor.Items.Add(_Tabla.Rows(0).Item("Proveedor"))
                            cboProveedor._Valores.Add(_Tabla.Rows(0).Item("Id_Proveedor"))

                            cboProveedor.SelectedIndex = 0
                        End If
                    End If
                    _Tabla.Dispose()
                    _Tabla = Nothing

                    _Datos_Forma = Nothing
                End If

                _Formulario_Agregar.Close()
                _Formulario_Agregar.Dispose()
                _Formulario_Agregar = Nothing
                'FIN
                '....................................................................................................
            End If
        End If

        ' The search form is closed and disposed on every path, after its _Ok flags and search
        ' text have been read.
        _Formulario.Close()
        _Formulario.Dispose()
        _Formulario = Nothing
        Erase _Visibles
        Erase _Campos
        '------------------------------------------------------------------------------------
    End Sub
End Class
