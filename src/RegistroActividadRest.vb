''' <summary>
''' Records one logged call with its user, timestamp, operation, parameters, response, errors and
''' JWT value. Serializable allows runtime serializers to process it.
''' </summary>
<Serializable>
Public Class RegistroActividadRest
    Public Property Usuario As String
    Public Property FechaHora As DateTime
    Public Property OperacionInvocada As String
    Public Property ParametrosConsulta As String
    Public Property Respuesta As String
    Public Property Errores As String
    Public Property JWT As String
End Class
