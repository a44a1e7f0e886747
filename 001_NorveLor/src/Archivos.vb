''' <summary>
''' Turns pictures and attached documents into the bytes the database keeps, and back. Pictures
''' are stored as JPEG, the same as Controles stores a PictureBox.
''' </summary>
Public Class Archivos

    Public Function _Imagen_aBytes(ByVal _Imagen As Image) As Byte()
        Using _Memoria As New IO.MemoryStream
            _Imagen.Save(_Memoria, Imaging.ImageFormat.Jpeg)
            Return _Memoria.ToArray
        End Using
    End Function

    ''' <summary>
    ''' The stream stays open for as long as the image lives, as GDI+ needs it.
    ''' </summary>
    Public Function _Bytes_aImagen(ByVal _Bytes As Byte()) As Image
        Return Image.FromStream(New IO.MemoryStream(_Bytes))
    End Function

    Public Function _Documento_aBytes(ByVal _Archivo As String) As Byte()
        Return IO.File.ReadAllBytes(_Archivo)
    End Function

    ''' <summary>
    ''' Writes a stored document to the temporary folder as _Titulo plus its extension (".pdf",
    ''' ".doc") and opens it with the program the system has for that type. Returns the file's path.
    ''' </summary>
    Public Function _Documentos_Visualizar(ByVal _Bytes As Byte(), ByVal _Extension As String, ByVal _Titulo As String) As String
        Dim _Archivo As String = IO.Path.Combine(IO.Path.GetTempPath, _Titulo & _Extension)
        Try
            IO.File.WriteAllBytes(_Archivo, _Bytes)
            Diagnostics.Process.Start(_Archivo)
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & vbNewLine & "No se pudo abrir el documento: " & _Archivo, MsgBoxStyle.Critical, "NorveLor")
        End Try
        Return _Archivo
    End Function

    ''' <summary>
    ''' Asks where to save a picture, offering _Titulo as the file name, and saves it as JPEG.
    ''' </summary>
    Public Sub _Imagenes_Guardar(ByVal _Imagen As Image, ByVal _Titulo As String)
        Using _Dialogo As New SaveFileDialog
            _Dialogo.FileName = _Titulo
            _Dialogo.DefaultExt = "jpg"
            _Dialogo.Filter = "Imágenes JPG (*.jpg)|*.jpg"
            If _Dialogo.ShowDialog = DialogResult.OK Then
                _Imagen.Save(_Dialogo.FileName, Imaging.ImageFormat.Jpeg)
            End If
        End Using
    End Sub

End Class
