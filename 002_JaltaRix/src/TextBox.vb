' Numeric-aware text box that shares MaskTextBox's active, read-only and focused colour scheme.
' Setting _Formato_Numero turns on digit-only typing and keeps the parsed number in _Valor.
' TextChanged parses Text into _Valor, and LostFocus writes _Valor back into Text as formatted
' text. vAplicar_Formato is both the typing filter switch and a guard. It is cleared around each
' assignment to Text, so the TextChanged that follows only reparses and does not reformat. Parse
' failures set _Valor to 0 and reset the flag from whether a format is set.
Imports System.Windows.Forms

Public Class TextBox
    Inherits System.Windows.Forms.TextBox

#Region "Declaraciones"

    ''' <summary>
    ''' Updated only while _Formato_Numero is non-empty; otherwise it keeps its last value.
    ''' </summary>
    Public _Valor As Double = 0
    Private vAplicar_Formato As Boolean
    Private vFormato_Numero As String = ""
    Private vSolo_Lectura As Boolean = False

    Private vFondo_Activo As Color = Me.BackColor
    Private vFuente_Activa As Color = Me.ForeColor
    Private vFondo_Inactivo As Color = Me.BackColor
    Private vFuente_Inactiva As Color = Me.ForeColor
    Private vFondo_Seleccionado As Color = Me.BackColor
    Private vFuente_Seleccionada As Color = Me.ForeColor

#End Region

#Region "Propiedades"

    Public Property _Formato_Numero() As String
        Get
            Return vFormato_Numero
        End Get
        Set(ByVal value As String)
            vFormato_Numero = value

            ' Any non-empty format string enables both the key filter and formatting; an empty
            ' string turns both off.
            If vFormato_Numero <> "" Then
                vAplicar_Formato = True
            Else
                vAplicar_Formato = False
            End If
        End Set
    End Property

    Public Property _Solo_Lectura() As Boolean
        Get
            Return vSolo_Lectura
        End Get
        Set(ByVal value As Boolean)
            vSolo_Lectura = value
            If value = True Then
                Me.ReadOnly = True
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

#Region "Metodos"

    ''' <summary>
    ''' Converts _Valor, not Text, so the result reflects the last successful parse, which is 0
    ''' after a failed one.
    ''' </summary>
    Public Function _Numero_a_Letra(ByVal _Tipo As Funciones.enumTipos_Conversion) As String
        Dim Func As New Funciones
        Dim _Valor_Convertido As String = Func._Convertir_Numero_A_Letra(_Valor, _Tipo)
        Func = Nothing
        Return _Valor_Convertido
    End Function

    ''' <summary>
    ''' Passes the current Text and the key to Funciones and returns its result; Text itself is not
    ''' changed.
    ''' </summary>
    Public Function _Encriptar(ByVal _Clave As String) As String
        Dim Func As New Funciones
        Dim Texto As String = Func._Encriptar_Texto(Me.Text, _Clave)
        Func = Nothing
        Return Texto
    End Function

    ''' <summary>
    ''' Same as _Encriptar, using Funciones._Desencriptar_Texto.
    ''' </summary>
    Public Function _Desencriptar(ByVal _Clave As String) As String
        Dim Func As New Funciones
        Dim Texto As String = Func._Desencriptar_Texto(Me.Text, _Clave)
        Func = Nothing
        Return Texto
    End Function


#End Region

    Private Sub TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        If Me.vSolo_Lectura = False Then
            Me.BackColor = vFondo_Seleccionado
            Me.ForeColor = vFuente_Seleccionada
        End If
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Keys are filtered only while a format is set; without one, every key passes.
        If vAplicar_Formato Then
            If Char.IsDigit(e.KeyChar) Then
                e.Handled = False
            ElseIf Char.IsControl(e.KeyChar) Then
                e.Handled = False
            ElseIf CStr(e.KeyChar) = "." And InStr(Me.Text, ".", CompareMethod.Text) = 0 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Try
            If Me.vSolo_Lectura = False Then
                Me.BackColor = vFondo_Activo
                Me.ForeColor = vFuente_Activa
                If vAplicar_Formato Then
                    ' Cleared so the TextChanged raised by the next line takes the parse-only
                    ' branch. For example, with format "#,##0.00" and _Valor 1234.5, Text becomes
                    ' "1,234.50", which CDbl reads back as 1234.5 where "," groups thousands.
                    vAplicar_Formato = False
                    Me.Text = Format(_Valor, vFormato_Numero)
                    vAplicar_Formato = True
                End If
            End If

        Catch ex As Exception
            ' An exception can escape between clearing and restoring the flag, so it is rebuilt
            ' here from the format string.
            If vFormato_Numero <> "" Then
                vAplicar_Formato = True
            Else
                vAplicar_Formato = False
            End If
            _Valor = 0
        End Try
    End Sub

    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        Try
            ' While the user types, the box is focused, so only the ElseIf branch runs and the
            ' text is parsed but not reformatted. Text set from code while unfocused is
            ' reformatted at once: "1234.5" with format "0.00" gives _Valor 1234.5 and Text
            ' "1234.50".
            If vAplicar_Formato And Me.Text.Trim <> "" And Not Me.Focused Then
                vAplicar_Formato = False
                _Valor = CDbl(Me.Text)
                Me.Text = Format(_Valor, vFormato_Numero)
                vAplicar_Formato = True
            ElseIf vFormato_Numero <> "" Then
                ' Typing "." first, or clearing the box, makes CDbl throw, so the catch below sets
                ' _Valor to 0.
                _Valor = CDbl(Me.Text)
            End If

        Catch ex As Exception
            If vFormato_Numero <> "" Then
                vAplicar_Formato = True
            Else
                vAplicar_Formato = False
            End If
            _Valor = 0
        End Try
    End Sub

End Class
