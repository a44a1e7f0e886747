' Edits one attachment row of a project through stored procedures: the caller builds the form,
' passes ids and an action to _Configurar, shows it, and reads _Ok afterwards. The constructor
' fills the type list, _Configurar locks or unlocks controls for the action, and cmdAccion
' validates the fields and runs the save, modify or delete procedure. Ticking the checkbox opens a
' file picker through _Guardar_Eliminar, which keeps the file bytes in _Adjunto_1 and its
' extension in the picture box Tag; cmdAccion sends these as @Adjunto and @Adjunto_Extension.
' Whenever the code sets the checkbox itself, it first switches vAccion to Consultar so the change
' handler does nothing.
Imports System.IO

Public Class frmProyectos_Adjuntos
    ''' <summary>
    ''' The action decides which controls are editable in _Configurar and which procedure cmdAccion
    ''' runs. The checkbox handler reacts only under Nuevo and Modificar.
    ''' </summary>
    Public Enum enumAccion
        Consultar
        Nuevo
        Modificar
        Eliminar
    End Enum
    ''' <summary>
    ''' Both ids must be nonzero before any save, modify or delete. A zero stops cmdAccion with a
    ''' message.
    ''' </summary>
    Private vId_Proyecto As Integer = 0
    Private vId_Adjunto As Integer = 0
    ''' <summary>
    ''' For Modificar, the checkbox label follows the box's current state. A caller that preloads an
    ''' existing document should therefore tick the box first. That tick does not open the picker,
    ''' because vAccion stays Consultar until this routine assigns it.
    ''' </summary>
    Public Sub _Configurar(ByVal _Id_Proyecto As Integer, ByVal _Id_Adjunto As Integer, _Accion As enumAccion)
        'Esta rutina parametriza el aspecto de acuerdo a la accion solicitada
        vId_Proyecto = _Id_Proyecto
        vId_Adjunto = _Id_Adjunto
        vAccion = _Accion
        '
        Select Case vAccion
            Case enumAccion.Consultar
                cmdAccion.Visible = False
                '
                cboTipo._Solo_Lectura = True
                txtNombre._Solo_Lectura = True
                txtDescripcion._Solo_Lectura = True
                chkAdjunto_1.Enabled = False
                chkAdjunto_1.Text = ""
            Case enumAccion.Nuevo
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Guardar"
                '
                cboTipo.DropDownStyle = ComboBoxStyle.DropDown
                chkAdjunto_1.Text = "Agregar documento"
            Case enumAccion.Modificar
                cmdAccion.Image = My.Resources.Guardar_16
                cmdAccion.Text = "Modificar"
                cboTipo._Solo_Lectura = False
                txtNombre._Solo_Lectura = False
                txtDescripcion._Solo_Lectura = False
                If chkAdjunto_1.Checked Then
                    chkAdjunto_1.Text = "Eliminar documento"
                Else
                    chkAdjunto_1.Text = "Agregar documento"
                End If
            Case enumAccion.Eliminar
                cmdAccion.Image = My.Resources.Eliminar_16
                cmdAccion.Text = "Eliminar"
                cboTipo._Solo_Lectura = True
                txtNombre._Solo_Lectura = True
                txtDescripcion._Solo_Lectura = True
                chkAdjunto_1.Enabled = False
                chkAdjunto_1.Text = ""
        End Select
    End Sub
    '
    Private Sub cmdCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancelar.Click
        ' Closing leaves _Ok as it was.
        Me.Close()
    End Sub
    '
    Private vAccion As enumAccion = Nothing
    ''' <summary>
    ''' The caller reads this after the form closes. It becomes True only when a procedure reports
    ''' success.
    ''' </summary>
    Public _Ok As Boolean = False
    Private Sub cmdAccion_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAccion.Click
        'Esta rutina guarda/elimina el renglon
        Select Case vAccion
            Case enumAccion.Nuevo, enumAccion.Modificar
                If vId_Proyecto = 0 Then
                    MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)
                ElseIf vId_Adjunto = 0 Then
                    MsgBox("Falta especificar el Id. Adjunto", MsgBoxStyle.Information, Me.Text)
                ElseIf cboTipo.Text.Trim = "" Then
                    MsgBox("Falta especificar el tipo de documento", MsgBoxStyle.Information, Me.Text)
                    cboTipo.Focus()
                ElseIf txtNombre.Text.Trim = "" Then
                    MsgBox("Falta especificar el nombre del documento", MsgBoxStyle.Information, Me.Text)
                    txtNombre.Focus()
                ElseIf txtDescripcion.Text.Trim = "" Then
                    MsgBox("Falta especificar la descripción", MsgBoxStyle.Information, Me.Text)
                    txtDescripcion.Focus()
                Else
                    Dim _Archivos As New NorveLor.Archivos
                    Dim _Proc As New NorveLor.Procedimientos
                    ' There are eight slots, indexes 0 to 7. Both branches below fill every slot,
                    ' so the Guardar and Modificar procedures receive the same list.
                    Dim _Parametros(7) As NorveLor.Procedimientos.strucParametros
                    _Parametros(0).Agregar_Parametros("@Id_Adjunto", vId_Adjunto)
                    _Parametros(1).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                    _Parametros(2).Agregar_Parametros("@Tipo", cboTipo.Text)
                    _Parametros(3).Agregar_Parametros("@Nombre", txtNombre.Text)
                    _Parametros(4).Agregar_Parametros("@Descripcion", txtDescripcion.Text)
                    ' A ticked box sends the picked file's bytes and extension. An unticked one
                    ' sends the bytes of the picture box's InitialImage with an empty extension.
                    If chkAdjunto_1.Checked Then
                        _Parametros(5).Agregar_Parametros("@Adjunto", _Adjunto_1)
                        _Parametros(6).Agregar_Parametros("@Adjunto_Extension", foto_Adjunto_1.Tag.ToString)
                    Else
                        _Parametros(5).Agregar_Parametros("@Adjunto", _Archivos._Imagen_aBytes(foto_Adjunto_1.InitialImage))
                        _Parametros(6).Agregar_Parametros("@Adjunto_Extension", "")
                    End If
                    _Parametros(7).Agregar_Parametros("@Modifico", _Usuario.Id_Usuario)
                    If vAccion = enumAccion.Nuevo Then
                        _Proc._Actualizar_Datos(_Conexion, "_Proyectos_Adjuntos_Guardar", _Parametros, True, Nothing)
                    Else
                        _Proc._Actualizar_Datos(_Conexion, "_Proyectos_Adjuntos_Modificar", _Parametros, True, Nothing)
                    End If
                    '
                    If _Proc._Exito = NorveLor.Procedimientos.enumExito.Malo Then
                        MsgBox(_Proc._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                    Else
                        _Ok = True
                    End If
                    _Archivos = Nothing
                    _Proc = Nothing
                    _Parametros = Nothing
                End If
            Case enumAccion.Eliminar
                '
                If MsgBox("¿Eliminar este documento adjunto?" & vbCrLf & vbCrLf & txtNombre.Text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    If vId_Proyecto = 0 Then
                        MsgBox("Falta especificar el Proyecto", MsgBoxStyle.Information, Me.Text)
                    ElseIf vId_Adjunto = 0 Then
                        MsgBox("Falta especificar el Id. Adjunto", MsgBoxStyle.Information, Me.Text)
                    Else
                        Dim _Proc As New NorveLor.Procedimientos
                        Dim _Parametros(1) As NorveLor.Procedimientos.strucParametros
                        _Parametros(0).Agregar_Parametros("@Id_Adjunto", vId_Adjunto)
                        _Parametros(1).Agregar_Parametros("@Id_Proyecto", vId_Proyecto)
                        _Proc._Actualizar_Datos(_Conexion, "_Proyectos_Adjuntos_Eliminar", _Parametros, True, Nothing)
                        If _Proc._Exito = NorveLor.Procedimientos.enumExito.Malo Then
                            MsgBox(_Proc._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
                        Else
                            MsgBox("Documento adjunto eliminado", MsgBoxStyle.Information, Me.Text)
                            _Ok = True
                        End If
                        _Proc = Nothing
                        _Parametros = Nothing
                    End If
                End If
        End Select
        ' The form is closed (the instance kept), and only on success. After a validation message or a
        ' failed procedure it stays open for another try.
        If _Ok Then Me.Close()
    End Sub
    '
    Private Sub chkAdjunto_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAdjunto_1.CheckedChanged
        ' Changes made while vAccion is Consultar fall through here. This is how _Guardar_Eliminar
        ' resets the box without reopening the picker or the delete prompt.
        If vAccion = enumAccion.Nuevo Or vAccion = enumAccion.Modificar Then
            _Guardar_Eliminar(chkAdjunto_1, foto_Adjunto_1, _Adjunto_1, "Documento")
        End If
    End Sub
    '
    Public _Adjunto_1 As Byte()
    '
    Private Sub _Guardar_Eliminar(ByRef _CheckBox As CheckBox, ByRef _PictureBox As PictureBox, ByRef _Adjunto As Byte(), ByVal _Titulo As String)
        If _CheckBox.Checked Then
            Dim _Dialog As New OpenFileDialog
            _Dialog.Title = Me.Text
            _Dialog.Filter = "PDF (*.pdf)|*.pdf|Word (*.doc)|*.doc|JPG (*.jpg)|*.jpg"
            ' FilterIndex is one-based, so 3 preselects the JPG filter.
            _Dialog.FilterIndex = 3
            If _Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim _FileInfo As New FileInfo(_Dialog.FileName)
                ' The / operator gives a fractional kilobyte count. With _Archivo_Size at 500, a
                ' 512000-byte file gives exactly 500 and passes, while 512001 bytes gives about
                ' 500.001 and is refused.
                If (_FileInfo.Length / 1024) > _Archivo_Size Then
                    Dim _Accion As enumAccion = vAccion
                    ' Switching to Consultar keeps the unchecking below from re-entering this
                    ' method through CheckedChanged. The real action is restored right after the
                    ' message.
                    vAccion = enumAccion.Consultar
                    chkAdjunto_1.Checked = False
                    MsgBox("El tamaño máximo del archvio es de " & _Archivo_Size & " kb.", MsgBoxStyle.Information, Me.Text)
                    vAccion = _Accion
                Else
                    Dim _Archivos As New NorveLor.Archivos
                    ' The extension is compared in lower case, so .JPG or .PDF files are accepted
                    ' too. Any other extension, .docx included, falls to Case Else.
                    Select Case _FileInfo.Extension.ToLower
                        Case ".jpg"
                            _PictureBox.Tag = _FileInfo.Extension.ToLower
                            ' Copying into a new Bitmap lets the loaded image be disposed at End
                            ' Using, which releases the file while the picture box keeps its own
                            ' image.
                            Using _Imagen As Image = Image.FromFile(_Dialog.FileName)
                                _PictureBox.Image = New Bitmap(_Imagen)
                            End Using
                            _PictureBox.SizeMode = PictureBoxSizeMode.Zoom
                            '
                            _Adjunto = _Archivos._Imagen_aBytes(_PictureBox.Image)
                            chkAdjunto_1.Text = "Eliminar documento"
                        Case ".pdf", ".doc"
                            _PictureBox.Tag = _FileInfo.Extension.ToLower
                            ' PDF and Word files show a fixed icon instead of a preview, and their
                            ' raw file contents are read into _Adjunto.
                            _PictureBox.Image = My.Resources.Apuntes_48
                            _PictureBox.SizeMode = PictureBoxSizeMode.CenterImage
                            '
                            _Adjunto = _Archivos._Documento_aBytes(_Dialog.FileName)
                            chkAdjunto_1.Text = "Eliminar documento"
                        Case Else
                            Dim _Accion As enumAccion = vAccion
                            vAccion = enumAccion.Consultar
                            chkAdjunto_1.Checked = False
                            MsgBox("Únicamente se pueden adjuntar JPG, PDF y Word", MsgBoxStyle.Exclamation, Me.Text)
                            vAccion = _Accion
                    End Select
                    _Archivos = Nothing
                End If
                _FileInfo = Nothing
            Else
                ' Cancelling the dialog unticks the box again, using the same Consultar guard
                ' against re-entry.
                Dim _Accion As enumAccion = vAccion
                vAccion = enumAccion.Consultar
                chkAdjunto_1.Checked = False
                vAccion = _Accion
            End If
            _Dialog.Dispose()
            _Dialog = Nothing
        Else
            ' The box is already unchecked here. Answering No keeps the picture and checks the
            ' box again.
            If MsgBox("¿Desea eliminar este Documento: " & _Titulo & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then
                ' Clearing the Tag and image leaves _Adjunto_1 untouched. cmdAccion relies on the
                ' unticked box to send the InitialImage bytes instead.
                _PictureBox.Tag = ""
                _PictureBox.Image = Nothing
                chkAdjunto_1.Text = "Agregar documento"
            Else
                Dim _Accion As enumAccion = vAccion
                vAccion = enumAccion.Consultar
                chkAdjunto_1.Checked = True
                vAccion = _Accion
            End If
        End If
    End Sub
    '
    Private Sub cmdAdjunto_1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAdjunto_1.Click
        ' Viewing needs a ticked box. The Tag extension chooses between the in-app image viewer
        ' and _Documentos_Visualizar with the stored bytes.
        If chkAdjunto_1.Checked = True Then
            If foto_Adjunto_1.Tag.ToString = ".jpg" Then
                Dim _Imagenes As New frmImagenes
                _Imagenes.lblImagen.Text = chkAdjunto_1.Text
                _Imagenes.PictureBox1.Image = foto_Adjunto_1.Image
                _Imagenes.ShowDialog()
                _Imagenes.Close()
                _Imagenes.Dispose()
                _Imagenes = Nothing
            Else
                Dim _Archivos As New NorveLor.Archivos
                _Archivos._Documentos_Visualizar(_Adjunto_1, foto_Adjunto_1.Tag.ToString, "Cotizacion 1")
                _Archivos = Nothing
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads the type list from the _Proyectos_Adjuntos_Tipos procedure through the shared
    ''' _Conexion. On failure a message appears and cboTipo stays empty, so in Nuevo only typed
    ''' entries remain.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        '
        'Tipos de documentos
        Dim _Tabla As New DataTable
        Dim _Proc As New NorveLor.Procedimientos
        _Proc._Obtener_Datos(_Tabla, _Conexion, "_Proyectos_Adjuntos_Tipos", Nothing, True, Nothing)
        If _Proc._Exito = NorveLor.Procedimientos.enumExito.Malo Then
            MsgBox(_Proc._Mensaje_Error, MsgBoxStyle.Exclamation, Me.Text)
        Else
            For f As Integer = 0 To _Tabla.Rows.Count - 1
                ' Each row's Tipo column becomes one item, in the order the procedure returns
                ' them.
                cboTipo.Items.Add(_Tabla.Rows(f)("Tipo"))
            Next
        End If
        _Tabla.Dispose()
        _Tabla = Nothing
        _Proc = Nothing
    End Sub
    
End Class
