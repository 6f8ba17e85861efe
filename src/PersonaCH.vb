''' <summary>
''' Holds nested data: a person has a list of FechaTurno entries, and each entry has a list of
''' PicadaAsistencia rows. TotalPeriodo totals sit at both the person level and the entry level.
''' </summary>
Public Class PersonaCH
    Public Property ApellidosNombre As String
    ''' <summary>
    ''' Nothing until assigned, so readers must check for Nothing or create the list first.
    ''' </summary>
    Public Property LisFechasTurnos As List(Of FechaTurno)
    Public Property TotalesPeriodo As TotalPeriodo
End Class

Public Class FechaTurno
    Public Property DesFechaTurno As String
    Public Property LisPicadasAsistencias As List(Of PicadaAsistencia)
    Public Property TotalesPeriodo As TotalPeriodo
End Class

Public Class PicadaAsistencia
    Public Property Fecha As String
    Public Property Hora As String
    Public Property HoraReal As String
    Public Property Incidencia As String
    ''' <summary>
    ''' Every hour quantity is a String, so callers must parse these values before doing arithmetic
    ''' or comparing them.
    ''' </summary>
    Public Property HorasATrabajar As String
    Public Property HorasTrabajadas As String
    Public Property HorasExtraACompensar As String
    Public Property HorasExtraAguardar As String
    Public Property Saldo As String
    Public Property HorasRecuperables As String
    Public Property HorasIncumplimiento As String
    Public Property HorasTrabajadasTarde As String
    Public Property NumeroPicada As String
End Class

Public Class TotalPeriodo
    ''' <summary>
    ''' These totals are Strings stored apart from the rows, and nothing here recalculates them when
    ''' the rows change.
    ''' </summary>
    Public Property TotalHorasATrabajar As String
    Public Property TotalHorasTrabajadas As String
    Public Property TotalHorasExtraACompensar As String
    Public Property TotalHorasExtraAguardar As String
    Public Property TotalSaldo As String
    Public Property TotalHorasRecuperables As String
    Public Property TotalHorasIncumplimiento As String
    Public Property TotalHorasTrabajadasTarde As String
End Class
