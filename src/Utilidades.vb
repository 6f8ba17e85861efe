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

    ''' <summary>
    ''' Whether the payroll slip has its file: a FICHEROS row stands under its IDFICHERONOMINA. It
    ''' asks the database through a context of its own, so the slip need not be attached.
    ''' </summary>
    Public Shared Function CompruebaFicheroNomina(cabecera As NOMINATRABAJADORCABECERA) As Boolean
        If Not cabecera.IDFICHERONOMINA.HasValue Then Return False
        Using bd As New parlamentoEntities
            Return bd.FICHEROS.Any(Function(x) x.IDFICHERO = cabecera.IDFICHERONOMINA.Value)
        End Using
    End Function

    ''' <summary>
    ''' Stores the activity record as a REGISTRODEACTIVIDADREST row through bd and saves it. The
    ''' user is taken from JWT when Usuario is not set, as the error logs here fill only JWT.
    ''' </summary>
    Public Shared Sub AñadeLogRest(bd As parlamentoEntities, log As RegistroActividadRest)
        Dim registro As New REGISTRODEACTIVIDADREST
        registro.FECHAHORA = log.FechaHora
        registro.OPERACIONINVOCADA = log.OperacionInvocada
        registro.USUARIO = If(log.Usuario, log.JWT)
        registro.PARAMETROSCONSULTA = log.ParametrosConsulta
        registro.RESPUESTA = log.Respuesta
        registro.ERRORES = log.Errores
        bd.AddToREGISTRODEACTIVIDADREST(registro)
        bd.SaveChanges()
    End Sub

End Class
