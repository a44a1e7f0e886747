Option Strict Off
Option Explicit On

'''<summary>
'''Piezas del código generado de servidorpoa que faltaban: clases de filas, eventos de fila,
'''tablas y miembros que los demás archivos del conjunto de datos llaman.
'''</summary>
Partial Public Class servidorpoa
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_Metas_indicadoresRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Metas_indicadores As vsProyectos_Metas_indicadoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Metas_indicadores = CType(Me.Table,vsProyectos_Metas_indicadoresDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_Metas_indicadoresRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_Metas_indicadoresRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_Metas_indicadoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_Metas_indicadoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_Metas_indicadoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_BeneficiariosRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Beneficiarios As vsProyectos_BeneficiariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Beneficiarios = CType(Me.Table,vsProyectos_BeneficiariosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_BeneficiariosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_BeneficiariosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_BeneficiariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_BeneficiariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_BeneficiariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_RegionesRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_Regiones As vsProyectos_RegionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_Regiones = CType(Me.Table,vsProyectos_RegionesDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_RegionesRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_RegionesRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_RegionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_RegionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_RegionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_PDI_2018_PoliticasRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_PDI_2018_Politicas As vsProyectos_PDI_2018_PoliticasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_PDI_2018_Politicas = CType(Me.Table,vsProyectos_PDI_2018_PoliticasDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_PDI_2018_PoliticasRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_PDI_2018_PoliticasRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_PDI_2018_PoliticasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_PDI_2018_PoliticasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_PDI_2018_PoliticasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_PDI_2018_ObjetivosRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_PDI_2018_Objetivos As vsProyectos_PDI_2018_ObjetivosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_PDI_2018_Objetivos = CType(Me.Table,vsProyectos_PDI_2018_ObjetivosDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_PDI_2018_ObjetivosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_PDI_2018_ObjetivosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_PDI_2018_ObjetivosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_PDI_2018_ObjetivosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_PDI_2018_ObjetivosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class vsProyectos_conLineasAccionRow
        Inherits Global.System.Data.DataRow

        Private tablevsProyectos_conLineasAccion As vsProyectos_conLineasAccionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevsProyectos_conLineasAccion = CType(Me.Table,vsProyectos_conLineasAccionDataTable)
        End Sub
    End Class

    Public Delegate Sub vsProyectos_conLineasAccionRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectos_conLineasAccionRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectos_conLineasAccionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectos_conLineasAccionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectos_conLineasAccionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

    Partial Public Class vsProyectosDataTable

        Private columnId_Proyecto As Global.System.Data.DataColumn

        Private columnNum_Proyecto As Global.System.Data.DataColumn

        Private columnClave_Presupuestal As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

        Private columnResponsable As Global.System.Data.DataColumn

        Private columnResponsable_Cargo As Global.System.Data.DataColumn

        Private columnResponsable_Correo As Global.System.Data.DataColumn

        Private columnCorresponsable As Global.System.Data.DataColumn

        Private columnCorresponsable_Cargo As Global.System.Data.DataColumn

        Private columnCorresponsable_Correo As Global.System.Data.DataColumn

        Private columnModelo_Educativo As Global.System.Data.DataColumn

        Private columnModelo_Gestion As Global.System.Data.DataColumn

        Private columnFecha_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Final As Global.System.Data.DataColumn

        Private columnCosto As Global.System.Data.DataColumn

        Private columnId_Subdependencia As Global.System.Data.DataColumn

        Private columnNum_Subdependencia As Global.System.Data.DataColumn

        Private columnSubdependencia As Global.System.Data.DataColumn

        Private columnId_Dependencia As Global.System.Data.DataColumn

        Private columnDependencia As Global.System.Data.DataColumn

        Private columnTitular As Global.System.Data.DataColumn

        Private columnTitular_Cargo As Global.System.Data.DataColumn

        Private columnTitular_Correo As Global.System.Data.DataColumn

        Private columnAdministrador As Global.System.Data.DataColumn

        Private columnAdministrador_Cargo As Global.System.Data.DataColumn

        Private columnAdministrador_Correo As Global.System.Data.DataColumn

        Private columnCuerpo_Academico As Global.System.Data.DataColumn

        Private columnLineas_Generacion As Global.System.Data.DataColumn

        Private columnSituacion_Actual As Global.System.Data.DataColumn

        Private columnSituacion_Esperada As Global.System.Data.DataColumn

        Private columnAntecedentes As Global.System.Data.DataColumn

        Private columnObjetivo_General As Global.System.Data.DataColumn

        Private columnMetodologia As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Private columnEstatus As Global.System.Data.DataColumn

        Private columnId_Proyecto_Anterior As Global.System.Data.DataColumn

        Private columnIdentificacion As Global.System.Data.DataColumn

        Private columnAlineacion As Global.System.Data.DataColumn

        Private columnJustificacion As Global.System.Data.DataColumn

        Private columnTecnica As Global.System.Data.DataColumn

        Private columnPresupuestal As Global.System.Data.DataColumn

        Private columnCodigo_Presupuestal As Global.System.Data.DataColumn

        Private columnModifico As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "vsProyectos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property Id_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Proyecto
            End Get
        End Property

        Public ReadOnly Property Num_ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proyecto
            End Get
        End Property

        Public ReadOnly Property Clave_PresupuestalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClave_Presupuestal
            End Get
        End Property

        Public Event vsProyectosRowChanging As vsProyectosRowChangeEventHandler

        Public Event vsProyectosRowChanged As vsProyectosRowChangeEventHandler

        Public Event vsProyectosRowDeleting As vsProyectosRowChangeEventHandler

        Public Event vsProyectosRowDeleted As vsProyectosRowChangeEventHandler

        Friend Sub InitVars()
            Me.columnId_Proyecto = MyBase.Columns("Id_Proyecto")
            Me.columnNum_Proyecto = MyBase.Columns("Num_Proyecto")
            Me.columnClave_Presupuestal = MyBase.Columns("Clave_Presupuestal")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnResponsable_Cargo = MyBase.Columns("Responsable_Cargo")
            Me.columnResponsable_Correo = MyBase.Columns("Responsable_Correo")
            Me.columnCorresponsable = MyBase.Columns("Corresponsable")
            Me.columnCorresponsable_Cargo = MyBase.Columns("Corresponsable_Cargo")
            Me.columnCorresponsable_Correo = MyBase.Columns("Corresponsable_Correo")
            Me.columnModelo_Educativo = MyBase.Columns("Modelo_Educativo")
            Me.columnModelo_Gestion = MyBase.Columns("Modelo_Gestion")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnId_Subdependencia = MyBase.Columns("Id_Subdependencia")
            Me.columnNum_Subdependencia = MyBase.Columns("Num_Subdependencia")
            Me.columnSubdependencia = MyBase.Columns("Subdependencia")
            Me.columnId_Dependencia = MyBase.Columns("Id_Dependencia")
            Me.columnDependencia = MyBase.Columns("Dependencia")
            Me.columnTitular = MyBase.Columns("Titular")
            Me.columnTitular_Cargo = MyBase.Columns("Titular_Cargo")
            Me.columnTitular_Correo = MyBase.Columns("Titular_Correo")
            Me.columnAdministrador = MyBase.Columns("Administrador")
            Me.columnAdministrador_Cargo = MyBase.Columns("Administrador_Cargo")
            Me.columnAdministrador_Correo = MyBase.Columns("Administrador_Correo")
            Me.columnCuerpo_Academico = MyBase.Columns("Cuerpo_Academico")
            Me.columnLineas_Generacion = MyBase.Columns("Lineas_Generacion")
            Me.columnSituacion_Actual = MyBase.Columns("Situacion_Actual")
            Me.columnSituacion_Esperada = MyBase.Columns("Situacion_Esperada")
            Me.columnAntecedentes = MyBase.Columns("Antecedentes")
            Me.columnObjetivo_General = MyBase.Columns("Objetivo_General")
            Me.columnMetodologia = MyBase.Columns("Metodologia")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnEstatus = MyBase.Columns("Estatus")
            Me.columnId_Proyecto_Anterior = MyBase.Columns("Id_Proyecto_Anterior")
            Me.columnIdentificacion = MyBase.Columns("Identificacion")
            Me.columnAlineacion = MyBase.Columns("Alineacion")
            Me.columnJustificacion = MyBase.Columns("Justificacion")
            Me.columnTecnica = MyBase.Columns("Tecnica")
            Me.columnPresupuestal = MyBase.Columns("Presupuestal")
            Me.columnCodigo_Presupuestal = MyBase.Columns("Codigo_Presupuestal")
            Me.columnModifico = MyBase.Columns("Modifico")
        End Sub
    End Class

    Public Delegate Sub vsProyectosRowChangeEventHandler(ByVal sender As Object, ByVal e As vsProyectosRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class vsProyectosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As vsProyectosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As vsProyectosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class

End Class
