' Keeps three lists that line up by position with the items and, on each selection change, copies
' the entry at the selected index from each list into its matching field. Callers read _Valor,
' _Extra and _Extra_2 instead of indexing the lists themselves. An empty list, or no selection,
' sets the field to an empty string.
Imports System.Windows.Forms

Public Class ListBox
    Inherits System.Windows.Forms.ListBox

    ''' <summary>
    ''' Entry n belongs to item n, because each list is read with SelectedIndex.
    ''' </summary>
    Public _Valores As New ArrayList
    Public _Valor As Object

    Public _Extras As New ArrayList
    Public _Extra As Object

    Public _Extras_2 As New ArrayList
    Public _Extra_2 As Object

    Private Sub ListBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SelectedIndexChanged
        If Me.SelectedIndex > -1 Then
            If _Valores.Count > 0 Then
                _Valor = _Valores(Me.SelectedIndex)
            Else
                _Valor = ""
            End If
            If _Extras.Count > 0 Then
                _Extra = _Extras(Me.SelectedIndex)
            Else
                _Extra = ""
            End If
            If _Extras_2.Count > 0 Then
                _Extra_2 = _Extras_2(Me.SelectedIndex)
            Else
                _Extra_2 = ""
            End If
        Else
            _Valor = ""
            _Extra = ""
            _Extra_2 = ""
        End If
    End Sub
End Class
