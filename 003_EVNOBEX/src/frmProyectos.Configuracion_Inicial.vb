' Prepares the project form for use: each input control is registered in the shared control list
' with a display caption and the name of the record column it maps to, then the initial data is
' loaded. Only when that load returns rows are the column layouts of every grid on the form built
' and applied. All layouts go through one Data_Grid helper and one style array that is resized for
' each grid. Metas and Actividades are loaded just before their layouts are applied. Any error
' stops the setup where it happened and is reported in a message box instead of being raised.
Imports NorveLor
Imports NorveLor.Controles


Partial Public Class frmProyectos
    Inherits System.Windows.Forms.Form

#Region "Configuración del formulario"
    ''' <summary>
    ''' Runs the whole setup in order: menus first, then control registration, then the data load
    ''' and grid styling. The grid styling depends on the data loaded just before it.
    ''' </summary>
    Private Sub _Configuracion_Inicial_Fomulario()
        Try
            ' ReDim(1) gives two slots, 0 and 1, which hold the Archivo and Edicion menus of the
            ' main MDI form.
            ReDim vMenus(1)
            vMenus(0) = mdiPrincipal.mnuP_Archivo
            vMenus(1) = mdiPrincipal.mnuP_Edicion

            ' vLista_Controles must already have at least 35 elements (0 to 34). A smaller array
            ' throws IndexOutOfRangeException here, which the Catch turns into a message and setup
            ' stops. Each call passes three positional flags, a caption and a column name.
            vLista_Controles(0).Agregar_Control(txtId_Gestion, True, True, False, "Gestion", "Id_Gestion")
            vLista_Controles(1).Agregar_Control(txtId_Proyecto, True, True, False, "Clave", "Id_Proyecto")
            vLista_Controles(2).Agregar_Control(txtNum_Proyecto, True, False, False, "Num. Proyecto", "Num_Proyecto")
            vLista_Controles(3).Agregar_Control(txtClave_Presupuestal, True, False, True, "Clave Presupuestal", "Clave_Presupuestal")
            vLista_Controles(4).Agregar_Control(txtProyecto, True, True, True, "Proyecto", "Proyecto")
            vLista_Controles(5).Agregar_Control(txtResponsable, True, True, True, "Responsable", "Responsable")
            vLista_Controles(6).Agregar_Control(txtResponsable_Cargo, True, True, True, "Cargo del Responsable", "Responsable_Cargo")
            vLista_Controles(7).Agregar_Control(txtResponsable_Correo, True, True, True, "Correo del Responsable", "Responsable_Correo")
            vLista_Controles(8).Agregar_Control(txtCorresponsable, True, False, False, "Corresponsable", "Corresponsable")
            vLista_Controles(9).Agregar_Control(txtCorresponsable_Cargo, True, False, False, "Cargo del Corresponsable", "Corresponsable_Cargo")
            vLista_Controles(10).Agregar_Control(txtCorresponsable_Correo, True, False, False, "Correo del Corresponsable", "Corresponsable_Correo")
            vLista_Controles(11).Agregar_Control(rbModelo_Educativo, True, True, True, "Modelo Educativo", "Modelo_Educativo")
            vLista_Controles(12).Agregar_Control(rbModelo_Gestion, True, True, True, "Modelo de Gestión", "Modelo_Gestion")
            vLista_Controles(13).Agregar_Control(txtFecha_Inicial, True, True, True, "Fecha Inicial", "Fecha_Inicial")
            vLista_Controles(14).Agregar_Control(txtFecha_Final, True, True, True, "Fecha Final", "Fecha_Final")
            vLista_Controles(15).Agregar_Control(txtCosto, True, True, False, "Costo", "Costo")
            ' The combo is the only entry given two extra names after its bound column
            ' Id_Subdependencia: Subdependencia and Num_Subdependencia.
            vLista_Controles(16).Agregar_Control(cboSubdependencias, True, True, True, "Subdependencia", "Id_Subdependencia", "Subdependencia", "Num_Subdependencia")
            ' Entries 17 to 23 (Dependencia, Titular and Administrador fields) are the only ones
            ' whose first flag is False. Every other entry passes True.
            vLista_Controles(17).Agregar_Control(txtDependencia, False, True, False, "Dependencia", "Dependencia")
            vLista_Controles(18).Agregar_Control(txtTitular, False, False, False, "Titular", "Titular")
            vLista_Controles(19).Agregar_Control(txtTitular_Cargo, False, False, False, "Cargo del Titular", "Titular_Cargo")
            vLista_Controles(20).Agregar_Control(txtTitular_Correo, False, False, False, "Correo del Titular", "Titular_Correo")
            vLista_Controles(21).Agregar_Control(txtAdministrador, False, False, False, "Administrador", "Administrador")
            vLista_Controles(22).Agregar_Control(txtAdministrador_Cargo, False, False, False, "Cargo del Administrador", "Administrador_Cargo")
            vLista_Controles(23).Agregar_Control(txtAdministrador_Correo, False, False, False, "Correo del Administrador", "Administrador_Correo")
            vLista_Controles(24).Agregar_Control(txtCuerpo_Academico, True, False, True, "Cuerpo Academico atendido", "Cuerpo_Academico")
            vLista_Controles(25).Agregar_Control(txtLineas_Generacion, True, False, True, "Lineas de Generación y Aplicación del Conocimiento", "Lineas_Generacion")
            vLista_Controles(26).Agregar_Control(txtSituacion_Actual, True, False, True, "Situación Actual", "Situacion_Actual")
            vLista_Controles(27).Agregar_Control(txtSituacion_Esperada, True, False, True, "Situación Esperada", "Situacion_Esperada")
            vLista_Controles(28).Agregar_Control(txtAntecedentes, True, False, True, "Antecedentes", "Antecedentes")
            vLista_Controles(29).Agregar_Control(txtObjetivo_General, True, False, True, "Objetivo General", "Objetivo_General")
            vLista_Controles(30).Agregar_Control(txtMetodologia, True, False, True, "Metodologia", "Metodologia")
            vLista_Controles(31).Agregar_Control(txtObservaciones, True, False, True, "Observaciones", "Observaciones")
            vLista_Controles(32).Agregar_Control(cboEstatus, True, True, False, "Estatus", "Estatus")
            vLista_Controles(33).Agregar_Control(txtId_Proyecto_Anterior, True, False, False, "Proyecto Anterior", "Id_Proyecto_Anterior")
            ' The status bar is registered like a field and bound to the Modifico column,
            ' captioned as the user number.
            vLista_Controles(34).Agregar_Control(Barra_Estado_Local, True, True, False, "No. de Usuario", "Modifico")

            ' Grid styling below runs only when vRs_Datos has at least one row after this initial
            ' load. With zero rows the method ends here and the grids keep their default columns.
            _Cargar_Datos(mdiPrincipal.enumEventos.R_Inicial)
            If vRs_Datos.Rows.Count > 0 Then
                ' A single Data_Grid instance serves every _Aplicar_Estilo call in this block
                ' through the With.
                With New Data_Grid
                    Dim vEstilo() As Data_Grid.struc_Estilo_Columna

                    ReDim vEstilo(1)

                    ' The grid layout depends on the vision string. For "2010-2014" the array is
                    ' ReDim'd to 5, giving six columns headed "Línea acción". Any other value
                    ' gives seven columns (indices 0 to 6), with "/ Reto" headings and an extra
                    ' Tipo column with a blank header.
                    If _POA_VisionEstrategica_PA = "2010-2014" Then
                        ReDim vEstilo(5)
                        vEstilo(0).Agregar_Columna("Id_Programa", "Programa", True, DataGridViewAutoSizeColumnMode.None, 60)
                        vEstilo(1).Agregar_Columna("Id_Funcion", "Función", True, DataGridViewAutoSizeColumnMode.None, 55)
                        vEstilo(2).Agregar_Columna("Id_Objetivo_Gral", "Objetivo general", True, DataGridViewAutoSizeColumnMode.None, 55)
                        vEstilo(3).Agregar_Columna("Id_Subprograma", "Sub programa", True, DataGridViewAutoSizeColumnMode.None, 60)
                        vEstilo(4).Agregar_Columna("Id_Linea_Estrategica", "Línea acción", True, DataGridViewAutoSizeColumnMode.None, 50)
                        ' The empty positional argument skips the width, because Fill mode sizes
                        ' this column to the space the fixed-width columns leave.
                        vEstilo(5).Agregar_Columna("Linea_Estrategica", "Líneas de acción", True, DataGridViewAutoSizeColumnMode.Fill, , Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    Else
                        ReDim vEstilo(6)
                        vEstilo(0).Agregar_Columna("Id_Programa", "Programa", True, DataGridViewAutoSizeColumnMode.None, 60)
                        vEstilo(1).Agregar_Columna("Id_Funcion", "Función", True, DataGridViewAutoSizeColumnMode.None, 55)
                        vEstilo(2).Agregar_Columna("Id_Objetivo_Gral", "Objetivo general", True, DataGridViewAutoSizeColumnMode.None, 55)
                        vEstilo(3).Agregar_Columna("Id_Subprograma", "Sub programa", True, DataGridViewAutoSizeColumnMode.None, 60)
                        vEstilo(4).Agregar_Columna("Id_Linea_Estrategica", "Línea / Reto", True, DataGridViewAutoSizeColumnMode.None, 50)
                        vEstilo(5).Agregar_Columna("Linea_Estrategica", "Líneas de acción / Reto", True, DataGridViewAutoSizeColumnMode.Fill, , Justificar:=DataGridViewContentAlignment.MiddleLeft)
                        vEstilo(6).Agregar_Columna("Tipo", "", True, DataGridViewAutoSizeColumnMode.None, 40)
                    End If
                    ._Aplicar_Estilo(Grid_PA_2010, vEstilo)
                    ' Wrapping is set after the style is applied, and the column is looked up by
                    ' name. If the grid has no Linea_Estrategica column at this point, the lookup
                    ' gives Nothing, the call fails, and the remaining grids are never styled.
                    Grid_PA_2010.Columns("Linea_Estrategica").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                    ' ReDim without Preserve discards the previous entries, so each grid's layout
                    ' starts from an empty array of exactly its column count. Here that is three
                    ' (0 to 2).
                    ReDim vEstilo(2)
                    vEstilo(0).Agregar_Columna("Num_Atributo", "Atributo", True, DataGridViewAutoSizeColumnMode.None, 55)
                    ' Num_Objetivo is shown with an empty header next to the attribute number.
                    vEstilo(1).Agregar_Columna("Num_Objetivo", "", True, DataGridViewAutoSizeColumnMode.None, 55)
                    vEstilo(2).Agregar_Columna("Objetivo", "Objetivo", True, DataGridViewAutoSizeColumnMode.Fill, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    ._Aplicar_Estilo(Grid_PDI2018_Objetivos, vEstilo)
                    ' Long objective text wraps inside the Fill column instead of widening the
                    ' grid.
                    Grid_PDI2018_Objetivos.Columns("Objetivo").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                    ReDim vEstilo(1)
                    vEstilo(0).Agregar_Columna("Num_Politica", "", True, DataGridViewAutoSizeColumnMode.None, 50)
                    vEstilo(1).Agregar_Columna("Politica", "Política", True, DataGridViewAutoSizeColumnMode.Fill, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    ._Aplicar_Estilo(Grid_PDI2018_Politicas, vEstilo)
                    ' Political text wraps the same way, so rows grow in height rather than being
                    ' cut off.
                    Grid_PDI2018_Politicas.Columns("Politica").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                    '-Objetivos Especifícos-
                    ReDim vEstilo(3)
                    ' AllCells sizes the Id column to its widest value, so no fixed width is
                    ' passed.
                    vEstilo(0).Agregar_Columna("Num_Objetivo_Especifico", "Id", True, DataGridViewAutoSizeColumnMode.AllCells)
                    vEstilo(1).Agregar_Columna("Objetivo_Especifico", "Objetivos específicos", True, DataGridViewAutoSizeColumnMode.Fill, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(2).Agregar_Columna("Subprograma", "Subprograma específicos", True, DataGridViewAutoSizeColumnMode.AllCells, , Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    ' "c" is the .NET currency format string, right-aligned. The blank argument
                    ' before it again skips the width, which AllCells makes unnecessary.
                    vEstilo(3).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, , "c", DataGridViewContentAlignment.MiddleRight)
                    ._Aplicar_Estilo(Grid_ObjetivosEspecificos, vEstilo)
                    Grid_ObjetivosEspecificos.Columns("Objetivo_Especifico").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                    ' Only this grid disables user column reordering. The others keep the grid's
                    ' own setting.
                    Grid_ObjetivosEspecificos.AllowUserToOrderColumns = False

                    '-METAS-
                    _Cargar_Metas(-1, -1)
                    ' _Cargar_Metas(-1, -1) runs just before this layout is built, so Grid_Metas
                    ' already holds its data source when the style and wrap settings below are
                    ' applied.
                    ReDim vEstilo(3)
                    vEstilo(0).Agregar_Columna("Num_Meta", "Id", True, DataGridViewAutoSizeColumnMode.None, 25)
                    vEstilo(1).Agregar_Columna("Meta", "METAS PROPUESTAS", True, DataGridViewAutoSizeColumnMode.Fill, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    ' Indicadores keeps a fixed 300-pixel width and wraps. Together with the
                    ' wrapping Meta column, long rows grow in height rather than width.
                    vEstilo(2).Agregar_Columna("Indicadores", "INDICADORES", True, DataGridViewAutoSizeColumnMode.None, 300, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    ' The cost column uses the same currency format and right alignment as the
                    ' objectives grid, so programmed amounts read alike across grids.
                    vEstilo(3).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, , "c", DataGridViewContentAlignment.MiddleRight)
                    ._Aplicar_Estilo(Grid_Metas, vEstilo)
                    Grid_Metas.Columns("Meta").DefaultCellStyle.WrapMode = DataGridViewTriState.True
                    Grid_Metas.Columns("Indicadores").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                    '-ACTIVIDADES-
                    _Cargar_Actividades(-1, -1, -1)
                    ' _Cargar_Actividades(-1, -1, -1) runs just before, mirroring the Metas step.
                    ' Five columns are defined here (0 to 4).
                    ReDim vEstilo(4)
                    vEstilo(0).Agregar_Columna("Num_Actividad", "Id", True, DataGridViewAutoSizeColumnMode.None, 40)
                    vEstilo(1).Agregar_Columna("Actividad", "ACTIVIDADES", True, DataGridViewAutoSizeColumnMode.Fill, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(2).Agregar_Columna("Medida", "Medida", True, DataGridViewAutoSizeColumnMode.AllCells, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    ' The programmed quantity is headed only "#" and sized to its content.
                    vEstilo(3).Agregar_Columna("Programada", "#", True, DataGridViewAutoSizeColumnMode.AllCells)
                    vEstilo(4).Agregar_Columna("Costo", "Programado", True, DataGridViewAutoSizeColumnMode.AllCells, , "c", DataGridViewContentAlignment.MiddleRight)
                    ._Aplicar_Estilo(Grid_Actividades, vEstilo)
                    ' Only the activity text wraps. Medida and the numeric columns stay one line
                    ' wide, sized by AllCells.
                    Grid_Actividades.Columns("Actividad").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                    '-ADJUNTOS-
                    ReDim vEstilo(3)
                    ' Attachments size type, name and extension to their content. The description
                    ' takes the rest of the width and wraps.
                    vEstilo(0).Agregar_Columna("Tipo", "Tipo", True, DataGridViewAutoSizeColumnMode.AllCells, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(1).Agregar_Columna("Nombre", "Nombre", True, DataGridViewAutoSizeColumnMode.AllCells, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(2).Agregar_Columna("Descripcion", "Descripción", True, DataGridViewAutoSizeColumnMode.Fill, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(3).Agregar_Columna("Adjunto_Extension", "Ext.", True, DataGridViewAutoSizeColumnMode.AllCells)
                    ._Aplicar_Estilo(Grid_Adjuntos, vEstilo)
                    Grid_Adjuntos.Columns("Descripcion").DefaultCellStyle.WrapMode = DataGridViewTriState.True

                    '-BENEFICIARIOS-
                    ReDim vEstilo(4)
                    ' Beneficiario fills the remaining width. The four counts, direct and indirect
                    ' split by men and women, each get a fixed 50 pixels.
                    vEstilo(0).Agregar_Columna("Beneficiario", "Beneficiario", True, DataGridViewAutoSizeColumnMode.Fill, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(1).Agregar_Columna("Directos_Hombre", "Directos Hombre", True, DataGridViewAutoSizeColumnMode.None, 50)
                    vEstilo(2).Agregar_Columna("Directos_Mujer", "Directos Mujer", True, DataGridViewAutoSizeColumnMode.None, 50)
                    vEstilo(3).Agregar_Columna("Indirectos_Hombre", "Indirec. Hombre", True, DataGridViewAutoSizeColumnMode.None, 50)
                    vEstilo(4).Agregar_Columna("Indirectos_Mujer", "Indirec. Mujer", True, DataGridViewAutoSizeColumnMode.None, 50)
                    ._Aplicar_Estilo(Grid_Beneficiarios, vEstilo)

                    '-REGIONES-
                    ReDim vEstilo(2)
                    ' Region, municipality and locality are all sized to content. No column here
                    ' fills or wraps, so the grid can be narrower than its control.
                    vEstilo(0).Agregar_Columna("Region", "Region", True, DataGridViewAutoSizeColumnMode.AllCells, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(1).Agregar_Columna("Municipio", "Municipio", True, DataGridViewAutoSizeColumnMode.AllCells, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    vEstilo(2).Agregar_Columna("Localidad", "Localidad", True, DataGridViewAutoSizeColumnMode.AllCells, Justificar:=DataGridViewContentAlignment.MiddleLeft)
                    ._Aplicar_Estilo(Grid_Regiones, vEstilo)

                    ' Clears the local array reference once every grid has been styled.
                    vEstilo = Nothing
                End With
            End If

        Catch ex As Exception
            ' Any failure shows its message with the form title as caption. Steps before the
            ' failure remain applied: controls already registered or grids already styled stay as
            ' they are.
            MsgBox(ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub


#End Region

End Class
