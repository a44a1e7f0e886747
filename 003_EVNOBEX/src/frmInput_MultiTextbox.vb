''' <summary>
''' Load resets _Ok to False and the accept button sets it True after closing, so callers can tell
''' acceptance from cancel.
''' </summary>
Public Class frmInput_MultiTextbox
    Public _Ok As Boolean
    Private Sub frmInputBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _Ok = False
    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        Me.Close()
        _Ok = True
    End Sub
End Class
