Imports System.ComponentModel

Public Class CheckListBox
    Inherits CheckedListBox

    ''' <summary>
    ''' Each of the three lists, when non-empty, needs one entry per item in the same order as
    ''' Items, because the selected index reads them directly; the matching single field holds the
    ''' entry for the current selection.
    ''' </summary>
    Public _Valores As New ArrayList
    Public _Valor As Object
    Public _Extras As New ArrayList
    Public _Extra As Object
    Public _Extras_2 As New ArrayList
    Public _Extra_2 As Object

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

    ''' <summary>
    ''' Refreshes the three selection fields; an empty list or no selection (index -1) gives an
    ''' empty string rather than Nothing.
    ''' </summary>
    Private Sub CheckListBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Me.SelectedIndexChanged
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

End Class
