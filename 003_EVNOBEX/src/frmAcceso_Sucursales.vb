' Lets the user pick a branch from the branch catalog and reports through _Ok whether the choice
' differs from the current branch in _Sucursal. The load handler fills the combo box, and the
' accept handler compares the choice and closes.
Imports System.Data.SqlClient
Imports NorveLor.Procedimientos

Public Class frmAcceso_Sucursales
    Public _Ok As Boolean = False

    Private Sub frmAcceso_Sucursales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim _Procedimiento As New NorveLor.Procedimientos
        Dim _Datos As New DataTable
        Dim i As Int32

        _Procedimiento._Obtener_Datos(_Datos, _Conexion, "_Cat_Sucursales", Nothing, True, Nothing)
        If _Procedimiento._Exito = True Then
            MsgBox(_Procedimiento._Mensaje_Error, MsgBoxStyle.Information, Me.Text)
        Else
            cboSucursales.Items.Clear()
            cboSucursales._Valores.Clear()
            cboSucursales._Extras.Clear()

            ' Items, _Valores and _Extras are filled in the same row order, so one index gives a
            ' branch's name, id and IP address.
            For i = 0 To _Datos.Rows.Count - 1
                cboSucursales.Items.Add(_Datos.Rows(i).Item("Sucursal"))
                cboSucursales._Valores.Add(_Datos.Rows(i).Item("Id_Sucursal"))
                cboSucursales._Extras.Add(_Datos.Rows(i).Item("Direccion_IP"))
            Next
            ' Preselects the current branch by name, the same value cmdAceptar_Click later
            ' compares against.
            cboSucursales.SelectedItem = _Sucursal.Sucursal
        End If

        _Datos.Dispose()
        _Datos = Nothing
        _Procedimiento = Nothing
    End Sub

    Private Sub cmdAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAceptar.Click
        ' Picking the branch already in use leaves _Ok False, so the caller sees no change.
        If cboSucursales.SelectedItem <> _Sucursal.Sucursal Then _Ok = True
        ' Closing a dialog keeps the instance, so the caller can still read _Ok and the chosen branch.
        Close()
    End Sub
End Class
