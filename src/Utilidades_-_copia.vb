' Nested Utilidades classes with predicates and captured state, plus serializable change-log
' types, a year-month-day span and a per-person record of posts, degrees, courses and languages.
' Every bg predicate reads the shared date aly, so aly must be set before any of them is called. A
' bj instance can copy the DictionaryEntry of an earlier instance and matches report parameters by
' name.
Imports System.Web
Imports Renci.SshNet
Imports DevExpress.Utils
Imports DevExpress.XtraReports.Parameters

Partial Public Class Utilidades
    Partial Friend NotInheritable Class bg
        Public aly As Date?
        Friend Function amc(x As HORARIOSPERSONAS) As Boolean
            Dim ams As Boolean?
            ' True when aly lies between FECHAINICIO and FECHAFIN, and a missing end counts as
            ' open. For example, a start of 1 Jan with no end and aly of 5 Mar gives True. If aly
            ' is Nothing, the comparisons give Nothing.
            ams = (x.FECHAINICIO <= aly AndAlso
                 (x.FECHAFIN Is Nothing OrElse x.FECHAFIN >= aly))
            ' And evaluates LISTABLE even when the range test has already failed, unlike amd.
            ams = ams And x.LISTABLE
            Return (ams)
        End Function
        Friend Function amd(x As HORARIOSPERSONAS) As Boolean
            Dim ams As Boolean?
            ams = (x.FECHAINICIO <= aly AndAlso
                 (x.FECHAFIN Is Nothing OrElse x.FECHAFIN >= aly))
            ' AndAlso skips reading LISTABLE once the range test is False.
            ams = ams AndAlso x.LISTABLE
            Return (ams)
        End Function
        Friend Function ame(x As TURNOSTEMPORALES) As Boolean
            Dim ams As Boolean?
            ' Compares calendar days only, so a start of 5 Mar 18:00 with aly of 5 Mar 09:00
            ' passes. Each .Value needs both ends and aly to be set.
            ams = ((x.FECHAINICIO.Value.Date <= aly.Value.Date) AndAlso (x.FECHAFIN.Value.Date >= aly.Value.Date))
            Return (ams)
        End Function
        Friend Function amf(x As TURNOSTEMPORALES) As Boolean
            Dim ams As Boolean?
            ' Keeps the time of day, so the same 5 Mar 18:00 start with aly of 5 Mar 09:00 fails
            ' here.
            ams = x.FECHAINICIO <= aly AndAlso x.FECHAFIN >= aly
            Return (ams)
        End Function
    End Class
    Friend NotInheritable Class bh
        Public amg As Integer?
    End Class
    Friend NotInheritable Class bi
        Public amh As Date
    End Class
    Friend NotInheritable Class bj
        Public ami As DictionaryEntry
        ''' <summary>
        ''' Copies the entry of the previous instance, if there is one, so the new instance starts
        ''' with the same key and value.
        ''' </summary>
        Public Sub New(anterior As bj)
            If anterior IsNot Nothing Then ami = anterior.ami
        End Sub
        ''' <summary>
        ''' True when the parameter name equals the entry key.
        ''' </summary>
        Friend Function amj(p As Parameter) As Boolean
            Return p.Name = ami.Key
        End Function
    End Class
    Friend NotInheritable Class bk
        Public amk As String
    End Class
    Friend NotInheritable Class bl
        Public aml As Date
        Public amm As String
        Public amn As bk
    End Class
    Friend NotInheritable Class bm
        Public amo As Date
        Public amp As bk
    End Class
End Class
<Serializable>
Public Class RegistroLog
    ''' <summary>
    ''' Starts as an empty list, so field changes can be added without creating it first.
    ''' </summary>
    Public Property CamposLog As New List(Of CampoLog)

End Class
<Serializable>
Public Class CampoLog
    Public Property NombreCampo As String
    Public Property ValorAnterior As String
    Public Property ValorNuevo As String
End Class
Public Class Anos_Meses_Dias
    Public Property Anos As Integer
    Public Property Meses As Integer
    Public Property Dias As Integer
End Class
Namespace HojaAcreDato
Public Class HAD
    Public Property Nif As String
    Public Property ApellidosNombre As String
    Public Property Cuerpo As String
    Public Property Especialidad As String
    Public Property Grado As String
    Public Property Antiguedad As String

    Public Property FechaRecGra As String
    Public Property FechaProTri As String
    Public Property CPH As String
    Public Property FechaRecCPH As String
    Public Property Puestos As List(Of Puesto)
    Public Property Titulaciones As List(Of Titulacion)
    Public Property Cursos As List(Of Formacion)
    Public Property Idiomas As List(Of Idioma)
End Class
Public Class Puesto
    Public Property Puesto As String
    Public Property Nivel As String
    Public Property Adscripcion As String
    Public Property Grupo As String
    Public Property FechaToPo As Date
    Public Property MotivoToPo As String
    Public Property CaracterOcu As String
    Public Property FechaCese As Date
    ''' <summary>
    ''' Text form kept alongside FechaCese, which as a Date always holds some value.
    ''' </summary>
    Public Property FechaCeseString As String
    Public Property MotivoCese As String
    Public Property AnosSer As Integer
    Public Property MesesSer As Integer
    Public Property DiasSer As Integer
    Public Property Virtual As Boolean = False
End Class
Public Class Titulacion
    Public Property NumReg As String
    Public Property Descripcion As String
    Public Property Centro As String
    Public Property FExpedicion As Date
End Class
Public Class Formacion
    Public Property NumReg As String
    Public Property Descripcion As String
    Public Property Centro As String
    Public Property FExpedicion As Date
    Public Property NumHoras As String
    Public Property Aprovechamiento As String
    Public Property AptoCPH As String
End Class
Public Class Idioma
    Public Property NumReg As String
    Public Property Idioma As String
    Public Property Nivel As String
    Public Property CentroExpedicion As String
    Public Property Anno As String
End Class
End Namespace
