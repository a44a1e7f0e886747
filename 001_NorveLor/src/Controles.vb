' Binds a form's controls to data and back. Each form describes its fields as an array of
' strucControles and passes that same array to every method here. _Configurar clears, locks or
' unlocks the controls for the form's current state. _Mostrar_Datos copies one DataTable row into
' the controls, and _Mostrar_Datos_Grid copies the grid's current row. _Guardar_Datos validates
' the controls and turns them into "@"-named parameters for Procedimientos._Actualizar_Datos,
' while _Eliminar_Datos sends only the first control as the key, and _Mover_Registro_xBusqueda
' finds a row index for _Mostrar_Datos; apart from the constructor, these methods catch exceptions
' and report them in a message box instead of rethrowing.
Imports System.Data.SqlClient
Imports NorveLor.Procedimientos


''' <summary>
''' Holds no per-form state: its only field is the expected version string, so one instance can
''' serve several forms, each passing its own strucControles array.
''' </summary>
Public Class Controles
    Public Enum enumPosicion
        Inicial
        Anterior
        Siguiente
        Final
    End Enum
    ''' <summary>
    ''' Only three distinct values exist, numbered implicitly as Consultar = 0, Nuevo = 1 and
    ''' Modificar = 2. Every later name equals one of them, so passing Alta or Agregando to
    ''' _Configurar lands in its Case Nuevo branch, and Inicio, Login or Inactivo land in Case
    ''' Consultar.
    ''' </summary>
    Public Enum enumFormulario_Estatus
        Consultar
        Nuevo
        Modificar
        ' Other names the forms give the same three states.
        Consulta = Consultar
        Inicio = Consultar
        Leyendo = Consultar
        Login = Consultar
        Inactivo = Consultar
        Nueva_Captura = Nuevo
        Agregando = Nuevo
        Insertar = Nuevo
        Alta = Nuevo
        Modificando = Modificar
        Modificacion = Modificar
    End Enum
    ''' <summary>
    ''' Describes one bound control. Guardar decides whether _Guardar_Datos sends it, Validar
    ''' whether it must be non-blank, and Editar whether it becomes editable in the Nuevo and
    ''' Modificar states. The string fields name the columns and parameters used to read and write
    ''' it.
    ''' </summary>
    Public Structure strucControles
        Public Control As System.Windows.Forms.Control
        Public Guardar As Boolean
        Public Validar As Boolean
        Public Editar As Boolean
        ''' <summary>
        ''' Caption quoted at the start of each validation message. For example, a value of Nombre
        ''' produces "'Nombre'.- No permite espacios en blanco".
        ''' </summary>
        Public Texto_Validacion As String
        ''' <summary>
        ''' Used in three places. _Guardar_Datos prefixes it with "@" to name the parameter,
        ''' _Eliminar_Datos uses it as stored, and _Mostrar_Datos reads the column of this name to
        ''' fill a combo's _Valores list.
        ''' </summary>
        Public Parametro_Guardar As String
        ''' <summary>
        ''' Column that _Mostrar_Datos reads to fill the control. Agregar_Control sets it to
        ''' Parametro_Guardar when it is left empty.
        ''' </summary>
        Public Parametro_Mostrar As String
        ''' <summary>
        ''' Optional extra columns that _Mostrar_Datos copies into a combo's _Extras and _Extras_2
        ''' lists. An empty string means that no column is read.
        ''' </summary>
        Public Parametro_Extra As String
        Public Parametro_Extra_2 As String

        ''' <summary>
        ''' Fills every field of the structure in one call. Because strucControles is a value type,
        ''' call this on the array element itself, such as arr(0).Agregar_Control(...); calling it
        ''' on a copy leaves the array unchanged.
        ''' </summary>
        Public Sub Agregar_Control(ByRef _Control As System.Windows.Forms.Control,
                                   ByVal _Guardar As Boolean, ByVal _Validar As Boolean, ByVal _Editar As Boolean,
                                   ByVal _Texto_Validacion As String,
                                   ByVal _Parametro_Guardar As String,
                                   Optional ByVal _Parametro_Mostrar As String = "",
                                   Optional ByVal _Parametro_Extra As String = "",
                                   Optional ByVal _Parametro_Extra_2 As String = "")
            Control = _Control
            Guardar = _Guardar
            Validar = _Validar
            Editar = _Editar
            Texto_Validacion = _Texto_Validacion
            Parametro_Guardar = _Parametro_Guardar
            ' An empty display column falls back to the save column, so a control that reads and
            ' writes the same column needs only one name. For example, passing "Codigo" with no
            ' display name sets both fields to "Codigo".
            If _Parametro_Mostrar = "" Then
                Parametro_Mostrar = _Parametro_Guardar
            Else
                Parametro_Mostrar = _Parametro_Mostrar
            End If
            Parametro_Extra = _Parametro_Extra
            Parametro_Extra_2 = _Parametro_Extra_2
        End Sub
    End Structure
    ''' <summary>
    ''' Version string that JaltaRix.Funciones must report. The comparison is an exact string match,
    ''' so "12.3" would not match "12.03".
    ''' </summary>
    Private vVersion_OCX As String = "12.03"

    ''' <summary>
    ''' Checks the JaltaRix version once for each instance. A mismatch only shows a critical message
    ''' naming both versions; the object is still built and can still be used.
    ''' </summary>
    Public Sub New()
        Dim clsOCX As New JaltaRix.Funciones
        If clsOCX._Version <> vVersion_OCX Then
            MsgBox("La versión del control JaltaRix no es compatible con el control NorveLor" & vbNewLine & vbNewLine & "JaltaRix: " & clsOCX._Version & vbNewLine & "NorveLor compatible con: " & vVersion_OCX, MsgBoxStyle.Critical, "NorveLor")
        End If
        clsOCX = Nothing
    End Sub

    ''' <summary>
    ''' Sets every control in the array for one form state. Consultar blanks the values and locks
    ''' everything; Nuevo blanks the values and unlocks only the controls whose Editar is True;
    ''' Modificar keeps the current values and only applies Editar. In the first two states, _Vaciar
    ''' also empties the item lists of combo, list and check-list boxes. The two message strings go
    ''' to the status strip in all three states.
    ''' </summary>
    Public Sub _Configurar(
                      ByRef _Controles() As strucControles,
                      ByVal _Estatus As enumFormulario_Estatus,
                      Optional ByVal _Vaciar As Boolean = False,
                      Optional ByVal _Mensaje_Estatus As String = "",
                      Optional ByVal _Mensaje_Barra As String = "")

        Dim inti As Integer

        Try
            ' With an empty array the loop body never runs and nothing changes. A control whose
            ' type matches none of the branches below is skipped without any message.
            For inti = 0 To _Controles.Length - 1
                ' The state is tested again for each control, and the enum's alias names fall into
                ' these same three cases.
                Select Case _Estatus

                    Case enumFormulario_Estatus.Consultar
                        ' TextBox, MaskTextBox and ComboBox are locked through the JaltaRix
                        ' _Solo_Lectura property. List boxes, check boxes, radio buttons, date
                        ' pickers and numeric boxes use Enabled instead, and labels and pictures
                        ' are never locked.
                        If TypeOf _Controles(inti).Control Is JaltaRix.TextBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.TextBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.TextBox)._Solo_Lectura = True
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.MaskTextBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.MaskTextBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.MaskTextBox)._Solo_Lectura = True
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ComboBox Then
                            ' The item list is emptied before Text and SelectedIndex are reset, so
                            ' in both paths the control ends with no selection.
                            If _Vaciar Then
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Items.Clear()
                            End If
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedIndex = -1
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Solo_Lectura = True
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ListBox Then
                            If _Vaciar Then
                                DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Items.Clear()
                            End If
                            DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.ListBox).SelectedIndex = -1
                            DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Enabled = False
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.CheckListBox Then
                            If _Vaciar Then
                                DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Items.Clear()
                            End If
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).SelectedIndex = -1
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Enabled = False
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.Label Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.Label).Text = ""
                            ' A Label is never made editable; only its border changes, to None
                            ' here and to Fixed3D in Nuevo and Modificar.
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.Label).BorderStyle = BorderStyle.None
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.StatusStrip Then
                            ' Items are looked up by key, so the strip must contain items named
                            ' tsEstatus, tsMensajes and tsModifico. If one is missing the
                            ' assignment throws, and the Catch ends the whole loop, leaving later
                            ' controls untouched. tsModifico is emptied here and filled again by
                            ' the two Mostrar methods.
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsEstatus").Text = _Mensaje_Estatus
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsMensajes").Text = _Mensaje_Barra
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsModifico").Text = ""
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.PictureBox Then
                            ' Resets to the control's InitialImage rather than to Nothing.
                            ' _Guardar_Datos then saves that picture as the control's image.
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).Image = DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).InitialImage
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.CheckBox Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.CheckBox).Checked = False
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.CheckBox).Enabled = False
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.RadioButton Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.RadioButton).Checked = False
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.RadioButton).Enabled = False
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.DateTimePicker Then
                            ' A DateTimePicker has no empty state, so it is reset to Today and is
                            ' later saved as that date unless the user changes it. A NumericUpDown
                            ' likewise falls back to its Minimum.
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.DateTimePicker).Value = Today
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.DateTimePicker).Enabled = False
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.NumericUpDown Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Value = DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Minimum
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Enabled = False
                        End If

                    ' Applies the same resets as Consultar, but editability follows each control's
                    ' Editar flag: _Solo_Lectura = Not Editar for the JaltaRix text controls and
                    ' combos, and Enabled = Editar for the rest.
                    Case enumFormulario_Estatus.Nuevo
                        If TypeOf _Controles(inti).Control Is JaltaRix.TextBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.TextBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.TextBox)._Solo_Lectura = Not _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.MaskTextBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.MaskTextBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.MaskTextBox)._Solo_Lectura = Not _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ComboBox Then
                            If _Vaciar Then
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Items.Clear()
                            End If
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedIndex = -1
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Solo_Lectura = Not _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ListBox Then
                            If _Vaciar Then
                                DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Items.Clear()
                            End If
                            DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.ListBox).SelectedIndex = -1
                            DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.CheckListBox Then
                            If _Vaciar Then
                                DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Items.Clear()
                            End If
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Text = ""
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).SelectedIndex = -1
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.Label Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.Label).Text = ""
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.Label).BorderStyle = BorderStyle.Fixed3D
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.StatusStrip Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsEstatus").Text = _Mensaje_Estatus
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsMensajes").Text = _Mensaje_Barra
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsModifico").Text = ""
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.PictureBox Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).Image = DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).InitialImage
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.CheckBox Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.CheckBox).Checked = False
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.CheckBox).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.RadioButton Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.RadioButton).Checked = False
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.RadioButton).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.DateTimePicker Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.DateTimePicker).Value = Today
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.DateTimePicker).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.NumericUpDown Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Value = DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Minimum
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Enabled = _Controles(inti).Editar
                        End If

                    ' No values are cleared in this state, so the record shown by _Mostrar_Datos
                    ' stays on screen while it becomes editable. PictureBox has no branch here and
                    ' keeps its image.
                    Case enumFormulario_Estatus.Modificar
                        If TypeOf _Controles(inti).Control Is JaltaRix.TextBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.TextBox)._Solo_Lectura = Not _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.MaskTextBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.MaskTextBox)._Solo_Lectura = Not _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ComboBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Solo_Lectura = Not _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ListBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is JaltaRix.CheckListBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.Label Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.Label).BorderStyle = BorderStyle.Fixed3D
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.StatusStrip Then
                            ' The status messages are rewritten and tsModifico is emptied in this
                            ' state too, so the value loaded from the record disappears on
                            ' entering edit mode.
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsEstatus").Text = _Mensaje_Estatus
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsMensajes").Text = _Mensaje_Barra
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsModifico").Text = ""
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.CheckBox Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.CheckBox).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.RadioButton Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.RadioButton).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.DateTimePicker Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.DateTimePicker).Enabled = _Controles(inti).Editar
                        ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.NumericUpDown Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Enabled = _Controles(inti).Editar
                        End If
                End Select
            Next
        Catch ex As Exception
            ' An exception stops the loop at the control that caused it. Earlier controls keep
            ' their new state and later ones keep their old state; the caller learns of the
            ' failure only through this message box.
            MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del Sistema: Configurar Controles", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the grid's current row into the controls by position, not by name. The n-th visible
    ''' column, counting from 0 and skipping hidden columns, goes to _Controles(n). The array must
    ''' therefore list controls in the order of the visible columns and have at least as many
    ''' entries as there are visible columns. Parametro_Mostrar is not used here.
    ''' </summary>
    Public Sub _Mostrar_Datos_Grid(
                             ByRef _Controles() As strucControles,
                             ByRef _Grid As System.Windows.Forms.DataGridView)

        Dim inti, inti_Cont, inti_Cont_SetItem As Integer
        Dim oMemory As System.IO.MemoryStream

        Try
            ' An empty grid leaves every control as it was.
            If _Grid.Rows.Count > 0 Then
                ' Starts at -1 so that the first visible column raises it to index 0. For example,
                ' columns Id (hidden), Nombre and Fecha give Nombre to _Controles(0) and Fecha to
                ' _Controles(1), with Id skipped.
                inti_Cont = -1
                For inti = 0 To _Grid.Columns.Count - 1
                    If _Grid.Columns(inti).Visible Then
                        inti_Cont += 1
                        If TypeOf _Controles(inti_Cont).Control Is JaltaRix.TextBox Then
                            ' Prefixing "" and calling ToString turns a DBNull cell into an empty
                            ' string. Every read uses the row of the grid's CurrentCell, so
                            ' CurrentCell must be set before this method is called.
                            DirectCast(_Controles(inti_Cont).Control, JaltaRix.TextBox).Text = "" & _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value.ToString
                        ElseIf TypeOf _Controles(inti_Cont).Control Is JaltaRix.MaskTextBox Then
                            DirectCast(_Controles(inti_Cont).Control, JaltaRix.MaskTextBox).Text = "" & _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value.ToString
                        ElseIf TypeOf _Controles(inti_Cont).Control Is JaltaRix.ComboBox Then
                            DirectCast(_Controles(inti_Cont).Control, JaltaRix.ComboBox).Text = "" & _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value.ToString
                        ElseIf TypeOf _Controles(inti_Cont).Control Is JaltaRix.ListBox Then
                            ' Clearing the selection first stops the previous record's selection
                            ' from remaining when setting Text leaves it in place.
                            DirectCast(_Controles(inti_Cont).Control, JaltaRix.ListBox).ClearSelected()
                            DirectCast(_Controles(inti_Cont).Control, JaltaRix.ListBox).Text = "" & _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value.ToString
                        ElseIf TypeOf _Controles(inti_Cont).Control Is JaltaRix.CheckListBox Then
                            DirectCast(_Controles(inti_Cont).Control, JaltaRix.CheckListBox).ClearSelected()
                            ' Every item is unchecked first. Then only the item that is selected
                            ' after Text is set gets checked, so a record maps to at most one
                            ' checked item. If nothing ends up selected, SelectedIndex is -1 and
                            ' all items stay unchecked.
                            For inti_Cont_SetItem = 0 To DirectCast(_Controles(inti_Cont).Control, JaltaRix.CheckListBox).Items.Count - 1
                                DirectCast(_Controles(inti_Cont).Control, JaltaRix.CheckListBox).SetItemChecked(inti_Cont_SetItem, False)
                            Next
                            DirectCast(_Controles(inti_Cont).Control, JaltaRix.CheckListBox).Text = "" & _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value.ToString
                            If DirectCast(_Controles(inti_Cont).Control, JaltaRix.CheckListBox).SelectedIndex > -1 Then
                                DirectCast(_Controles(inti_Cont).Control, JaltaRix.CheckListBox).SetItemChecked(DirectCast(_Controles(inti_Cont).Control, JaltaRix.CheckListBox).SelectedIndex, True)
                            End If
                        ElseIf TypeOf _Controles(inti_Cont).Control Is System.Windows.Forms.Label Then
                            DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.Label).Text = "" & _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value.ToString
                        ElseIf TypeOf _Controles(inti_Cont).Control Is System.Windows.Forms.StatusStrip Then
                            ' The visible column that falls on a StatusStrip entry fills that
                            ' strip's tsModifico item.
                            DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.StatusStrip).Items("tsModifico").Text = "" & _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value.ToString
                        ElseIf TypeOf _Controles(inti_Cont).Control Is System.Windows.Forms.PictureBox Then
                            ' A null cell shows the InitialImage. Otherwise the cell must hold a
                            ' Byte array; other content, or bytes that are not an image, throw
                            ' inside the inner Try and also fall back to InitialImage without
                            ' reaching the outer message box.
                            If IsDBNull(_Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value) Then
                                DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.PictureBox).Image = DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.PictureBox).InitialImage
                            Else
                                Try
                                    oMemory = New System.IO.MemoryStream(_Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value, True)
                                    ' The decoded image is copied into a new Bitmap so that the
                                    ' stream can be disposed right after. An Image read from a
                                    ' stream otherwise needs that stream to stay open.
                                    DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.PictureBox).Image = New Bitmap(Image.FromStream(oMemory))
                                    oMemory.Dispose()
                                    oMemory = Nothing
                                Catch ex As Exception
                                    DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.PictureBox).Image = DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.PictureBox).InitialImage
                                End Try
                            End If
                        ElseIf TypeOf _Controles(inti_Cont).Control Is System.Windows.Forms.CheckBox Then
                            ' The cell value is converted implicitly to Boolean. A DBNull cell
                            ' cannot be converted, so the exception reaches the outer Catch and
                            ' the remaining columns are not shown.
                            DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.CheckBox).Checked = _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value
                        ElseIf TypeOf _Controles(inti_Cont).Control Is System.Windows.Forms.RadioButton Then
                            DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.RadioButton).Checked = _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value
                        ElseIf TypeOf _Controles(inti_Cont).Control Is System.Windows.Forms.DateTimePicker Then
                            ' The picker cannot be empty, so a null date shows a fixed fallback
                            ' date instead. A non-null value must be convertible to Date.
                            If IsDBNull(_Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value) Then
                                DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.DateTimePicker).Value = CDate("01/01/2000")
                            Else
                                DirectCast(_Controles(inti_Cont).Control, System.Windows.Forms.DateTimePicker).Value = _Grid.Item(inti, _Grid.CurrentCell.RowIndex).Value
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del Sistema: Mostrar datos de un Grid", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Fills every control from row _Indice of the table, reading each control's Parametro_Mostrar
    ''' column by name. Unlike the grid version, the order of the array matters only for which
    ''' control gets focus. _Indice must be a valid row index; the -1 that _Mover_Registro_xBusqueda
    ''' returns for no match throws here and is reported by the Catch. An empty table leaves the
    ''' controls unchanged.
    ''' </summary>
    Public Sub _Mostrar_Datos(
                        ByRef _Controles() As strucControles,
                        ByRef _Rs_Datos As DataTable,
                        ByVal _Indice As Integer)

        Dim inti As Integer
        Dim intj As Integer
        Dim oMemory As System.IO.MemoryStream

        Try
            If _Rs_Datos.Rows.Count > 0 Then
                ' The first control takes focus before any value is set. The array therefore needs
                ' at least one element; an empty array throws into the Catch.
                _Controles(0).Control.Focus()
                For inti = 0 To _Controles.Length - 1
                    If TypeOf _Controles(inti).Control Is JaltaRix.TextBox Then
                        ' A column name that is not in the table throws, and the Catch then stops
                        ' the loop. Every Parametro_Mostrar must therefore exist in the table.
                        DirectCast(_Controles(inti).Control, JaltaRix.TextBox).Text = "" & _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString
                    ElseIf TypeOf _Controles(inti).Control Is JaltaRix.MaskTextBox Then
                            DirectCast(_Controles(inti).Control, JaltaRix.MaskTextBox).Text = "" & _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString
                    ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ComboBox Then
                        ' A null value clears the selection. Otherwise the row's display text is
                        ' selected. If the combo does not yet hold that text, the code appends it
                        ' to Items, the Parametro_Guardar value to _Valores, and the extra columns
                        ' to _Extras and _Extras_2 when they are named, then selects the new last
                        ' entry. A record whose value was never loaded into the list can still be
                        ' shown this way.
                        If IsDBNull(_Rs_Datos.Rows(_Indice)(_Controles(inti).Parametro_Mostrar)) Then
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedIndex = -1
                        Else
                            DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedItem = _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString
                            ' SelectedIndex -1 after the assignment means the text matched no
                            ' item. For example, if Items holds 3 entries and the row says
                            ' "Norte", that text becomes the 4th entry and SelectedIndex is set to
                            ' Items.Count - 1 = 3.
                            If DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedIndex = -1 Then
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Items.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString)
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Valores.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Guardar).ToString)
                                If _Controles(inti).Parametro_Extra <> "" Then
                                    DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Extras.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Extra).ToString)
                                End If
                                If _Controles(inti).Parametro_Extra_2 <> "" Then
                                    DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Extras_2.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Extra_2).ToString)
                                End If
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedIndex = DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Items.Count - 1
                            ElseIf DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedItem.ToString <> _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString Then
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Items.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString)
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Valores.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Guardar).ToString)
                                If _Controles(inti).Parametro_Extra <> "" Then
                                    DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Extras.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Extra).ToString)
                                End If
                                If _Controles(inti).Parametro_Extra_2 <> "" Then
                                    DirectCast(_Controles(inti).Control, JaltaRix.ComboBox)._Extras_2.Add(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Extra_2).ToString)
                                End If
                                DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).SelectedIndex = DirectCast(_Controles(inti).Control, JaltaRix.ComboBox).Items.Count - 1
                            End If
                        End If
                    ElseIf TypeOf _Controles(inti).Control Is JaltaRix.ListBox Then
                        ' Uses the same approach as the grid version: clear the selection, set
                        ' Text, and for the check list check only the item that ends up selected.
                        DirectCast(_Controles(inti).Control, JaltaRix.ListBox).ClearSelected()
                        DirectCast(_Controles(inti).Control, JaltaRix.ListBox).Text = "" & _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString
                    ElseIf TypeOf _Controles(inti).Control Is JaltaRix.CheckListBox Then
                        DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).ClearSelected()
                        For intj = 0 To DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Items.Count - 1
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).SetItemChecked(intj, False)
                        Next
                        DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).Text = "" & _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString
                        If DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).SelectedIndex > -1 Then
                            DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).SetItemChecked(DirectCast(_Controles(inti).Control, JaltaRix.CheckListBox).SelectedIndex, True)
                        End If
                    ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.Label Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.Label).Text = "" & _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString
                    ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.StatusStrip Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.StatusStrip).Items("tsModifico").Text = "" & _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar).ToString
                    ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.PictureBox Then
                        ' IsNull checks the named column for DBNull before its bytes are used.
                        ' Data that is not an image falls back to InitialImage through the inner
                        ' Catch.
                        If _Rs_Datos.Rows(_Indice).IsNull(_Controles(inti).Parametro_Mostrar) Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).Image = DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).InitialImage
                        Else
                            Try
                                oMemory = New System.IO.MemoryStream(_Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar), True)
                                DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).Image = Image.FromStream(oMemory)
                            Catch ex As Exception
                                DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).Image = DirectCast(_Controles(inti).Control, System.Windows.Forms.PictureBox).InitialImage
                            End Try
                        End If
                    ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.CheckBox Then
                            ' The column is converted implicitly to Boolean, so any nonzero number
                            ' gives True. A null value throws, and the Catch then ends the loop.
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.CheckBox).Checked = _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar)
                    ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.RadioButton Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.RadioButton).Checked = _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar)
                    ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.DateTimePicker Then
                        ' A null date shows the same fixed fallback date as the grid version.
                        If _Rs_Datos.Rows(_Indice).IsNull(_Controles(inti).Parametro_Mostrar) Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.DateTimePicker).Value = CDate("01/01/2000")
                        Else
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.DateTimePicker).Value = _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar)
                        End If
                    ElseIf TypeOf _Controles(inti).Control Is System.Windows.Forms.NumericUpDown Then
                        ' A null number shows the control's Minimum. A value outside
                        ' Minimum..Maximum makes the Value assignment throw, and the Catch reports
                        ' it.
                        If _Rs_Datos.Rows(_Indice).IsNull(_Controles(inti).Parametro_Mostrar) Then
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Value = DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Minimum
                        Else
                            DirectCast(_Controles(inti).Control, System.Windows.Forms.NumericUpDown).Value = _Rs_Datos.Rows(_Indice).Item(_Controles(inti).Parametro_Mostrar)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            ' Controls processed before the failure keep the values they were just given.
            MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del Sistema: Mostra datos de una Tabla", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one parameter for each control whose Guardar is True, validating as it goes. It then
    ''' passes the parameters, the procedure name, the connection and the optional transaction to
    ''' Procedimientos._Actualizar_Datos. It returns True only when that call does not report
    ''' _Error. If a check fails, nothing is sent. When the call succeeds, the transaction is left
    ''' open and committing it is up to the caller.
    ''' </summary>
    Public Function _Guardar_Datos(
                             ByRef _Conexion As SqlConnection,
                             ByVal _Procedimiento As String,
                             ByRef _Controles() As strucControles,
                             Optional ByRef _Transaccion As SqlTransaction = Nothing) As Boolean

        Dim intj As Integer
        ' The counter starts at -1 and the array is declared empty with upper bound -1, so the
        ' array grows by one slot for each saved control.
        Dim intParametros As Integer = -1
        Dim Parametros(-1) As strucParametros
        Dim clsSQL As Procedimientos
        Dim omemory As System.IO.MemoryStream
        Dim omemory2 As System.IO.MemoryStream

        Try
            For intj = 0 To _Controles.Length - 1
                If _Controles(intj).Guardar = True Then
                    ' The slot is added before the control type is examined, so the array holds
                    ' exactly one entry for each control marked Guardar, in array order.
                    intParametros += 1
                    ReDim Preserve Parametros(intParametros)
                    If TypeOf _Controles(intj).Control Is JaltaRix.TextBox Then
                        If _Controles(intj).Validar = True Then
                            ' Trim makes text that contains only spaces count as blank.
                            If DirectCast(_Controles(intj).Control, JaltaRix.TextBox).Text.Trim = "" Then
                                MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- No permite espacios en blanco")
                                _Controles(intj).Control.Focus()
                                ' Rolling back here and setting the ByRef variable to Nothing lets
                                ' the caller see that the transaction has already ended. Every
                                ' False return in this function does the same.
                                If Not IsNothing(_Transaccion) Then
                                    _Transaccion.Rollback()
                                    _Transaccion = Nothing
                                End If
                                Return False
                            End If
                        End If
                        ' A TextBox with an empty _Formato_Numero is sent as its trimmed text.
                        ' Otherwise it is sent as a number: empty text becomes 0, and other text
                        ' goes through CDbl under the current culture, so "12.5" becomes 12.5
                        ' where the decimal separator is a point. Text that CDbl cannot read
                        ' throws into the outer Catch.
                        If DirectCast(_Controles(intj).Control, JaltaRix.TextBox)._Formato_Numero = "" Then
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DirectCast(_Controles(intj).Control, JaltaRix.TextBox).Text.Trim)
                        Else
                            If DirectCast(_Controles(intj).Control, JaltaRix.TextBox).Text = "" Then
                                Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, 0)
                            Else
                                Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, CDbl(DirectCast(_Controles(intj).Control, JaltaRix.TextBox).Text.Trim))
                            End If
                        End If
                    ElseIf TypeOf _Controles(intj).Control Is JaltaRix.MaskTextBox Then
                        If _Controles(intj).Validar = True Then
                            If DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim = "" Then
                                MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- No permite espacios en blanco")
                                _Controles(intj).Control.Focus()
                                If Not IsNothing(_Transaccion) Then
                                    _Transaccion.Rollback()
                                    _Transaccion = Nothing
                                End If
                                Return False
                            Else
                                ' The masks 00/00/0000 and 00/00/00 are checked as dates and 00:00
                                ' as a time, with IsDate judging the text under the current
                                ' culture. Any other mask only needs to be non-blank.
                                If DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Mask = "00/00/0000" Or
                                   DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Mask = "00/00/00" Then
                                    If Not IsDate(DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim) Then
                                        MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- La Fecha no es correcta")
                                        _Controles(intj).Control.Focus()
                                        If Not IsNothing(_Transaccion) Then
                                            _Transaccion.Rollback()
                                            _Transaccion = Nothing
                                        End If
                                        Return False
                                    End If
                                ElseIf DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Mask = "00:00" Then
                                    If Not IsDate(DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim) Then
                                        MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- La Hora no es correcta")
                                        _Controles(intj).Control.Focus()
                                        If Not IsNothing(_Transaccion) Then
                                            _Transaccion.Rollback()
                                            _Transaccion = Nothing
                                        End If
                                        Return False
                                    End If
                                End If
                            End If
                        End If
                        ' An unfilled date or time mask is sent as DBNull rather than as its
                        ' placeholder text. When Validar is True that text already failed the
                        ' IsDate check above, so this case is reached only for controls that are
                        ' not validated.
                        If DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text = "  /  /" Or
                           DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text = "  :" Then
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DBNull.Value)
                        Else
                            ' Text that parses as a date is re-encoded into a fixed layout. Date
                            ' masks become yyyyMMdd, eight digits with the year first, and the
                            ' time mask becomes HH:mm on a 24-hour clock. Unparseable text, and
                            ' text under other masks, is sent trimmed.
                            If IsDate(DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim) Then
                                If DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Mask = "00/00/0000" Or
                                   DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Mask = "00/00/00" Then
                                    Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, Format(CDate(DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim), "yyyyMMdd"))
                                ElseIf DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Mask = "00:00" Then
                                    Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, Format(CDate(DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim), "HH:mm"))
                                Else
                                    Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim)
                                End If
                            Else
                                Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DirectCast(_Controles(intj).Control, JaltaRix.MaskTextBox).Text.Trim)
                            End If
                        End If
                    ElseIf TypeOf _Controles(intj).Control Is JaltaRix.ComboBox Then
                        If _Controles(intj).Validar = True Then
                            If DirectCast(_Controles(intj).Control, JaltaRix.ComboBox).SelectedIndex = -1 Then
                                MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- No permite espacios en blanco")
                                _Controles(intj).Control.Focus()
                                If Not IsNothing(_Transaccion) Then
                                    _Transaccion.Rollback()
                                    _Transaccion = Nothing
                                End If
                                Return False
                            End If
                        End If
                        ' The parameter carries the combo's _Valor, not its displayed text. With
                        ' no selection it sends DBNull, which happens only when Validar is False.
                        If DirectCast(_Controles(intj).Control, JaltaRix.ComboBox).SelectedIndex = -1 Then
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DBNull.Value)
                        Else
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DirectCast(_Controles(intj).Control, JaltaRix.ComboBox)._Valor)
                        End If
                    ElseIf TypeOf _Controles(intj).Control Is System.Windows.Forms.Label Then
                        ' Unlike the text controls, a failed Label or StatusStrip check does not
                        ' move the focus.
                        If _Controles(intj).Validar = True Then
                            If DirectCast(_Controles(intj).Control, System.Windows.Forms.Label).Text.Trim = "" Then
                                MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- No permite espacios en blanco")
                                If Not IsNothing(_Transaccion) Then
                                    _Transaccion.Rollback()
                                    _Transaccion = Nothing
                                End If
                                Return False
                            End If
                        End If
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DirectCast(_Controles(intj).Control, System.Windows.Forms.Label).Text.Trim)
                        ElseIf TypeOf _Controles(intj).Control Is System.Windows.Forms.StatusStrip Then
                            If _Controles(intj).Validar = True Then
                                ' The strip's tsModifico text is what gets saved. The Mostrar
                                ' methods fill it, and _Configurar empties it.
                                If DirectCast(_Controles(intj).Control, System.Windows.Forms.StatusStrip).Items("tsModifico").Text = "" Then
                                    MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- No permite espacios en blanco")
                                    If Not IsNothing(_Transaccion) Then
                                        _Transaccion.Rollback()
                                        _Transaccion = Nothing
                                    End If
                                    Return False
                                End If
                            End If
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DirectCast(_Controles(intj).Control, System.Windows.Forms.StatusStrip).Items("tsModifico").Text.Trim)
                        ElseIf TypeOf _Controles(intj).Control Is System.Windows.Forms.PictureBox Then
                            If _Controles(intj).Validar = True Then
                                If IsNothing(DirectCast(_Controles(intj).Control, System.Windows.Forms.PictureBox).Image) Then
                                    MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- Debe insertar una imagen")
                                    If Not IsNothing(_Transaccion) Then
                                        _Transaccion.Rollback()
                                        _Transaccion = Nothing
                                    End If
                                    Return False
                                End If
                            End If
                            ' An empty PictureBox saves its InitialImage instead, so this
                            ' parameter is never null. Both cases are encoded as JPEG bytes,
                            ' whatever format the image was loaded in. If InitialImage is also
                            ' Nothing, Save throws into the outer Catch.
                            If IsNothing(DirectCast(_Controles(intj).Control, System.Windows.Forms.PictureBox).Image) Then
                                omemory = New System.IO.MemoryStream
                                DirectCast(_Controles(intj).Control, System.Windows.Forms.PictureBox).InitialImage.Save(omemory, System.Drawing.Imaging.ImageFormat.Jpeg)
                                Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, omemory.ToArray)
                            Else
                                omemory2 = New System.IO.MemoryStream
                                DirectCast(_Controles(intj).Control, System.Windows.Forms.PictureBox).Image.Save(omemory2, System.Drawing.Imaging.ImageFormat.Jpeg)
                                Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, omemory2.ToArray)
                            End If
                        ElseIf TypeOf _Controles(intj).Control Is System.Windows.Forms.CheckBox Then
                            ' Check boxes and radio buttons are sent as the integers 1 and 0, not
                            ' as Boolean values.
                            If DirectCast(_Controles(intj).Control, System.Windows.Forms.CheckBox).Checked Then
                                Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, 1)
                            Else
                                Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, 0)
                            End If
                    ElseIf TypeOf _Controles(intj).Control Is System.Windows.Forms.RadioButton Then
                        If DirectCast(_Controles(intj).Control, System.Windows.Forms.RadioButton).Checked Then
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, 1)
                        Else
                            Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, 0)
                        End If
                    ElseIf TypeOf _Controles(intj).Control Is System.Windows.Forms.DateTimePicker Then
                        If _Controles(intj).Validar = True Then
                            If Not IsDate(DirectCast(_Controles(intj).Control, System.Windows.Forms.DateTimePicker).Value) Then
                                MsgBox("'" & _Controles(intj).Texto_Validacion & "'.- La Fecha no es valida")
                                If Not IsNothing(_Transaccion) Then
                                    _Transaccion.Rollback()
                                    _Transaccion = Nothing
                                End If
                                Return False
                            End If
                        End If
                        ' The date is sent as a yyyyMMdd string, the same encoding the date masks
                        ' use, and the picker's time part is dropped.
                        Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, Format(DirectCast(_Controles(intj).Control, System.Windows.Forms.DateTimePicker).Value, "yyyyMMdd"))
                    ElseIf TypeOf _Controles(intj).Control Is System.Windows.Forms.NumericUpDown Then
                        ' NumericUpDown is sent as its Decimal Value and has no validation branch.
                        Parametros(intParametros).Agregar_Parametros("@" & _Controles(intj).Parametro_Guardar, DirectCast(_Controles(intj).Control, System.Windows.Forms.NumericUpDown).Value)
                    End If
                End If
            Next

            ' This point is reached only when every saved control passed its checks. The True
            ' argument and the transaction are passed through unchanged, and success is judged
            ' only by _Exito differing from enumExito._Error.
            clsSQL = New Procedimientos
            clsSQL._Actualizar_Datos(_Conexion, _Procedimiento, Parametros, True, _Transaccion)
            If clsSQL._Exito = Procedimientos.enumExito._Error Then
                If Not IsNothing(_Transaccion) Then
                    _Transaccion.Rollback()
                    _Transaccion = Nothing
                End If
                ' _Mensaje_Error supplies the text, and it is shown only after the transaction has
                ' already been rolled back.
                MsgBox(clsSQL._Mensaje_Error, MsgBoxStyle.Critical, "Guarda información")
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            ' Exceptions from CDbl, image encoding or the call itself also end the transaction.
            ' After any False return, the caller's transaction variable is Nothing whenever one
            ' was passed.
            If Not IsNothing(_Transaccion) Then
                _Transaccion.Rollback()
                _Transaccion = Nothing
            End If
            MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del Sistema: Guadar información", MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends a single parameter built from the first control in the array, which must therefore
    ''' hold the record's key; the other elements are ignored. The parameter name is
    ''' Parametro_Guardar as stored, with no "@" added. Guardar and Validar are not consulted, so an
    ''' empty key is sent as an empty string.
    ''' </summary>
    Public Function _Eliminar_Datos(
                             ByRef _Conexion As SqlConnection,
                             ByVal _Procedimiento As String,
                             ByRef _Controles() As strucControles,
                             Optional ByRef _Transaccion As SqlTransaction = Nothing) As Boolean

        Dim Parametros(0) As strucParametros
        Dim clsSQL As Procedimientos

        Try
            If TypeOf _Controles(0).Control Is JaltaRix.TextBox Then
                Parametros(0).Agregar_Parametros(_Controles(0).Parametro_Guardar, DirectCast(_Controles(0).Control, JaltaRix.TextBox).Text.Trim)
            ElseIf TypeOf _Controles(0).Control Is JaltaRix.MaskTextBox Then
                Parametros(0).Agregar_Parametros(_Controles(0).Parametro_Guardar, DirectCast(_Controles(0).Control, JaltaRix.MaskTextBox).Text.Trim)
            ElseIf TypeOf _Controles(0).Control Is JaltaRix.ComboBox Then
                ' A combo is keyed here by its displayed Text, whereas saving sends its _Valor.
                Parametros(0).Agregar_Parametros(_Controles(0).Parametro_Guardar, DirectCast(_Controles(0).Control, JaltaRix.ComboBox).Text.Trim)
            ElseIf TypeOf _Controles(0).Control Is System.Windows.Forms.Label Then
                Parametros(0).Agregar_Parametros(_Controles(0).Parametro_Guardar, DirectCast(_Controles(0).Control, System.Windows.Forms.Label).Text.Trim)
            ElseIf TypeOf _Controles(0).Control Is System.Windows.Forms.DateTimePicker Then
                ' The picker's value is passed as a Date here, not as the yyyyMMdd string that
                ' saving uses.
                Parametros(0).Agregar_Parametros(_Controles(0).Parametro_Guardar, DirectCast(_Controles(0).Control, System.Windows.Forms.DateTimePicker).Value)
            Else
                ' Any other control type refuses the delete with an information message and ends
                ' the transaction, so check boxes, pictures and similar controls cannot serve as
                ' the key.
                MsgBox("Este tipo de control: " & _Controles(0).Control.GetType.ToString & " no esta configurado para eliminar", MsgBoxStyle.Information, "Eliminar información")
                If Not IsNothing(_Transaccion) Then
                    _Transaccion.Rollback()
                    _Transaccion = Nothing
                End If
                Return False
            End If

            clsSQL = New Procedimientos
            clsSQL._Actualizar_Datos(_Conexion, _Procedimiento, Parametros, True, _Transaccion)
            ' Handles errors the same way as _Guardar_Datos: a reported _Error rolls back, clears
            ' the transaction, shows _Mensaje_Error and returns False. On success the transaction
            ' stays open.
            If clsSQL._Exito = Procedimientos.enumExito._Error Then
                If Not IsNothing(_Transaccion) Then
                    _Transaccion.Rollback()
                    _Transaccion = Nothing
                End If
                MsgBox(clsSQL._Mensaje_Error, MsgBoxStyle.Critical)
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            If Not IsNothing(_Transaccion) Then
                _Transaccion.Rollback()
                _Transaccion = Nothing
            End If
            MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del Sistema: Eliminar información", MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Searches the rows in order for the first one whose _Campo column, read as text, equals
    ''' _Valor with no trimming. Returns that row's index, or -1 when no row matches, the table is
    ''' empty, or the column does not exist; a missing column also shows a message box. For example,
    ''' rows with Codigo "A1", "B2", "B2" and _Valor "B2" return 1. The result can be passed as
    ''' _Indice to _Mostrar_Datos, which needs a non-negative value.
    ''' </summary>
    Public Function _Mover_Registro_xBusqueda(
                          ByRef _Rs_Datos As DataTable,
                          ByVal _Campo As String,
                          ByVal _Valor As String) As Integer

        Dim inti As Integer
        Dim intIndice As Integer = -1

        Try
            For inti = 0 To _Rs_Datos.Rows.Count - 1
                ' A null cell reads as an empty string, so searching for "" matches the first null
                ' or empty value in the column.
                If _Rs_Datos.Rows(inti)(_Campo).ToString = _Valor Then
                    intIndice = inti
                    Exit For
                End If
            Next
            Return intIndice
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & vbNewLine & "Contacte con el Administrador del Sistema: Buscar el índice de un registro", MsgBoxStyle.Critical)
            Return -1
        End Try
    End Function

End Class
