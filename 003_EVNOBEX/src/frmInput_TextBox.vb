' Modal dialog that collects one value in txtValor. The caller sets the public fields before
' showing it and reads _Ok afterwards. When _Aplicar_Valores is set, the value must lie in an
' inclusive range. When _Confirmacion is set, a frmInput_Confirmacion dialog must receive the same
' entry again before the form accepts. Enter moves focus like Tab, and Escape closes it.
Option Strict On
Public Class frmInput_TextBox
    Public _Ok As Boolean
    ''' <summary>
    ''' The bounds are inclusive and checked only when _Aplicar_Valores is True; with the default 0
    ''' and 0, only 0 would pass.
    ''' </summary>
    Public _Valor_Minimo As Double = 0
    Public _Valor_Maximo As Double = 0
    Public _Aplicar_Valores As Boolean = False
    Public _Confirmacion As Boolean = False
    Private Sub frmInput_TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter is replayed as a Tab keystroke, so it advances focus to the next control instead
        ' of confirming the form directly.
        If e.KeyData = Keys.Enter Then
            SendKeys.SendWait("{TAB}")
        End If
    End Sub
    Private Sub frmInput_TextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes without touching _Ok, so the caller sees a cancel.
        If e.KeyData = Keys.Escape Then
            Me.Close()

        End If
    End Sub
    Private Sub frmInputBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _Ok = False
    End Sub
    ''' <summary>
    ''' Closing the form ends ShowDialog; the form stays open whenever _Ok is still False.
    ''' </summary>
    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        ' A fresh confirmation form is built on each accepted click and is disposed before the
        ' handler ends.
        Dim frm_Confirmar As EVNOBEX.frmInput_Confirmacion
        If _Aplicar_Valores Then
            ' With a minimum of 1 and a maximum of 10, the value 10 passes and 10.5 fails.
            If txtValor._Valor >= _Valor_Minimo And txtValor._Valor <= _Valor_Maximo Then
                If _Confirmacion Then
                    ' The caption, range settings, mask character, alignment and number format are
                    ' copied, so the second entry looks and validates like the first.
                    frm_Confirmar = New EVNOBEX.frmInput_Confirmacion
                    frm_Confirmar.Text = Me.Text
                    frm_Confirmar.lblMensaje.Text = "Confirmación para:" & ControlChars.CrLf & Me.lblMensaje.Text
                    frm_Confirmar._Valor_Minimo = _Valor_Minimo
                    frm_Confirmar._Valor_Maximo = _Valor_Maximo
                    frm_Confirmar._Aplicar_Valores = _Aplicar_Valores
                    frm_Confirmar.txtValor.PasswordChar = Me.txtValor.PasswordChar
                    frm_Confirmar.txtValor.TextAlign = Me.txtValor.TextAlign
                    frm_Confirmar.txtValor._Formato_Numero = Me.txtValor._Formato_Numero
                    frm_Confirmar.ShowDialog()
                    If frm_Confirmar._Ok Then
                        ' The two entries are compared as text, not as numbers, so they must match
                        ' character for character.
                        If frm_Confirmar.txtValor.Text = Me.txtValor.Text Then
                            Me.Close()
                            _Ok = True
                        Else
                            ' On a mismatch _Ok stays False, so this form remains open for another
                            ' try.
                            MsgBox("Confirmación invalida" & ControlChars.CrLf & ControlChars.CrLf & "Verifica la información proporcionada ", MsgBoxStyle.Information, Me.Text)
                        End If
                    End If
                    frm_Confirmar.Close()
                    frm_Confirmar.Dispose()
                    frm_Confirmar = Nothing
                Else
                    Me.Close()
                    _Ok = True
                End If
            Else
                ' Both bounds are shown in the field's own number format; the form stays open so
                ' the user can correct the value.
                MsgBox("El valor introducido debe de estar entre: " & Format(_Valor_Minimo, txtValor._Formato_Numero) & " Y " & Format(_Valor_Maximo, txtValor._Formato_Numero), MsgBoxStyle.Information, Me.Text)
            End If
        Else
            ' This path has no range check, but the confirmation step is the same as in the
            ' range-checked path.
            If _Confirmacion Then
                frm_Confirmar = New EVNOBEX.frmInput_Confirmacion
                frm_Confirmar.Text = Me.Text
                frm_Confirmar.lblMensaje.Text = "Confirmación para:" & ControlChars.CrLf & Me.lblMensaje.Text
                frm_Confirmar._Valor_Minimo = _Valor_Minimo
                frm_Confirmar._Valor_Maximo = _Valor_Maximo
                frm_Confirmar._Aplicar_Valores = _Aplicar_Valores
                frm_Confirmar.txtValor.PasswordChar = Me.txtValor.PasswordChar
                frm_Confirmar.txtValor.TextAlign = Me.txtValor.TextAlign
                frm_Confirmar.txtValor._Formato_Numero = Me.txtValor._Formato_Numero
                frm_Confirmar.ShowDialog()
                If frm_Confirmar._Ok Then
                    If frm_Confirmar.txtValor.Text = Me.txtValor.Text Then
                        Me.Close()
                        _Ok = True
                    Else
                        MsgBox("Confirmación invalida" & ControlChars.CrLf & ControlChars.CrLf & "Verifica la información proporcionada ", MsgBoxStyle.Information, Me.Text)

                    End If
                End If
                frm_Confirmar.Close()
                frm_Confirmar.Dispose()
                frm_Confirmar = Nothing
            Else
                Me.Close()
                _Ok = True
            End If
        End If
    End Sub
End Class
