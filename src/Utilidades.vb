Imports tsl5.Datos
Imports System.Data.OleDb
Imports tsl5.Texto
Imports tsl5.Funciones
Imports tsl5.tslDirectoryServices
Imports Renci.SshNet

Partial Public Class Utilidades



    Public Shared Usuario As String

    ''' <summary>
    ''' Entity names skipped in processing; one shared array for every caller.
    ''' </summary>
    Friend Shared EntidadesExcluidas() As String = {"conexiones", "logs"}

    Public Shared Property dsc As New DatosSesionCliente

    ''' <summary>
    ''' Stays Nothing until a session is assigned.
    ''' </summary>
    Public Shared Sesion As CONEXIONES = Nothing

    Public Shared idConexion As Integer 'conexion activa para el usuario en la sesion

End Class
