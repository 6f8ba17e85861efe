' Data holders for a listing: departments with their PersonaCH lists, string start and end dates,
' and period hours.
Imports Renci.SshNet
Public Class ListadoPicadasEntreFechas
    Property ListaDepartamento As List(Of Departamento)
    Property FechaInicio As String
    Property FechaFin As String
    Public Property HorasTraPeriodo As Double
End Class
Public Class Departamento
    Public Property NombreDepartamento As String
    Public Property LisPersonas As List(Of PersonaCH)
End Class
