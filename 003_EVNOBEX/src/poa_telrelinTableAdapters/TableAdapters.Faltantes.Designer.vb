Option Strict Off
Option Explicit On

Namespace poa_telrelinTableAdapters

    '''<summary>
    '''Base de los TableAdapters de poa_telrelin: un SqlDataAdapter sobre el SELECT propio de la tabla,
    '''cuyos comandos INSERT, UPDATE y DELETE arma un SqlCommandBuilder, y que escribe por la conexión
    '''y la transacción que se le den (las del programa, o las de TableAdapterManager.UpdateAll).
    '''</summary>
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _builder As Global.System.Data.SqlClient.SqlCommandBuilder

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _transaction As Global.System.Data.SqlClient.SqlTransaction

        Private ReadOnly _tableName As String

        Private ReadOnly _selectText As String

        Protected Sub New(ByVal tableName As String, ByVal selectText As String)
            MyBase.New
            Me._tableName = tableName
            Me._selectText = selectText
        End Sub

        Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter(New Global.System.Data.SqlClient.SqlCommand(Me._selectText, Me._connection, Me._transaction))
                    Me._builder = New Global.System.Data.SqlClient.SqlCommandBuilder(Me._adapter)
                End If
                Return Me._adapter
            End Get
        End Property

        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me._adapter) Is Nothing) Then
                    Me._adapter.SelectCommand.Connection = value
                End If
            End Set
        End Property

        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                If (Not (Me._adapter) Is Nothing) Then
                    Me._adapter.SelectCommand.Transaction = value
                End If
            End Set
        End Property

        '''<summary>
        '''El SqlCommandBuilder guarda el comando que armó la primera vez: que cada fila vaya por la
        '''conexión y la transacción de ahora.
        '''</summary>
        Private Sub _adapter_RowUpdating(ByVal sender As Object, ByVal e As Global.System.Data.SqlClient.SqlRowUpdatingEventArgs) Handles _adapter.RowUpdating
            If (Not (e.Command) Is Nothing) Then
                e.Command.Connection = Me._connection
                e.Command.Transaction = Me._transaction
            End If
        End Sub

        Protected Function FillTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            dataTable.Clear
            Return Me.Adapter.Fill(dataTable)
        End Function

        Protected Function UpdateTable(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataSet As poa_telrelin) As Integer
            Return Me.Adapter.Update(dataSet, Me._tableName)
        End Function

        Public Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class AyudaTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Ayuda", "SELECT Id_Ayuda, Tema, Subtema FROM Ayuda")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.AyudaDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.AyudaDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_BeneficiariosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Beneficiarios", "SELECT Id_Beneficiario, Beneficiario, Modifico FROM Cat_Beneficiarios")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_BeneficiariosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_BeneficiariosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_CapitulosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Capitulos", "SELECT Id_Capitulo, Num_Capitulo, Capitulo, Nivel, Modifico FROM Cat_Capitulos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_CapitulosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_CapitulosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_ColoniasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Colonias", "SELECT Id_Colonia, Pais, Estado, Municipio, Colonia, CP, Modifico FROM Cat_Colonias")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_ColoniasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_ColoniasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_DependenciasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Dependencias", "SELECT Id_DES_EDU, Id_Dependencia, Num_Dependencia, Dependencia, Titular, Titular_Cargo, Titular_Correo, Administrador, Administrador_Cargo, Administrador_Correo, Telefonos, Num_Cuenta, Modifico FROM Cat_Dependencias")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_DependenciasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_DependenciasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_Dependencias_FuncionesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Dependencias_Funciones", "SELECT Id_Dependencia, Id_Funcion, Id_Programa FROM Cat_Dependencias_Funciones")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_Dependencias_FuncionesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_Dependencias_FuncionesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_Dependencias_SubprogramasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Dependencias_Subprogramas", "SELECT * FROM Cat_Dependencias_Subprogramas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_Dependencias_SubprogramasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_Dependencias_SubprogramasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_DES_EDUTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_DES_EDU", "SELECT Id_DES_EDU, Num_DES_EDU, DES_EDU, Modifico FROM Cat_DES_EDU")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_DES_EDUDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_DES_EDUDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_FuentesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Fuentes", "SELECT Id_Fuente, Num_Fuente, Fuente, Tipo, Modifico FROM Cat_Fuentes")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_FuentesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_FuentesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_FuncionesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Funciones", "SELECT Id_Funcion FROM Cat_Funciones")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_FuncionesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_FuncionesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_GestionesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Gestiones", "SELECT Id_Gestion, Gestion, FechaInicial, FechaFinal, Funciones_Politicas, VisionEstrategica_PA, Programas, Subprogramas, LineasAccion, VisionEstrategica_PDI, Activo FROM Cat_Gestiones")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_GestionesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_GestionesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class cat_indicadoresTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("cat_indicadores", "SELECT id_indicador, descripcion FROM cat_indicadores")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.cat_indicadoresDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.cat_indicadoresDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_LocalidadesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Localidades", "SELECT Id_Region, Id_Municipio, Id_Localidad, Num_Localidad, Localidad, Modifico FROM Cat_Localidades")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_LocalidadesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_LocalidadesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_MedidasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Medidas", "SELECT Id_Medida, Clasificacion, Medida, Modifico FROM Cat_Medidas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_MedidasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_MedidasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_MunicipiosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Municipios", "SELECT Id_Region, Id_Municipio, Num_Municipio, Municipio, Modifico FROM Cat_Municipios")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_MunicipiosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_MunicipiosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_PartidasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Partidas", "SELECT Id_Partida, Num_Partida, Partida, Nivel, Activo, Modifico FROM Cat_Partidas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_PartidasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_PartidasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_Politicas_InstitucionalesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Politicas_Institucionales", "SELECT Id_Funcion, Id_Politica, Num_Politica, Politica, Modifico FROM Cat_Politicas_Institucionales")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_Politicas_InstitucionalesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_Politicas_InstitucionalesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_ProgramasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Programas", "SELECT Id_Programa, Num_Programa, Programa, Id_Funcion, Estatus, Modifico FROM Cat_Programas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_ProgramasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_ProgramasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_ProveedoresTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Proveedores", "SELECT * FROM Cat_Proveedores")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_ProveedoresDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_ProveedoresDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_ProyectosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Proyectos", "SELECT Id_Proyecto, Num_Proyecto, Proyecto, Num_Dependencia, Modifico FROM Cat_Proyectos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_ProyectosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_ProyectosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_RegionesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Regiones", "SELECT Id_Region, Num_Region, Region, Modifico FROM Cat_Regiones")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_RegionesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_RegionesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_SubdependenciasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Subdependencias", "SELECT Id_Dependencia, Id_Subdependencia FROM Cat_Subdependencias")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_SubdependenciasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_SubdependenciasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_SubfuentesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Subfuentes", "SELECT Id_Fuente, Id_Subfuente FROM Cat_Subfuentes")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_SubfuentesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_SubfuentesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_Subfuentes_PartidasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Subfuentes_Partidas", "SELECT Id_Subfuente, Id_Partida, Modifico FROM Cat_Subfuentes_Partidas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_Subfuentes_PartidasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_Subfuentes_PartidasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_SubprogramasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Subprogramas", "SELECT Id_Subprograma, Num_Subprograma, Subprograma, Nivel_Academico, Modifico FROM Cat_Subprogramas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_SubprogramasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_SubprogramasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_SucursalesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Sucursales", "SELECT Id_Sucursal, Sucursal, Representante, RFC, Domicilio, Colonia, Ciudad, Estado, CP, Eslogan, Logo, Direccion_IP, Activo, Modifico FROM Cat_Sucursales")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_SucursalesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_SucursalesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_Tipos_UsuariosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Tipos_Usuarios", "SELECT Id_Tipo_Usuario, Tipo_Usuario, Descripcion, Modifico FROM Cat_Tipos_Usuarios")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_Tipos_UsuariosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_Tipos_UsuariosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Cat_UsuariosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Cat_Usuarios", "SELECT Id_Usuario, Clave_Usuario, Nombre, Paterno, Materno, Iniciales, Tipo_Usuario, Nick, Pass, Id_Dependencia, Fecha_Ingreso, Fecha_Baja, Estatus, Foto, Modifico FROM Cat_Usuarios")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Cat_UsuariosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Cat_UsuariosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ConfiguracionesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Configuraciones", "SELECT Configurar, Valor, Fecha_Cambio, Valor_Anterior, Fecha_Anterior, Modifico FROM Configuraciones")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.ConfiguracionesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.ConfiguracionesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CorreosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Correos", "SELECT Id_Correo FROM Correos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.CorreosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.CorreosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CorreosAsuntosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("CorreosAsuntos", "SELECT Id_Asunto FROM CorreosAsuntos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.CorreosAsuntosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.CorreosAsuntosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class CorreosAsuntos_DetalleTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("CorreosAsuntos_Detalle", "SELECT Id_Correo, Id_Asunto FROM CorreosAsuntos_Detalle")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.CorreosAsuntos_DetalleDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.CorreosAsuntos_DetalleDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class EmpresaTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Empresa", "SELECT * FROM Empresa")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.EmpresaDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.EmpresaDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class ProyectosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos", "SELECT Id_Gestion, Id_Proyecto, Num_Proyecto, Clave_Presupuestal, Proyecto, Responsable, Responsable_Cargo, Responsable_Correo, Corresponsable, Corresponsable_Cargo, Corresponsable_Correo, Modelo_Educativo, Modelo_Gestion, Fecha_Inicial, Fecha_Final, Costo, Id_Subdependencia, Cuerpo_Academico, Lineas_Generacion, Situacion_Actual, Situacion_Esperada, Antecedentes, Objetivo_General, Metodologia, Observaciones, Estatus, Id_Proyecto_Anterior, Identificacion, Alineacion, Justificacion, Tecnica, Presupuestal, Codigo_Presupuestal, Modifico FROM Proyectos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.ProyectosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.ProyectosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_ActividadesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Actividades", "SELECT Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Num_Actividad, Actividad, Medida, Programada, Enero, Febrero, Marzo, Abril, Mayo, Junio, Julio, Agosto, Septiembre, Octubre, Noviembre, Diciembre, Cantidad, Modifico FROM Proyectos_Actividades")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_ActividadesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_ActividadesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_AdjuntosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Adjuntos", "SELECT * FROM Proyectos_Adjuntos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_AdjuntosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_AdjuntosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_BeneficiariosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Beneficiarios", "SELECT Id_Proyecto, Beneficiario, Directos_Hombre, Directos_Mujer, Indirectos_Hombre, Indirectos_Mujer, Modifico FROM Proyectos_Beneficiarios")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_BeneficiariosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_BeneficiariosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_MemoriasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Memorias", "SELECT Id_Proyecto, Id_Partida, Justificacion, Modifico FROM Proyectos_Memorias")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_MemoriasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_MemoriasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_Memorias_DetalleTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Memorias_Detalle", "SELECT Id_Proyecto, Id_Partida, Consecutivo, Descripcion, Unidad, Cantidad, Costo_Unitario, Subtotal, IVA, Costo_Total, Observaciones, Modifico FROM Proyectos_Memorias_Detalle")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_Memorias_DetalleDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_Memorias_DetalleDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_MetasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Metas", "SELECT Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Num_Meta, Meta, Modifico, Id_Indicador1, Id_Indicador2, Id_Indicador3 FROM Proyectos_Metas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_MetasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_MetasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_ObjetivosEspecificosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_ObjetivosEspecificos", "SELECT Id_Proyecto, Id_Objetivo_Especifico, Num_Objetivo_Especifico, Objetivo_Especifico, Id_Programa, Id_Subprograma, Modifico FROM Proyectos_ObjetivosEspecificos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_ObjetivosEspecificosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_ObjetivosEspecificosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_PA_2010TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_PA_2010", "SELECT Id_Proyecto, Id_Gestion, Id_Linea_Estrategica, Tipo, Modifico FROM Proyectos_PA_2010")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_PA_2010DataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_PA_2010DataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_PartidasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Partidas", "SELECT Id_Proyecto, Id_Objetivo_Especifico, Id_Meta, Id_Actividad, Id_Partida, Id_Subfuente, Enero, Febrero, Marzo, Abril, Mayo, Junio, Julio, Agosto, Septiembre, Octubre, Noviembre, Diciembre, Costo, Modifico FROM Proyectos_Partidas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_PartidasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_PartidasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_PDI_2018_ObjetivosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_PDI_2018_Objetivos", "SELECT Id_Proyecto, Id_Objetivo, Id_Reto, Modifico FROM Proyectos_PDI_2018_Objetivos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_PDI_2018_ObjetivosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_PDI_2018_ObjetivosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_PDI_2018_PoliticasTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_PDI_2018_Politicas", "SELECT Id_Proyecto, Id_Politica, Modifico FROM Proyectos_PDI_2018_Politicas")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_PDI_2018_PoliticasDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_PDI_2018_PoliticasDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_RegionesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Regiones", "SELECT Id_Proyecto, Region, Municipio, Localidad, Modifico FROM Proyectos_Regiones")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_RegionesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_RegionesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Proyectos_SubfuentesTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Proyectos_Subfuentes", "SELECT Id_Proyecto, Id_Subfuente, Aportacion, Modifico FROM Proyectos_Subfuentes")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Proyectos_SubfuentesDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Proyectos_SubfuentesDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class sysdiagramsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("sysdiagrams", "SELECT name, principal_id, diagram_id, version, definition FROM sysdiagrams")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.sysdiagramsDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.sysdiagramsDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Vision_Estrategica_PATableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Vision_Estrategica_PA", "SELECT Id_Funcion FROM Vision_Estrategica_PA")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Vision_Estrategica_PADataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Vision_Estrategica_PADataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Vision_Estrategica_PA_LineaTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Vision_Estrategica_PA_Linea", "SELECT Id_Gestion, Id_Programa, Id_Subprograma, Id_Linea_Estrategica, Linea_Estrategica, Id_Funcion, Modifico FROM Vision_Estrategica_PA_Linea")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Vision_Estrategica_PA_LineaDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Vision_Estrategica_PA_LineaDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Vision_Estrategica_PA_RetoTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Vision_Estrategica_PA_Reto", "SELECT Id_Gestion, Id_Programa, Id_Subprograma, Id_Reto, Reto, Id_Funcion, Modifico FROM Vision_Estrategica_PA_Reto")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Vision_Estrategica_PA_RetoDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Vision_Estrategica_PA_RetoDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Vision_Estrategica_PA_SubprogramaTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Vision_Estrategica_PA_Subprograma", "SELECT Id_Gestion, Id_Programa, Id_Subprograma, Subprograma, Reto, Objetivo_Especifico, Modifico FROM Vision_Estrategica_PA_Subprograma")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Vision_Estrategica_PA_SubprogramaDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Vision_Estrategica_PA_SubprogramaDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Vision_Estrategica_PDITableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Vision_Estrategica_PDI", "SELECT Id_Atributo, Num_Atributo, Atributo, Modifico FROM Vision_Estrategica_PDI")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Vision_Estrategica_PDIDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Vision_Estrategica_PDIDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Vision_Estrategica_PDI_ObjetivosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Vision_Estrategica_PDI_Objetivos", "SELECT Id_Atributo, Id_Objetivo, Num_Objetivo, Objetivo, Modifico FROM Vision_Estrategica_PDI_Objetivos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Vision_Estrategica_PDI_ObjetivosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Vision_Estrategica_PDI_ObjetivosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class Vision_Estrategica_PDI_RetosTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("Vision_Estrategica_PDI_Retos", "SELECT Id_Atributo, Id_Reto, Num_Reto, Reto, Modifico FROM Vision_Estrategica_PDI_Retos")
        End Sub

        Public Overloads Function Fill(ByVal dataTable As poa_telrelin.Vision_Estrategica_PDI_RetosDataTable) As Integer
            Return Me.FillTable(dataTable)
        End Function

        Public Overloads Function Update(ByVal dataTable As poa_telrelin.Vision_Estrategica_PDI_RetosDataTable) As Integer
            Return Me.UpdateTable(dataTable)
        End Function
    End Class

    Partial Public Class TableAdapterManager

        Private _updateOrder As UpdateOrderOption

        Private _backupDataSetBeforeUpdate As Boolean

        Private _connection As Global.System.Data.IDbConnection

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property AyudaTableAdapter() As AyudaTableAdapter
            Get
                Return Me._ayudaTableAdapter
            End Get
            Set
                Me._ayudaTableAdapter = value
            End Set
        End Property

        Public Property Cat_BeneficiariosTableAdapter() As Cat_BeneficiariosTableAdapter
            Get
                Return Me._cat_BeneficiariosTableAdapter
            End Get
            Set
                Me._cat_BeneficiariosTableAdapter = value
            End Set
        End Property

        Public Property Cat_CapitulosTableAdapter() As Cat_CapitulosTableAdapter
            Get
                Return Me._cat_CapitulosTableAdapter
            End Get
            Set
                Me._cat_CapitulosTableAdapter = value
            End Set
        End Property

        Public Property Cat_ColoniasTableAdapter() As Cat_ColoniasTableAdapter
            Get
                Return Me._cat_ColoniasTableAdapter
            End Get
            Set
                Me._cat_ColoniasTableAdapter = value
            End Set
        End Property

        Public Property Cat_DependenciasTableAdapter() As Cat_DependenciasTableAdapter
            Get
                Return Me._cat_DependenciasTableAdapter
            End Get
            Set
                Me._cat_DependenciasTableAdapter = value
            End Set
        End Property

        Public Property Cat_Dependencias_FuncionesTableAdapter() As Cat_Dependencias_FuncionesTableAdapter
            Get
                Return Me._cat_Dependencias_FuncionesTableAdapter
            End Get
            Set
                Me._cat_Dependencias_FuncionesTableAdapter = value
            End Set
        End Property

        Public Property Cat_Dependencias_SubprogramasTableAdapter() As Cat_Dependencias_SubprogramasTableAdapter
            Get
                Return Me._cat_Dependencias_SubprogramasTableAdapter
            End Get
            Set
                Me._cat_Dependencias_SubprogramasTableAdapter = value
            End Set
        End Property

        Public Property Cat_DES_EDUTableAdapter() As Cat_DES_EDUTableAdapter
            Get
                Return Me._cat_DES_EDUTableAdapter
            End Get
            Set
                Me._cat_DES_EDUTableAdapter = value
            End Set
        End Property

        Public Property Cat_FuentesTableAdapter() As Cat_FuentesTableAdapter
            Get
                Return Me._cat_FuentesTableAdapter
            End Get
            Set
                Me._cat_FuentesTableAdapter = value
            End Set
        End Property

        Public Property Cat_FuncionesTableAdapter() As Cat_FuncionesTableAdapter
            Get
                Return Me._cat_FuncionesTableAdapter
            End Get
            Set
                Me._cat_FuncionesTableAdapter = value
            End Set
        End Property

        Public Property Cat_GestionesTableAdapter() As Cat_GestionesTableAdapter
            Get
                Return Me._cat_GestionesTableAdapter
            End Get
            Set
                Me._cat_GestionesTableAdapter = value
            End Set
        End Property

        Public Property cat_indicadoresTableAdapter() As cat_indicadoresTableAdapter
            Get
                Return Me._cat_indicadoresTableAdapter
            End Get
            Set
                Me._cat_indicadoresTableAdapter = value
            End Set
        End Property

        Public Property Cat_LocalidadesTableAdapter() As Cat_LocalidadesTableAdapter
            Get
                Return Me._cat_LocalidadesTableAdapter
            End Get
            Set
                Me._cat_LocalidadesTableAdapter = value
            End Set
        End Property

        Public Property Cat_MedidasTableAdapter() As Cat_MedidasTableAdapter
            Get
                Return Me._cat_MedidasTableAdapter
            End Get
            Set
                Me._cat_MedidasTableAdapter = value
            End Set
        End Property

        Public Property Cat_MunicipiosTableAdapter() As Cat_MunicipiosTableAdapter
            Get
                Return Me._cat_MunicipiosTableAdapter
            End Get
            Set
                Me._cat_MunicipiosTableAdapter = value
            End Set
        End Property

        Public Property Cat_PartidasTableAdapter() As Cat_PartidasTableAdapter
            Get
                Return Me._cat_PartidasTableAdapter
            End Get
            Set
                Me._cat_PartidasTableAdapter = value
            End Set
        End Property

        Public Property Cat_Politicas_InstitucionalesTableAdapter() As Cat_Politicas_InstitucionalesTableAdapter
            Get
                Return Me._cat_Politicas_InstitucionalesTableAdapter
            End Get
            Set
                Me._cat_Politicas_InstitucionalesTableAdapter = value
            End Set
        End Property

        Public Property Cat_ProgramasTableAdapter() As Cat_ProgramasTableAdapter
            Get
                Return Me._cat_ProgramasTableAdapter
            End Get
            Set
                Me._cat_ProgramasTableAdapter = value
            End Set
        End Property

        Public Property Cat_ProveedoresTableAdapter() As Cat_ProveedoresTableAdapter
            Get
                Return Me._cat_ProveedoresTableAdapter
            End Get
            Set
                Me._cat_ProveedoresTableAdapter = value
            End Set
        End Property

        Public Property Cat_ProyectosTableAdapter() As Cat_ProyectosTableAdapter
            Get
                Return Me._cat_ProyectosTableAdapter
            End Get
            Set
                Me._cat_ProyectosTableAdapter = value
            End Set
        End Property

        Public Property Cat_RegionesTableAdapter() As Cat_RegionesTableAdapter
            Get
                Return Me._cat_RegionesTableAdapter
            End Get
            Set
                Me._cat_RegionesTableAdapter = value
            End Set
        End Property

        Public Property Cat_SubdependenciasTableAdapter() As Cat_SubdependenciasTableAdapter
            Get
                Return Me._cat_SubdependenciasTableAdapter
            End Get
            Set
                Me._cat_SubdependenciasTableAdapter = value
            End Set
        End Property

        Public Property Cat_SubfuentesTableAdapter() As Cat_SubfuentesTableAdapter
            Get
                Return Me._cat_SubfuentesTableAdapter
            End Get
            Set
                Me._cat_SubfuentesTableAdapter = value
            End Set
        End Property

        Public Property Cat_Subfuentes_PartidasTableAdapter() As Cat_Subfuentes_PartidasTableAdapter
            Get
                Return Me._cat_Subfuentes_PartidasTableAdapter
            End Get
            Set
                Me._cat_Subfuentes_PartidasTableAdapter = value
            End Set
        End Property

        Public Property Cat_SubprogramasTableAdapter() As Cat_SubprogramasTableAdapter
            Get
                Return Me._cat_SubprogramasTableAdapter
            End Get
            Set
                Me._cat_SubprogramasTableAdapter = value
            End Set
        End Property

        Public Property Cat_SucursalesTableAdapter() As Cat_SucursalesTableAdapter
            Get
                Return Me._cat_SucursalesTableAdapter
            End Get
            Set
                Me._cat_SucursalesTableAdapter = value
            End Set
        End Property

        Public Property Cat_Tipos_UsuariosTableAdapter() As Cat_Tipos_UsuariosTableAdapter
            Get
                Return Me._cat_Tipos_UsuariosTableAdapter
            End Get
            Set
                Me._cat_Tipos_UsuariosTableAdapter = value
            End Set
        End Property

        Public Property Cat_UsuariosTableAdapter() As Cat_UsuariosTableAdapter
            Get
                Return Me._cat_UsuariosTableAdapter
            End Get
            Set
                Me._cat_UsuariosTableAdapter = value
            End Set
        End Property

        Public Property ConfiguracionesTableAdapter() As ConfiguracionesTableAdapter
            Get
                Return Me._configuracionesTableAdapter
            End Get
            Set
                Me._configuracionesTableAdapter = value
            End Set
        End Property

        Public Property CorreosTableAdapter() As CorreosTableAdapter
            Get
                Return Me._correosTableAdapter
            End Get
            Set
                Me._correosTableAdapter = value
            End Set
        End Property

        Public Property CorreosAsuntosTableAdapter() As CorreosAsuntosTableAdapter
            Get
                Return Me._correosAsuntosTableAdapter
            End Get
            Set
                Me._correosAsuntosTableAdapter = value
            End Set
        End Property

        Public Property CorreosAsuntos_DetalleTableAdapter() As CorreosAsuntos_DetalleTableAdapter
            Get
                Return Me._correosAsuntos_DetalleTableAdapter
            End Get
            Set
                Me._correosAsuntos_DetalleTableAdapter = value
            End Set
        End Property

        Public Property EmpresaTableAdapter() As EmpresaTableAdapter
            Get
                Return Me._empresaTableAdapter
            End Get
            Set
                Me._empresaTableAdapter = value
            End Set
        End Property

        Public Property ProyectosTableAdapter() As ProyectosTableAdapter
            Get
                Return Me._proyectosTableAdapter
            End Get
            Set
                Me._proyectosTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_ActividadesTableAdapter() As Proyectos_ActividadesTableAdapter
            Get
                Return Me._proyectos_ActividadesTableAdapter
            End Get
            Set
                Me._proyectos_ActividadesTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_AdjuntosTableAdapter() As Proyectos_AdjuntosTableAdapter
            Get
                Return Me._proyectos_AdjuntosTableAdapter
            End Get
            Set
                Me._proyectos_AdjuntosTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_BeneficiariosTableAdapter() As Proyectos_BeneficiariosTableAdapter
            Get
                Return Me._proyectos_BeneficiariosTableAdapter
            End Get
            Set
                Me._proyectos_BeneficiariosTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_MemoriasTableAdapter() As Proyectos_MemoriasTableAdapter
            Get
                Return Me._proyectos_MemoriasTableAdapter
            End Get
            Set
                Me._proyectos_MemoriasTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_Memorias_DetalleTableAdapter() As Proyectos_Memorias_DetalleTableAdapter
            Get
                Return Me._proyectos_Memorias_DetalleTableAdapter
            End Get
            Set
                Me._proyectos_Memorias_DetalleTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_MetasTableAdapter() As Proyectos_MetasTableAdapter
            Get
                Return Me._proyectos_MetasTableAdapter
            End Get
            Set
                Me._proyectos_MetasTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_ObjetivosEspecificosTableAdapter() As Proyectos_ObjetivosEspecificosTableAdapter
            Get
                Return Me._proyectos_ObjetivosEspecificosTableAdapter
            End Get
            Set
                Me._proyectos_ObjetivosEspecificosTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_PA_2010TableAdapter() As Proyectos_PA_2010TableAdapter
            Get
                Return Me._proyectos_PA_2010TableAdapter
            End Get
            Set
                Me._proyectos_PA_2010TableAdapter = value
            End Set
        End Property

        Public Property Proyectos_PartidasTableAdapter() As Proyectos_PartidasTableAdapter
            Get
                Return Me._proyectos_PartidasTableAdapter
            End Get
            Set
                Me._proyectos_PartidasTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_PDI_2018_ObjetivosTableAdapter() As Proyectos_PDI_2018_ObjetivosTableAdapter
            Get
                Return Me._proyectos_PDI_2018_ObjetivosTableAdapter
            End Get
            Set
                Me._proyectos_PDI_2018_ObjetivosTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_PDI_2018_PoliticasTableAdapter() As Proyectos_PDI_2018_PoliticasTableAdapter
            Get
                Return Me._proyectos_PDI_2018_PoliticasTableAdapter
            End Get
            Set
                Me._proyectos_PDI_2018_PoliticasTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_RegionesTableAdapter() As Proyectos_RegionesTableAdapter
            Get
                Return Me._proyectos_RegionesTableAdapter
            End Get
            Set
                Me._proyectos_RegionesTableAdapter = value
            End Set
        End Property

        Public Property Proyectos_SubfuentesTableAdapter() As Proyectos_SubfuentesTableAdapter
            Get
                Return Me._proyectos_SubfuentesTableAdapter
            End Get
            Set
                Me._proyectos_SubfuentesTableAdapter = value
            End Set
        End Property

        Public Property sysdiagramsTableAdapter() As sysdiagramsTableAdapter
            Get
                Return Me._sysdiagramsTableAdapter
            End Get
            Set
                Me._sysdiagramsTableAdapter = value
            End Set
        End Property

        Public Property Vision_Estrategica_PATableAdapter() As Vision_Estrategica_PATableAdapter
            Get
                Return Me._vision_Estrategica_PATableAdapter
            End Get
            Set
                Me._vision_Estrategica_PATableAdapter = value
            End Set
        End Property

        Public Property Vision_Estrategica_PA_LineaTableAdapter() As Vision_Estrategica_PA_LineaTableAdapter
            Get
                Return Me._vision_Estrategica_PA_LineaTableAdapter
            End Get
            Set
                Me._vision_Estrategica_PA_LineaTableAdapter = value
            End Set
        End Property

        Public Property Vision_Estrategica_PA_RetoTableAdapter() As Vision_Estrategica_PA_RetoTableAdapter
            Get
                Return Me._vision_Estrategica_PA_RetoTableAdapter
            End Get
            Set
                Me._vision_Estrategica_PA_RetoTableAdapter = value
            End Set
        End Property

        Public Property Vision_Estrategica_PA_SubprogramaTableAdapter() As Vision_Estrategica_PA_SubprogramaTableAdapter
            Get
                Return Me._vision_Estrategica_PA_SubprogramaTableAdapter
            End Get
            Set
                Me._vision_Estrategica_PA_SubprogramaTableAdapter = value
            End Set
        End Property

        Public Property Vision_Estrategica_PDITableAdapter() As Vision_Estrategica_PDITableAdapter
            Get
                Return Me._vision_Estrategica_PDITableAdapter
            End Get
            Set
                Me._vision_Estrategica_PDITableAdapter = value
            End Set
        End Property

        Public Property Vision_Estrategica_PDI_ObjetivosTableAdapter() As Vision_Estrategica_PDI_ObjetivosTableAdapter
            Get
                Return Me._vision_Estrategica_PDI_ObjetivosTableAdapter
            End Get
            Set
                Me._vision_Estrategica_PDI_ObjetivosTableAdapter = value
            End Set
        End Property

        Public Property Vision_Estrategica_PDI_RetosTableAdapter() As Vision_Estrategica_PDI_RetosTableAdapter
            Get
                Return Me._vision_Estrategica_PDI_RetosTableAdapter
            End Get
            Set
                Me._vision_Estrategica_PDI_RetosTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._ayudaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ayudaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ayudaTableAdapter.Connection
                End If
                If ((Not (Me._cat_BeneficiariosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_BeneficiariosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_BeneficiariosTableAdapter.Connection
                End If
                If ((Not (Me._cat_CapitulosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_CapitulosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_CapitulosTableAdapter.Connection
                End If
                If ((Not (Me._cat_ColoniasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_ColoniasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_ColoniasTableAdapter.Connection
                End If
                If ((Not (Me._cat_DependenciasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_DependenciasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_DependenciasTableAdapter.Connection
                End If
                If ((Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_Dependencias_FuncionesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_Dependencias_FuncionesTableAdapter.Connection
                End If
                If ((Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_Dependencias_SubprogramasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_Dependencias_SubprogramasTableAdapter.Connection
                End If
                If ((Not (Me._cat_DES_EDUTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_DES_EDUTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_DES_EDUTableAdapter.Connection
                End If
                If ((Not (Me._cat_FuentesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_FuentesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_FuentesTableAdapter.Connection
                End If
                If ((Not (Me._cat_FuncionesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_FuncionesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_FuncionesTableAdapter.Connection
                End If
                If ((Not (Me._cat_GestionesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_GestionesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_GestionesTableAdapter.Connection
                End If
                If ((Not (Me._cat_indicadoresTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_indicadoresTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_indicadoresTableAdapter.Connection
                End If
                If ((Not (Me._cat_LocalidadesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_LocalidadesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_LocalidadesTableAdapter.Connection
                End If
                If ((Not (Me._cat_MedidasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_MedidasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_MedidasTableAdapter.Connection
                End If
                If ((Not (Me._cat_MunicipiosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_MunicipiosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_MunicipiosTableAdapter.Connection
                End If
                If ((Not (Me._cat_PartidasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_PartidasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_PartidasTableAdapter.Connection
                End If
                If ((Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_Politicas_InstitucionalesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_Politicas_InstitucionalesTableAdapter.Connection
                End If
                If ((Not (Me._cat_ProgramasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_ProgramasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_ProgramasTableAdapter.Connection
                End If
                If ((Not (Me._cat_ProveedoresTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_ProveedoresTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_ProveedoresTableAdapter.Connection
                End If
                If ((Not (Me._cat_ProyectosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_ProyectosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_ProyectosTableAdapter.Connection
                End If
                If ((Not (Me._cat_RegionesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_RegionesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_RegionesTableAdapter.Connection
                End If
                If ((Not (Me._cat_SubdependenciasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_SubdependenciasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_SubdependenciasTableAdapter.Connection
                End If
                If ((Not (Me._cat_SubfuentesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_SubfuentesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_SubfuentesTableAdapter.Connection
                End If
                If ((Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_Subfuentes_PartidasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_Subfuentes_PartidasTableAdapter.Connection
                End If
                If ((Not (Me._cat_SubprogramasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_SubprogramasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_SubprogramasTableAdapter.Connection
                End If
                If ((Not (Me._cat_SucursalesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_SucursalesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_SucursalesTableAdapter.Connection
                End If
                If ((Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_Tipos_UsuariosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_Tipos_UsuariosTableAdapter.Connection
                End If
                If ((Not (Me._cat_UsuariosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cat_UsuariosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cat_UsuariosTableAdapter.Connection
                End If
                If ((Not (Me._configuracionesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._configuracionesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._configuracionesTableAdapter.Connection
                End If
                If ((Not (Me._correosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._correosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._correosTableAdapter.Connection
                End If
                If ((Not (Me._correosAsuntosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._correosAsuntosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._correosAsuntosTableAdapter.Connection
                End If
                If ((Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._correosAsuntos_DetalleTableAdapter.Connection) Is Nothing)) Then
                    Return Me._correosAsuntos_DetalleTableAdapter.Connection
                End If
                If ((Not (Me._empresaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._empresaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._empresaTableAdapter.Connection
                End If
                If ((Not (Me._proyectosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectosTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_ActividadesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_ActividadesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_ActividadesTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_AdjuntosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_AdjuntosTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_BeneficiariosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_BeneficiariosTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_MemoriasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_MemoriasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_MemoriasTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_Memorias_DetalleTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_Memorias_DetalleTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_MetasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_MetasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_MetasTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_ObjetivosEspecificosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_ObjetivosEspecificosTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_PA_2010TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_PA_2010TableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_PA_2010TableAdapter.Connection
                End If
                If ((Not (Me._proyectos_PartidasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_PartidasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_PartidasTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_PDI_2018_ObjetivosTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_PDI_2018_PoliticasTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_PDI_2018_PoliticasTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_RegionesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_RegionesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_RegionesTableAdapter.Connection
                End If
                If ((Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._proyectos_SubfuentesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._proyectos_SubfuentesTableAdapter.Connection
                End If
                If ((Not (Me._sysdiagramsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sysdiagramsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sysdiagramsTableAdapter.Connection
                End If
                If ((Not (Me._vision_Estrategica_PATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vision_Estrategica_PATableAdapter.Connection) Is Nothing)) Then
                    Return Me._vision_Estrategica_PATableAdapter.Connection
                End If
                If ((Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vision_Estrategica_PA_LineaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vision_Estrategica_PA_LineaTableAdapter.Connection
                End If
                If ((Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vision_Estrategica_PA_RetoTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vision_Estrategica_PA_RetoTableAdapter.Connection
                End If
                If ((Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vision_Estrategica_PA_SubprogramaTableAdapter.Connection
                End If
                If ((Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vision_Estrategica_PDITableAdapter.Connection) Is Nothing)) Then
                    Return Me._vision_Estrategica_PDITableAdapter.Connection
                End If
                If ((Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Connection
                End If
                If ((Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vision_Estrategica_PDI_RetosTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vision_Estrategica_PDI_RetosTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property

        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        Private Function UpdateUpdatedRows(ByVal dataSet As poa_telrelin, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._cat_DES_EDUTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_DES_EDU.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_DES_EDUTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_DependenciasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_DependenciasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_UsuariosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Usuarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_UsuariosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_FuncionesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Funciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_FuncionesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_SubdependenciasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Subdependencias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_SubdependenciasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_ProgramasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Programas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_ProgramasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_SubprogramasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Subprogramas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_SubprogramasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_ObjetivosEspecificos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_ObjetivosEspecificosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_FuentesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Fuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_FuentesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_RegionesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Regiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_RegionesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDITableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_MetasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Metas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_MetasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_ActividadesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Actividades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_ActividadesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._correosAsuntosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CorreosAsuntos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._correosAsuntosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI_Retos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDI_RetosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI_Objetivos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._correosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Correos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._correosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_SubfuentesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Subfuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_SubfuentesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_MunicipiosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Municipios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_MunicipiosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Politicas_Institucionales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_Politicas_InstitucionalesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._configuracionesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Configuraciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._configuracionesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CorreosAsuntos_Detalle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._correosAsuntos_DetalleTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._empresaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Empresa.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._empresaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Subfuentes_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_Subfuentes_PartidasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_SucursalesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Sucursales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_SucursalesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Tipos_Usuarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_Tipos_UsuariosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Memorias_Detalle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_Memorias_DetalleTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_PA_2010TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PA_2010.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_PA_2010TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_PartidasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_PartidasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Adjuntos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_AdjuntosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Beneficiarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_BeneficiariosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_MemoriasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Memorias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_MemoriasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_ProyectosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Proyectos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_ProyectosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_ColoniasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Colonias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_ColoniasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias_Funciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_Dependencias_FuncionesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias_Subprogramas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_Dependencias_SubprogramasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ayudaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Ayuda.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ayudaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_BeneficiariosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Beneficiarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_BeneficiariosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_CapitulosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Capitulos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_CapitulosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_MedidasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Medidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_MedidasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_PartidasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_PartidasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_ProveedoresTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Proveedores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_ProveedoresTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_GestionesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Gestiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_GestionesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_indicadoresTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.cat_indicadores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_indicadoresTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._cat_LocalidadesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Cat_Localidades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._cat_LocalidadesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PDI_2018_Objetivos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_PDI_2018_ObjetivosTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sysdiagramsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.sysdiagrams.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sysdiagramsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PATableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PATableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Linea.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_LineaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PDI_2018_Politicas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_PDI_2018_PoliticasTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_RegionesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Regiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_RegionesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Subfuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._proyectos_SubfuentesTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Reto.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_RetoTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Subprograma.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_SubprogramaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function

        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        Private Function UpdateDeletedRows(ByVal dataSet As poa_telrelin, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._vision_Estrategica_PA_SubprogramaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Subprograma.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_SubprogramaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_RetoTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Reto.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_RetoTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_SubfuentesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Subfuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_SubfuentesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_RegionesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Regiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_RegionesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_PDI_2018_PoliticasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PDI_2018_Politicas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_PDI_2018_PoliticasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PA_LineaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA_Linea.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PA_LineaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PATableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PATableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._sysdiagramsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.sysdiagrams.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sysdiagramsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_PDI_2018_ObjetivosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PDI_2018_Objetivos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_PDI_2018_ObjetivosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_LocalidadesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Localidades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_LocalidadesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_indicadoresTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.cat_indicadores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_indicadoresTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_GestionesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Gestiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_GestionesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_ProveedoresTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Proveedores.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_ProveedoresTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_PartidasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_PartidasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_MedidasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Medidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_MedidasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_CapitulosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Capitulos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_CapitulosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_BeneficiariosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Beneficiarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_BeneficiariosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ayudaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Ayuda.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ayudaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_Dependencias_SubprogramasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias_Subprogramas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_Dependencias_SubprogramasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_Dependencias_FuncionesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias_Funciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_Dependencias_FuncionesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_ColoniasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Colonias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_ColoniasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_ProyectosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Proyectos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_ProyectosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_MemoriasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Memorias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_MemoriasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_BeneficiariosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Beneficiarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_BeneficiariosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_AdjuntosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Adjuntos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_AdjuntosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_PartidasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_PartidasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_PA_2010TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_PA_2010.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_PA_2010TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_Memorias_DetalleTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Memorias_Detalle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_Memorias_DetalleTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_Tipos_UsuariosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Tipos_Usuarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_Tipos_UsuariosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_SucursalesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Sucursales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_SucursalesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_Subfuentes_PartidasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Subfuentes_Partidas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_Subfuentes_PartidasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._empresaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Empresa.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._empresaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._correosAsuntos_DetalleTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CorreosAsuntos_Detalle.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._correosAsuntos_DetalleTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._configuracionesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Configuraciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._configuracionesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_Politicas_InstitucionalesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Politicas_Institucionales.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_Politicas_InstitucionalesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_MunicipiosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Municipios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_MunicipiosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_SubfuentesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Subfuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_SubfuentesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._correosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Correos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._correosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDI_ObjetivosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI_Objetivos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDI_ObjetivosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDI_RetosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI_Retos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDI_RetosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._correosAsuntosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CorreosAsuntos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._correosAsuntosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_ActividadesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Actividades.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_ActividadesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_MetasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_Metas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_MetasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vision_Estrategica_PDITableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vision_Estrategica_PDI.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vision_Estrategica_PDITableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_RegionesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Regiones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_RegionesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_FuentesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Fuentes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_FuentesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectos_ObjetivosEspecificosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos_ObjetivosEspecificos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectos_ObjetivosEspecificosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_SubprogramasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Subprogramas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_SubprogramasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_ProgramasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Programas.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_ProgramasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._proyectosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Proyectos.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._proyectosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_SubdependenciasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Subdependencias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_SubdependenciasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_FuncionesTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Funciones.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_FuncionesTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_UsuariosTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Usuarios.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_UsuariosTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_DependenciasTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_Dependencias.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_DependenciasTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._cat_DES_EDUTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Cat_DES_EDU.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._cat_DES_EDUTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function

        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function

        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class

End Namespace
