' Lets the user pick which installed printer prints tickets and whether tickets are 7 cm or 5 cm
' wide. Loading the form lists the printers and shows the current choice held in
' _Impresora_Ticketera and _Impresora_Ticketera_7cm. Accepting writes the choice to the current
' user's registry under Software\Linkers\ plus _Sistema, and updates those same two values so the
' rest of the program uses the new printer at once.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Net.Sockets
Imports Microsoft.Win32

Public Class frmImpresora_Configurar
    Private Sub frmConfigurar_Impresion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim _Impresora As String
        ' A new PrintDocument starts on the system default printer, so its PrinterName is what is
        ' shown as the default.
        Dim _Impresion As New PrintDocument

        For Each _Impresora In PrinterSettings.InstalledPrinters
            cboImpresora_Tickets.Items.Add(_Impresora.ToString)
        Next

        ' No printer is preselected, so Aceptar does nothing until the user picks one from the
        ' list.
        cboImpresora_Tickets.SelectedIndex = -1

        txtImpresora_Default.Text = _Impresion.PrinterSettings.PrinterName

        lblTicketera.Text = "Impresora de Tickets:" & vbCrLf & _Impresora_Ticketera

        chk7cm.Checked = _Impresora_Ticketera_7cm
        ' The two boxes start as opposites, but only chk7cm is read when saving.
        chk5cm.Checked = Not (_Impresora_Ticketera_7cm)

    End Sub
    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        Dim Registro_Clave As RegistryKey

        If cboImpresora_Tickets.SelectedIndex > -1 Then

            ' The key is opened writable; if it is missing, it is created and then reopened,
            ' because the SetValue calls below need a writable key.
            Registro_Clave = Registry.CurrentUser.OpenSubKey("Software\Linkers\" + _Sistema, True)
            If IsNothing(Registro_Clave) = True Then
                Registry.CurrentUser.CreateSubKey("Software\Linkers\" + _Sistema)
                Registro_Clave = Registry.CurrentUser.OpenSubKey("Software\Linkers\" + _Sistema, True)
            End If

            Registro_Clave.SetValue("Impresora_Tickets", cboImpresora_Tickets.SelectedItem, RegistryValueKind.String)
            _Impresora_Ticketera = cboImpresora_Tickets.SelectedItem

            If chk7cm.Checked = True Then
                ' The width is stored in the registry as the string "7" or "5", while the
                ' in-memory flag is a Boolean that is True for 7 cm.
                Registro_Clave.SetValue("Impresora_Tickets_CM", "7")
                _Impresora_Ticketera_7cm = True
            Else
                Registro_Clave.SetValue("Impresora_Tickets_CM", "5")
                _Impresora_Ticketera_7cm = False
            End If

            If IsNothing(Registro_Clave) = False Then Registro_Clave.Close()

            Registro_Clave = Nothing
            MsgBox("La impresora se ha configurado con exito" & vbCrLf & vbCrLf & "Impresora Predeterminada: " & txtImpresora_Default.Text & vbCrLf & "Impresora de Tickets: " & _Impresora_Ticketera & vbCrLf & "7 cm. = " & _Impresora_Ticketera_7cm, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Me.Text)

            ' The form is hidden rather than closed.
            Me.Visible = False
        End If
    End Sub
End Class
