' Composes a plain-text email and sends it through SMTP using sender settings stored in the
' Configuraciones table. The constructor fills cboAsuntos with subjects from the database, and
' cmdCorreo_Click reads the sender settings and validates the form. It first sends one message to
' the sender's own address plus the copy addresses tied to the chosen subject, then a separate
' message to each entry of lstDestinatarios. The attachment path lives in lblAdjuntar.Text, and
' that label's Visible flag, set by cmdAdjuntar_Click, decides whether a file is attached.
Imports System.Net.Mail

Public Class frmCorreo
    Inherits System.Windows.Forms.Form

    Friend _Num_Proyecto As String = ""
    Friend _Proyecto As String = ""
    Friend _Estatus As String = ""
    Friend _Fuentes As String = ""
    Friend _Validado As String = ""

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        Dim Dato As New DataTable
        Dim cSQL As New NorveLor.Procedimientos

        'buscar Asuntos
        cSQL._Obtener_Datos(Dato, mdl._Conexion, "_CorreosAsuntos", Nothing, True, Nothing)
        ' On a query error the subject list stays empty, so any send attempt later stops at the
        ' missing-subject check.
        If cSQL._Exito = Procedimientos.enumExito._Error Then
            MsgBox(cSQL._Mensaje_Error, vbExclamation, Text)
        Else
            Dim lngCont As Integer
            For lngCont = 0 To Dato.Rows.Count - 1
                ' Items and _Valores are filled in the same order, so a subject's position in the
                ' list matches its Id_Asunto, which is used later to look up the copy addresses.
                cboAsuntos.Items.Add(Dato.Rows(lngCont).Item("Asunto"))
                cboAsuntos._Valores.Add(Dato.Rows(lngCont).Item("Id_Asunto"))
            Next
        End If

        Dato.Dispose()
        Dato = Nothing
        cSQL = Nothing

    End Sub

    Private Sub cmdCorreo_Click(sender As Object, e As EventArgs) Handles cmdCorreo.Click
        Dim Correo As String = ""
        Dim Pass As String = ""
        Dim intPuerto As Integer = 0
        Dim strServidor As String = ""

        Dim Dato As New DataTable
        Dim cSQL As New NorveLor.Procedimientos

        'buscar
        cSQL._Obtener_Datos(Dato, mdl._Conexion, "SELECT * FROM Configuraciones WHERE (Configurar LIKE 'CORREO%')", Nothing, False, Nothing)
        If cSQL._Exito = Procedimientos.enumExito._Error Then
            MsgBox(cSQL._Mensaje_Error, vbExclamation, Text)
        Else

            Dim lngfila As Integer
            For lngfila = 0 To Dato.Rows.Count - 1
                ' Keys other than the four below are ignored, and if a key appears in several rows
                ' the last row read wins.
                Select Case Dato.Rows(lngfila).Item("Configurar")
                    Case "CORREO"
                        Correo = Dato.Rows(lngfila).Item("Valor")
                    Case "CORREO_PASS"
                        Pass = Dato.Rows(lngfila).Item("Valor")
                    Case "CORREO_SMTP"
                        strServidor = Dato.Rows(lngfila).Item("Valor")
                    Case "CORREO_PUERTO"
                        ' Valor is converted implicitly to Integer here.
                        intPuerto = Dato.Rows(lngfila).Item("Valor")
                End Select
            Next

            ' Only the first missing item is reported, in this order, and a port of 0 counts as
            ' not configured.
            If Correo = "" Then
                MsgBox("Falta configurar el correo del Remitente", vbInformation, Text)
            ElseIf Pass = "" Then
                MsgBox("Falta configurar la contraseña del correo del Remitente", vbInformation, Text)
            ElseIf strServidor = "" Then
                MsgBox("Falta configurar el SMTP del servidor de correos", vbInformation, Text)
            ElseIf intPuerto = 0 Then
                MsgBox("Falta configurar el Puerto SMTP del servidor de correos", vbInformation, Text)
            ElseIf lstDestinatarios.Items.Count = 0 Then
                MsgBox("Falta el correo del Destinatario", vbInformation, Text)
            ElseIf cboAsuntos.SelectedIndex = -1 Then
                MsgBox("Falta el Asunto del correo", vbInformation, Text)
            ElseIf txtMensaje.Text.Trim = "" Then
                MsgBox("Falta el mensaje del correo", vbInformation, Text)
            Else

                ' The progress window is shown without blocking, and DoEvents lets it repaint
                ' because the sending below runs on the UI thread.
                Dim frmM As New frmMensajes
                frmM.Text = Text
                frmM.lblMensaje.Text = "Enviando correo..."
                frmM._Deshabilitar = True
                frmM.Show()
                Application.DoEvents()

                Dim message As New MailMessage
                Dim smtp As New SmtpClient

                frmM.lblMensaje.Text = "Configurando correo..." & vbNewLine & vbNewLine & Correo
                Application.DoEvents()

                'configura el remitente del correo
                message.From = New MailAddress(Correo, "POA", System.Text.Encoding.UTF8)

                ' The first message is addressed to the sender itself; the subject's copy
                ' addresses are added to it below.
                message.To.Add(Correo)

                'para los copiados al correo
                Dim Detalle_Correos As New DataTable
                ' If this lookup fails, the error is shown but the first message is still sent,
                ' with the sender as its only recipient.
                cSQL._Obtener_Datos(Detalle_Correos, mdl._Conexion, "_CorreosAsuntos_Detalle_Buscar_xIdAsunto", "@Id_Asunto", cboAsuntos._Valor, True, Nothing)
                If cSQL._Exito = Procedimientos.enumExito._Error Then
                    MsgBox(cSQL._Mensaje_Error, vbExclamation, Text)
                Else
                    Dim lngCont As Integer
                    For lngCont = 0 To Detalle_Correos.Rows.Count - 1
                        message.To.Add(Detalle_Correos.Rows(lngCont).Item("Correo"))
                    Next
                End If
                Detalle_Correos.Dispose()
                Detalle_Correos = Nothing


                Dim attachment As System.Net.Mail.Attachment
                If lblAdjuntar.Visible Then
                    Try
                        ' If the file cannot be opened, the handler cleans up and exits before
                        ' anything is sent.
                        attachment = New System.Net.Mail.Attachment(lblAdjuntar.Text)
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation, Text)
                        message.Dispose()
                        frmM.Close()
                        frmM.Dispose()
                        Dato.Dispose()
                        Exit Sub
                    End Try
                    message.Attachments.Add(attachment)
                End If

                message.SubjectEncoding = System.Text.Encoding.UTF8
                ' SelectedItem is never Nothing here, because a selected subject was required
                ' above.
                message.Subject = cboAsuntos.SelectedItem.ToString
                message.Body = txtMensaje.Text.Trim
                message.BodyEncoding = System.Text.Encoding.UTF8
                message.IsBodyHtml = False
                message.Priority = System.Net.Mail.MailPriority.Normal

                smtp.Credentials = New Net.NetworkCredential(Correo, Pass)

                smtp.Port = intPuerto
                smtp.Host = strServidor
                smtp.EnableSsl = True

                'enviar correo
                Try
                    ' A send failure is only reported, and the loop still goes on to the
                    ' individual recipients.
                    smtp.Send(message)
                Catch ex As Exception
                    MsgBox(ex.Message, vbExclamation, Text)
                End Try

                attachment = Nothing

                'enviar a los destinatarios
                Dim lngCont2 As Integer
                ' Each recipient gets its own message and client, so the recipients do not see
                ' each other. For example, with 3 entries in the list there are 4 sends in total:
                ' 1 to the sender and copies, then 3 single ones.
                For lngCont2 = 0 To lstDestinatarios.Items.Count - 1

                    ' The previous message and client are disposed before new ones are built for
                    ' the next recipient.
                    message.Dispose()
                    smtp.Dispose()
                    message = New MailMessage
                    smtp = New SmtpClient

                    frmM.lblMensaje.Text = "Enviando correo..." & vbNewLine & vbNewLine & lstDestinatarios.Items(lngCont2).ToString
                    Application.DoEvents()

                    'configura el remitente del correo
                    message.From = New MailAddress(Correo, "POA", System.Text.Encoding.UTF8)

                    message.To.Add(lstDestinatarios.Items(lngCont2).ToString)

                    message.SubjectEncoding = System.Text.Encoding.UTF8
                    message.Subject = cboAsuntos.SelectedItem.ToString
                    message.Body = txtMensaje.Text.Trim
                    message.BodyEncoding = System.Text.Encoding.UTF8
                    message.IsBodyHtml = False
                    message.Priority = System.Net.Mail.MailPriority.Normal

                    If lblAdjuntar.Visible Then
                        ' A new Attachment is opened for each message, because disposing the
                        ' previous MailMessage also disposes the attachments it held.
                        attachment = New System.Net.Mail.Attachment(lblAdjuntar.Text)
                        message.Attachments.Add(attachment)
                    End If

                    smtp.Credentials = New Net.NetworkCredential(Correo, Pass)

                    smtp.Port = intPuerto
                    smtp.Host = strServidor
                    smtp.EnableSsl = True

                    'enviar correo
                    Try
                        ' As with the first send, an error only shows a message box, and the loop
                        ' moves on to the next recipient.
                        smtp.Send(message)
                    Catch ex As Exception
                        MsgBox(ex.Message, vbExclamation, Text)
                    End Try

                    attachment = Nothing

                Next

                message.Dispose()
                message = Nothing
                smtp.Dispose()
                smtp = Nothing

                ' This is reached after every recipient has been tried; any failed sends were
                ' already reported one by one above.
                MsgBox("Correo enviado correctamente", vbInformation, Text)

                ' The form is hidden rather than closed, so the caller still holds its instance.
                Visible = False

                frmM.Close()
                frmM.Dispose()
                frmM = Nothing
            End If
        End If

        Dato.Dispose()
        Dato = Nothing
        cSQL = Nothing
    End Sub

    Private Sub cmdDestinatario_Agregar_Click(sender As Object, e As EventArgs) Handles cmdDestinatario_Agregar.Click

        Dim strCorreo As String = InputBox("Agregar destinatario", Text)
        ' InStr is 1-based and returns 0 when the text is not found, so a cancelled or empty input
        ' fails with the missing "@" message. "@" in position 1 is also rejected.
        Dim i As Integer = InStr(strCorreo, "@")
        If i > 1 Then
            i = InStr(i + 1, strCorreo, ".")
            If i > 1 Then
                ' Only the added value is trimmed; both checks run on the untrimmed input.
                lstDestinatarios.Items.Add(strCorreo.Trim)
            Else
                MsgBox("Dirección de correo mal escrito" & vbNewLine & vbNewLine & "Falta: .", vbInformation, Text)
            End If
        Else
            MsgBox("Dirección de correo mal escrito" & vbNewLine & vbNewLine & "Falta: @", vbInformation, Text)
        End If

    End Sub

    Private Sub cmdDestinatario_Eliminar_Click(sender As Object, e As EventArgs) Handles cmdDestinatario_Eliminar.Click
        ' With nothing selected the click does nothing, and removal also needs a Yes confirmation.
        If lstDestinatarios.SelectedIndex > -1 Then
            If MsgBox("¿Eliminar destinatario?" & vbNewLine & vbNewLine & lstDestinatarios.SelectedItem.ToString, vbQuestion + vbYesNo, Text) = vbYes Then
                lstDestinatarios.Items.RemoveAt(lstDestinatarios.SelectedIndex)
            End If
        End If
    End Sub

    Private Sub cmdAdjuntar_Click(sender As Object, e As EventArgs) Handles cmdAdjuntar.Click

        ' The button works as a toggle: with a file attached it clears the file and restores the
        ' Adjuntar look, otherwise it opens a picker.
        If lblAdjuntar.Visible Then
            lblAdjuntar.Text = ""
            lblAdjuntar.Visible = False
            cmdAdjuntar.Image = My.Resources.Resources.Modificar_16
            cmdAdjuntar.Text = "Adjuntar"
        Else
            Dim abrirVentana As System.Windows.Forms.OpenFileDialog
            abrirVentana = New System.Windows.Forms.OpenFileDialog
            abrirVentana.Filter = "Todos los archivos (*.*)|*.*"
            ' Cancelling the dialog leaves the attachment state as it was.
            If abrirVentana.ShowDialog = Windows.Forms.DialogResult.OK Then
                lblAdjuntar.Text = abrirVentana.FileName
                lblAdjuntar.Visible = True
                cmdAdjuntar.Image = My.Resources.Resources.Cancelar_16
                cmdAdjuntar.Text = "Eliminar"
            End If
            abrirVentana.Dispose()
            abrirVentana = Nothing
        End If

    End Sub
End Class
