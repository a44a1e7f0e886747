' Declares the controls of a tabbed Windows Forms window and releases the window's component
' container when the window is disposed. Each control is a Friend WithEvents field, so any method
' of the class with a Handles clause on it is wired to that control's events automatically.
' Dispose frees the container's components first and then always calls the base Form.Dispose. The
' private fields at the end keep per-window state: a status value, toolbar and menu item arrays, a
' string value and an array of query parameter structures.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports NorveLor
Imports NorveLor.Configuracion
Imports NorveLor.Controles
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default when Just My Code is
    ''' enabled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not from the finalizer, so managed
        ' components are released only then. The Nothing check skips the call when the container
        ' was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the branch above ran, so the form's own handle and
        ' child controls are released on either disposal path.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' Friend lets other types in the same assembly reach the control. WithEvents means that
    ''' assigning a new instance to the field moves any Handles-bound handlers to that instance.
    ''' </summary>
    Friend WithEvents txtNum_Proyecto As JaltaRix.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtId_Proyecto As JaltaRix.TextBox
    Friend WithEvents Barra_Estado_Local As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsMensajes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNo_Registros As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsModifico As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtDependencia As JaltaRix.TextBox
    Friend WithEvents label55 As System.Windows.Forms.Label
    Friend WithEvents cmdDependencias As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtResponsable As JaltaRix.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTitular As JaltaRix.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents gbIdentificacion_2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtProyecto As JaltaRix.TextBox
    Friend WithEvents gbIdentificacion_1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtResponsable_Cargo As JaltaRix.TextBox
    Friend WithEvents txtTitular_Cargo As JaltaRix.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtResponsable_Correo As JaltaRix.TextBox
    Friend WithEvents txtTitular_Correo As JaltaRix.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabIdentificacion As System.Windows.Forms.TabPage
    Friend WithEvents tabAlineaciones As System.Windows.Forms.TabPage
    ''' <summary>
    ''' DataGridView fields expose their rows and columns directly. Code that reads cell values must
    ''' expect empty grids, where Rows.Count is zero, and the uncommitted new row if
    ''' AllowUserToAddRows is on.
    ''' </summary>
    Friend WithEvents Grid_PA_2010 As System.Windows.Forms.DataGridView
    Friend WithEvents gbAlineacion_1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbAlineacion_5 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents gbAlineacion_2 As System.Windows.Forms.GroupBox
    Friend WithEvents tabJustificacion As System.Windows.Forms.TabPage
    Friend WithEvents txtObservaciones As JaltaRix.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtSituacion_Esperada As JaltaRix.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtSituacion_Actual As JaltaRix.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtCorresponsable_Correo As JaltaRix.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCorresponsable As JaltaRix.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCorresponsable_Cargo As JaltaRix.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' JaltaRix.ComboBox is used as it is named. Nothing in this declaration fixes its item list or
    ''' which item is selected.
    ''' </summary>
    Friend WithEvents cboSubdependencias As JaltaRix.ComboBox
    Friend WithEvents rbModelo_Gestion As System.Windows.Forms.RadioButton
    Friend WithEvents rbModelo_Educativo As System.Windows.Forms.RadioButton
    Friend WithEvents txtCosto As JaltaRix.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAdministrador_Correo As JaltaRix.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAdministrador_Cargo As JaltaRix.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAdministrador As JaltaRix.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboEstatus As JaltaRix.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtId_Proyecto_Anterior As JaltaRix.TextBox
    Friend WithEvents cmdPA_2010_Crear As System.Windows.Forms.Button
    Friend WithEvents cmdPA_2010_Eliminar As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdSubfuente_Agregar As System.Windows.Forms.Button
    Friend WithEvents cmdPDI2018_Objetivo_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdPDI2018_Objetivo_Agregar As System.Windows.Forms.Button
    Friend WithEvents tabProgramacion_Tecnica As System.Windows.Forms.TabPage
    Friend WithEvents txtObjetivo_General As JaltaRix.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmdMeta_Modificar As System.Windows.Forms.Button
    Friend WithEvents cmdMeta_Eliminar As System.Windows.Forms.Button
    Friend WithEvents cmdMeta_Agregar As System.Windows.Forms.Button
    Friend WithEvents txtAntecedentes As JaltaRix.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both DateTimePicker fields always hold a Date value, even when the user has not chosen one,
    ''' unless ShowCheckBox is used. Code cannot tell "not set" from the default by reading Value
    ''' alone.
    ''' </summary>
    Friend WithEvents txtFecha_Final As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtFecha_Inicial As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtClave_Presupuestal As JaltaRix.TextBox
    Friend WithEvents tabCuerpo As System.Windows.Forms.TabPage
    Friend WithEvents txtLineas_Generacion As JaltaRix.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtCuerpo_Academico As JaltaRix.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblClave_Presupuestal As System.Windows.Forms.Label
    Friend WithEvents cmdRegion_Nuevo As System.Windows.Forms.Button
    Friend WithEvents cmdRegion_Eliminar As System.Windows.Forms.Button
    Friend WithEvents Grid_Regiones As System.Windows.Forms.DataGridView
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cmdActualizar As System.Windows.Forms.Button
    Friend WithEvents cmdResponsable_Asignar As System.Windows.Forms.Button
    Friend WithEvents chkIdentificacion As System.Windows.Forms.CheckBox
    Friend WithEvents chkAlineacion As System.Windows.Forms.CheckBox
    Friend WithEvents chkJustificacion As System.Windows.Forms.CheckBox
    Friend WithEvents chkTecnica As System.Windows.Forms.CheckBox
    Friend WithEvents chkPresupuestal As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCorreo As System.Windows.Forms.Button
    Friend WithEvents cmdSubfuente_Modificar As System.Windows.Forms.Button
    Friend WithEvents txtId_Gestion As JaltaRix.TextBox
    Friend WithEvents cmdClonar As System.Windows.Forms.Button
    ''' <summary>
    ''' Column objects are declared as fields, like the controls, so code can refer to a specific
    ''' grid column by field rather than by index or by name string. Renaming a column field does
    ''' not change the column's Name or DataPropertyName.
    ''' </summary>
    Friend WithEvents id_proyecto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_subfuente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents num_subfuente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subfuente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Aportacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents modifico As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' This is a private field of an enumeration type. Until assigned, it holds the enumeration's
    ''' zero value, whatever member that corresponds to.
    ''' </summary>
    Private vFormulario_Estatus As NorveLor.Controles.enumFormulario_Estatus

    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until it is assigned or given a size
    ''' with ReDim. Any loop over it must handle that case.
    ''' </summary>
    Private vBarra_Herramientas_Configuracion() As NorveLor.Barra_Herramientas.struc_Barra_Herramientas

    ''' <summary>
    ''' Dim at class level declares a private field. As with the toolbar array, it is Nothing until
    ''' assigned.
    ''' </summary>
    Dim vMenus() As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The string field starts as Nothing, not an empty string. Comparisons with = treat the two
    ''' alike in Visual Basic, but calling a method on it before assignment raises
    ''' NullReferenceException.
    ''' </summary>
    Private vId_Valor As String

    ''' <summary>
    ''' The parameter array is unsized and Nothing until assigned. Code passing it on must size it,
    ''' for example with ReDim Preserve when adding entries one by one, before filling elements.
    ''' </summary>
    Private vParametros_Consulta() As NorveLor.Procedimientos.strucParametros

End Class
