' Holds the program-wide state shared by every form: the SQL connection and transaction, the
' system identity strings, the logged-in user, company and branch records, the server and database
' names, and fixed labels for the POA screens. All members are Public module fields, so any form
' reads and replaces them directly. For example, mdiPrincipal reopens _Conexion and writes
' _Usuario.Id_Sucursal.
Imports NorveLor
Imports NorveLor.Utilerias
Imports NorveLor.Procedimientos
Imports NorveLor.Calendario

Module mdl
#Region "Conexion"
    ''' <summary>
    ''' There is one shared connection. Handlers test its State and may replace the object, so code
    ''' should read _Conexion at the point of use rather than keep its own reference.
    ''' </summary>
    Public _Conexion As SqlClient.SqlConnection
    Public _Transaccion As SqlClient.SqlTransaction
#End Region

#Region "Sistema"
    Public _Version As String = "5.5.15"
    Public _LinkerOcx As String = "12.03"
    Public _NorveLor As String = "12.04.13"
    Public _Sistema As String = "SUAPOA"
    Public _Sistema_Titulo As String = "ADMINISTRACION DEL PROGRAMA OPERATIVO ANUAL"
#End Region

#Region "Datos Generales de la Aplicacion"
    ''' <summary>
    ''' These are structures, so assigning one to a local makes a copy. A change is seen by other
    ''' forms only when it is written through the mdl field itself.
    ''' </summary>
    Public _Usuario As strucUsuario = Nothing
    Public _Empresa As strucEmpresa = Nothing
    Public _Sucursal As strucSucursales = Nothing
    Public _Servidor As String = ""
    Public _Base_Datos As String = ""

    Public _Base_Datos_Password As String = ""
    Public _Acceso_Ok As Boolean = False

    'Aplicar configuracion a formularios
    Public _Config_Formularios As Boolean = True

    '(*** Agregar Impresora Ticketera ***)
    Public _Impresora_Ticketera As String = ""
    Public _Impresora_Ticketera_7cm As Boolean = True

    'Varible global para rutinas con la longitud máxima de un archivo
    Public _Archivo_Size As Integer = 1024 '1024KB  -> 1MB
#End Region

#Region "POA"
    Public _POA_Funciones_Politicas As String = "PDI 2018"

    ''' <summary>
    ''' Declared as String but initialised with the integer 1, which VB converts to the text "1".
    ''' </summary>
    Public _POA_VisionEstrategica_PA_Id_Gestion As String = 1
    Public _POA_VisionEstrategica_PA As String = "2010-2014"
    Public _POA_VisionEstrategica_PA_Programas As String = "PROGRAMAS"
    Public _POA_VisionEstrategica_PA_SubProgramas As String = "SUBPROGRAMAS"
    Public _POA_VisionEstrategica_PA_LineasAccion As String = "LINEAS DE ACCIÓN ESTRATÉGICAS"

    Public _POA_VisionEstrategica_PDI As String = "2018"
#End Region

#Region "Estructuras"
    ''' <summary>
    ''' Usuario que accedio al sistema (frmAcceso). Id_Sucursal guarda la dependencia del usuario; "0" = todas.
    ''' </summary>
    Public Structure strucUsuario
        Dim Id_Usuario As String
        Dim Nick As String
        Dim Nombre As String
        ''' <summary>
        ''' mnuCambiar_Dependencia_Click allows a dependency change only when this value equals
        ''' ADMINISTRADOR.
        ''' </summary>
        Dim Tipo_Usuario As String
        Dim Password As String
        ''' <summary>
        ''' Written by mnuCambiar_Dependencia_Click when an administrator confirms a choice in the
        ''' dependency picker.
        ''' </summary>
        Dim Id_Sucursal As String
    End Structure

    ''' <summary>
    ''' Datos de la Empresa (procedimiento _Empresa).
    ''' </summary>
    Public Structure strucEmpresa
        Dim Representante As String
        Dim Nombre_Comercial As String
        Dim Nombre_Fiscal As String
        Dim RFC As String
        Dim Domicilio As String
        Dim Colonia As String
        Dim Ciudad As String
        Dim Estado As String
        Dim CP As String
        Dim Eslogan As String
        Dim Direccion_IP As String
        Dim Fecha_Instalacion As Date
        Dim Licencia As String
        Dim Fecha_Caducidad As Date
    End Structure

    ''' <summary>
    ''' Sucursal actual (procedimiento _Cat_Sucursales_Actual).
    ''' </summary>
    Public Structure strucSucursales
        Dim Id_Sucursal As String
        Dim Sucursal As String
        Dim Representante As String
        Dim RFC As String
        Dim Domicilio As String
        Dim Colonia As String
        Dim Ciudad As String
        Dim Estado As String
        Dim CP As String
        Dim Eslogan As String
        ''' <summary>
        ''' Image is a reference type, so copies of a strucSucursales value share the same Image
        ''' object.
        ''' </summary>
        Dim Logo As Image
        Dim Direccion_IP As String
        Dim Activo As Boolean
    End Structure
#End Region

End Module
