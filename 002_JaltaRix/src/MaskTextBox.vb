' Masked input box that switches among three colour pairs and reformats its text when it loses
' focus. The pairs are active, inactive (used while read-only) and selected (used while focused).
' The _Solo_Lectura setter applies ReadOnly, TabStop and colours in one step, so colours should be
' set before it; changing a colour afterwards shows only at the next focus change or read-only
' change. GotFocus and LostFocus do nothing on a read-only box, which keeps the inactive colours
' in place. On LostFocus, dates, times and numbers are rewritten in the form their mask implies.
Imports System.Windows.Forms

Public Class MaskTextBox
    Inherits MaskedTextBox

#Region "Declaraciones"

    Private vSolo_Lectura As Boolean = False

    ''' <summary>
    ''' Each colour starts as the control's colour at construction, so a pair left unset leaves the
    ''' look unchanged.
    ''' </summary>
    Private vFondo_Activo As Color = Me.BackColor
    Private vFuente_Activa As Color = Me.ForeColor
    Private vFondo_Inactivo As Color = Me.BackColor
    Private vFuente_Inactiva As Color = Me.ForeColor
    Private vFondo_Seleccionado As Color = Me.BackColor
    Private vFuente_Seleccionada As Color = Me.ForeColor

#End Region

#Region "Propiedades"

    Public Property _Solo_Lectura() As Boolean
        Get
            Return vSolo_Lectura
        End Get
        Set(ByVal value As Boolean)
            vSolo_Lectura = value

            If vSolo_Lectura Then
                Me.ReadOnly = True
                ' TabStop is turned off together with ReadOnly, so tabbing skips a read-only box
                ' and never gives it the selected colours.
                Me.TabStop = False

                Me.BackColor = vFondo_Inactivo
                Me.ForeColor = vFuente_Inactiva
            Else
                Me.ReadOnly = False
                Me.TabStop = True

                Me.BackColor = vFondo_Activo
                Me.ForeColor = vFuente_Activa
            End If
        End Set
    End Property

    Public Property _Fondo_Activo() As Color
        Get
            Return vFondo_Activo
        End Get
        Set(ByVal value As Color)
            vFondo_Activo = value
        End Set
    End Property

    Public Property _Fuente_Activa() As Color
        Get
            Return vFuente_Activa
        End Get
        Set(ByVal value As Color)
            vFuente_Activa = value
        End Set
    End Property

    Public Property _Fondo_Inactivo() As Color
        Get
            Return vFondo_Inactivo
        End Get
        Set(ByVal value As Color)
            vFondo_Inactivo = value
        End Set
    End Property

    Public Property _Fuente_Inactiva() As Color
        Get
            Return vFuente_Inactiva
        End Get
        Set(ByVal value As Color)
            vFuente_Inactiva = value
        End Set
    End Property

    Public Property _Fondo_Seleccionado() As Color
        Get
            Return vFondo_Seleccionado
        End Get
        Set(ByVal value As Color)
            vFondo_Seleccionado = value
        End Set
    End Property

    Public Property _Fuente_Seleccionada() As Color
        Get
            Return vFuente_Seleccionada
        End Get
        Set(ByVal value As Color)
            vFuente_Seleccionada = value
        End Set
    End Property

#End Region

    Private Sub MaskTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        If Me.vSolo_Lectura = False Then
            Me.BackColor = vFondo_Seleccionado
            Me.ForeColor = vFuente_Seleccionada
        End If
    End Sub

    Private Sub MaskTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        If Me.vSolo_Lectura = False Then
            Me.BackColor = vFondo_Activo
            Me.ForeColor = vFuente_Activa

            ' Text equal to one of these literal-only values, or empty, is skipped, so a blank
            ' date or time box is not parsed.
            If Me.Text <> "  /  /" And Me.Text <> "  :" And Me.Text <> "" Then
                If Me.Mask = "00/00/0000" And IsDate(Me.Text) Then
                    ' CDate reads the text using the current culture, so the day/month order
                    ' follows the system settings; the result is then rewritten as dd/MM/yyyy.
                    Me.Text = Format(CDate(Me.Text), "dd/MM/yyyy")
                ElseIf Me.Mask = "00/00/00" And IsDate(Me.Text) Then
                    ' Same as above for the two-digit year mask.
                    Me.Text = Format(CDate(Me.Text), "dd/MM/yy")
                ElseIf Me.Mask = "00:00" And IsDate(Me.Text) Then
                    ' Any text that IsDate accepts under this mask is shown in 24-hour form with
                    ' two-digit hours and minutes.
                    Me.Text = Format(CDate(Me.Text), "HH:mm")
                ElseIf Me.Mask <> "" And IsNumeric(Me.Text) Then
                    ' Any other mask holding a number lands here; other text is left as typed.
                    ' The mask is used as its number format.
                    Me.Text = Format(Val(Me.Text), Me.Mask)
                End If
            End If
        End If
    End Sub

End Class
