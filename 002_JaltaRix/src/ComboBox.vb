Imports System.ComponentModel

Public Class ComboBox
    Inherits System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Lists parallel to Items: when non-empty each needs one entry per item in item order, since
    ''' the selected index reads them directly; each singular field caches the entry for the current
    ''' selection.
    ''' </summary>
    Public _Valores As New ArrayList
    Public _Valor As Object
    Public _Extras As New ArrayList
    Public _Extra As Object
    Public _Extras_2 As New ArrayList
    Public _Extra_2 As Object

    ''' <summary>
    ''' Last text recorded while the box is editable or unfocused; TextChanged writes it back when
    ''' the box is read-only and focused.
    ''' </summary>
    Private xTexto As String

    ''' <summary>
    ''' Field initializers copy the base control's colors, so every pair starts as the default
    ''' colors until a caller assigns the properties below.
    ''' </summary>
    Private vFondo_Activo As System.Drawing.Color = MyBase.BackColor
    Private vFuente_Activa As System.Drawing.Color = MyBase.ForeColor
    Private vFondo_Inactivo As System.Drawing.Color = MyBase.BackColor
    Private vFuente_Inactiva As System.Drawing.Color = MyBase.ForeColor
    Private vFondo_Seleccionado As System.Drawing.Color = MyBase.BackColor
    Private vFuente_Seleccionada As System.Drawing.Color = MyBase.ForeColor
    Private vSolo_Lectura As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

    Property _Fondo_Activo() As System.Drawing.Color
        Get
            _Fondo_Activo = vFondo_Activo
        End Get
        Set(ByVal Value As System.Drawing.Color)
            vFondo_Activo = Value
        End Set
    End Property

    Property _Fuente_Activa() As System.Drawing.Color
        Get
            _Fuente_Activa = vFuente_Activa
        End Get
        Set(ByVal Value As System.Drawing.Color)
            vFuente_Activa = Value
        End Set
    End Property
    Property _Fondo_Inactivo() As System.Drawing.Color
        Get
            _Fondo_Inactivo = vFondo_Inactivo
        End Get
        Set(ByVal Value As System.Drawing.Color)
            vFondo_Inactivo = Value
        End Set
    End Property
    Property _Fuente_Inactiva() As System.Drawing.Color
        Get
            _Fuente_Inactiva = vFuente_Inactiva
        End Get
        Set(ByVal Value As System.Drawing.Color)
            vFuente_Inactiva = Value
        End Set
    End Property

    Property _Fondo_Seleccionado() As System.Drawing.Color
        Get
            _Fondo_Seleccionado = vFondo_Seleccionado
        End Get
        Set(ByVal Value As System.Drawing.Color)
            vFondo_Seleccionado = Value
        End Set
    End Property
    Property _Fuente_Seleccionada() As System.Drawing.Color
        Get
            _Fuente_Seleccionada = vFuente_Seleccionada
        End Get
        Set(ByVal Value As System.Drawing.Color)
            vFuente_Seleccionada = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this swaps the control between a non-tab-stop Simple style with the inactive colors
    ''' and a tab-stop DropDownList with the active colors; colors assigned later take effect only
    ''' on the next set or, while editable, the next focus change.
    ''' </summary>
    Public Property _Solo_Lectura() As Boolean
        Get
            Return vSolo_Lectura
        End Get
        Set(ByVal value As Boolean)
            vSolo_Lectura = value

            If vSolo_Lectura Then
                MyBase.TabStop = False
                MyBase.DropDownStyle = ComboBoxStyle.Simple
                MyBase.BackColor = vFondo_Inactivo
                MyBase.ForeColor = vFuente_Inactiva
            Else
                MyBase.TabStop = True
                MyBase.DropDownStyle = ComboBoxStyle.DropDownList
                MyBase.BackColor = vFondo_Activo
                MyBase.ForeColor = vFuente_Activa
            End If

        End Set
    End Property

    ''' <summary>
    ''' While editable, focus switches to the selected colors and LostFocus returns to the active
    ''' ones; in read-only mode both handlers leave the inactive colors in place.
    ''' </summary>
    Private Sub ComboBox_GotFocus(sender As System.Object, e As System.EventArgs) Handles Me.GotFocus
        If Not vSolo_Lectura Then
            MyBase.BackColor = vFondo_Seleccionado
            MyBase.ForeColor = vFuente_Seleccionada
        End If
    End Sub

    ''' <summary>
    ''' Delete produces no KeyPress, so read-only mode blocks it here, while the KeyPress handler
    ''' below swallows every typed character.
    ''' </summary>
    Private Sub ComboBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If vSolo_Lectura AndAlso e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub ComboBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If vSolo_Lectura Then
            e.Handled = True
        End If
    End Sub

    Private Sub ComboBox_LostFocus(sender As System.Object, e As System.EventArgs) Handles Me.LostFocus
        If Not vSolo_Lectura Then
            MyBase.BackColor = vFondo_Activo
            MyBase.ForeColor = vFuente_Activa
        End If
    End Sub

    ''' <summary>
    ''' Copies the entries at the new index from each parallel list, or an empty string when a list
    ''' is empty or nothing is selected (index -1); a non-empty list shorter than Items makes the
    ''' lookup throw.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Me.SelectedIndexChanged
        If Me.SelectedIndex > -1 Then
            If _Valores.Count > 0 Then : _Valor = _Valores(Me.SelectedIndex) : Else : _Valor = "" : End If
            If _Extras.Count > 0 Then : _Extra = _Extras(Me.SelectedIndex) : Else : _Extra = "" : End If
            If _Extras_2.Count > 0 Then : _Extra_2 = _Extras_2(Me.SelectedIndex) : Else : _Extra_2 = "" : End If
        Else
            _Valor = ""
            _Extra = ""
            _Extra_2 = ""
        End If
    End Sub

    ''' <summary>
    ''' Keeps the text frozen while read-only and focused by writing back the last recorded value;
    ''' in any other state each change is recorded as the value to restore.
    ''' </summary>
    Private Sub ComboBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Me.TextChanged
        If vSolo_Lectura And Me.Focused Then
            Me.Text = xTexto
        Else
            xTexto = Me.Text
        End If
    End Sub

End Class
