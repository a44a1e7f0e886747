Imports NorveLor
Imports NorveLor.Utilerias
Imports NorveLor.Procedimientos
Imports NorveLor.Calendario

Module mdl
#Region "Conexion"
    ''' <summary>
    ''' A single connection shared by every form. Reconnecting from the main window replaces this
    ''' instance for all of them.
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
    ''' Declared as String, so the integer 1 is stored as the text "1".
    ''' </summary>
    Public _POA_VisionEstrategica_PA_Id_Gestion As String = 1
    Public _POA_VisionEstrategica_PA As String = "2010-2014"
    Public _POA_VisionEstrategica_PA_Programas As String = "PROGRAMAS"
    Public _POA_VisionEstrategica_PA_SubProgramas As String = "SUBPROGRAMAS"
    Public _POA_VisionEstrategica_PA_LineasAccion As String = "LINEAS DE ACCIÓN ESTRATÉGICAS"

    Public _POA_VisionEstrategica_PDI As String = "2018"
#End Region

End Module
