' Input box that takes a numeric value from txtValor, optionally bounded, and reports through _Ok
' whether the user confirmed it. Before showing the form, the caller can set _Valor_Minimo,
' _Valor_Maximo and _Aplicar_Valores, then read _Ok once the form has closed.
Imports System.Data.SqlClient

Public Class frmInput_Confirmacion
    Public _Ok As Boolean
    Public _Valor_Minimo As Double = 0
    Public _Valor_Maximo As Double = 0
    Public _Aplicar_Valores As Boolean = False
    Public _Confirmacion As Boolean = False

    '-----------------------------------------------------------------------------------------
    Private Sub frmInput_TextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter moves focus to the next control instead of confirming.
        If e.KeyData = Keys.Enter Then SendKeys.SendWait("{TAB}")
    End Sub
    '-----------------------------------------------------------------------------------------
    Private Sub frmInput_TextBox_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' Escape closes the form with _Ok still False.
        If e.KeyData = Keys.Escape Then Me.Close()
    End Sub
    '-----------------------------------------------------------------------------------------
    Private Sub frmInputBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' _Ok is reset on each load so that a reused form does not report an earlier confirmation.
        _Ok = False
    End Sub
    '-----------------------------------------------------------------------------------------
    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click

        If _Aplicar_Valores = True Then
            ' Both bounds are inclusive. With bounds 1 and 10, a value of 10 passes and 10.5 is
            ' rejected. With the default bounds of 0, only 0 passes.
            If txtValor._Valor >= _Valor_Minimo And txtValor._Valor <= _Valor_Maximo Then
                Me.Close()
                ' Close does not end this handler, so _Ok is still set before the caller regains
                ' control.
                _Ok = True
            Else
                ' An out-of-range value leaves the form open so the user can correct it.
                MsgBox("El valor introducido debe de estar entre: " & Format(_Valor_Minimo, txtValor._Formato_Numero) & " Y " & Format(_Valor_Maximo, txtValor._Formato_Numero), vbInformation + vbOKOnly, Me.Text)
            End If
        Else
            Me.Close()
            _Ok = True
        End If
    End Sub
    '-----------------------------------------------------------------------------------------
End Class
