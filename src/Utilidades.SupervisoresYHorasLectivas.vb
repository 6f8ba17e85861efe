Partial Public Class Utilidades
#Region "Supervisores/Delegados"

    Private Shared Function DevuelvecorreosSupervisoryDelegados(bd As parlamentoEntities, per As PERSONAS) As String
        Dim cCorreosPersonasDepartamento As String
        Dim ListPerDepartamento As IQueryable(Of PERSONAS)
        Dim log = New RegistroActividadRest
        Try
            '--Buscamos las personas del mismo departamento y con ROL  Uno de los dos
            cCorreosPersonasDepartamento = ""
            ' The person being notified about is left out.
            ListPerDepartamento = From x In bd.PERSONAS
                                  Where x.IDDEPARTAMENTO = per.IDDEPARTAMENTO AndAlso ((x.SUPERVISORDEPARTAMENTO OrElse x.DELEGADO) _
                                        AndAlso x.IDPERSONA <> per.IDPERSONA)

            For Each p In ListPerDepartamento
                cCorreosPersonasDepartamento = cCorreosPersonasDepartamento & p.CORREOELECTRONICO & ";"
            Next
            '-- quitamos el último ; 
            If Not (cCorreosPersonasDepartamento.Trim = "") Then
                ' Drops the final ";". An empty string is kept when nobody matches.
                cCorreosPersonasDepartamento = cCorreosPersonasDepartamento.Substring(0, Len(cCorreosPersonasDepartamento) - 1)
            End If
            Return cCorreosPersonasDepartamento
        Catch err As Exception
            log.Respuesta = "ERROR: al obtener direcciones de correo de Supervisores y Delegado  " & vbCrLf & err.StackTrace
            log.JWT = Utilidades.Usuario
            log.Errores = "ERROR: al obtener direcciones de correo de Supervisores y Delegado  " & vbCrLf & err.StackTrace
            AñadeLogRest(bd, log)
        End Try
        ' Nothing only after a logged failure.
        Return Nothing
    End Function

#End Region

#Region "Horas lectivas"
    ''' <summary>
    ''' Devuelve los días laborables que hay entre dos fechas
    ''' </summary>
    ''' <remarks> 12/01/2022</remarks>
    Private Shared Function DiasLabEntreFecha(bd As parlamentoEntities, fECHAOCURRENCIA As Date?, fECHAOCURRENCIAFIN As Date?) As Integer
        Try
            Dim ndias As Integer = 0
            ' Both ends count, and a fractional span is cut down to whole days: Monday to Friday
            ' at the same hour gives i = 0..4, so 5 days. An end before the start gives 0.
            For i As Double = 0 To (fECHAOCURRENCIAFIN.Value.Subtract(fECHAOCURRENCIA.Value)).TotalDays
                Dim res As Date
                res = fECHAOCURRENCIA.Value.AddDays(i).Date
                '--Si es domingo, sábado o festivo no lo contamos
                If bd.FIESTAS.Any(Function(x) x.FECHA = res) Or res.DayOfWeek = DayOfWeek.Sunday Or res.DayOfWeek = DayOfWeek.Saturday Then
                Else
                    ndias = ndias + 1
                End If
            Next
            Return ndias
        Catch ex As Exception
            ' A missing date or a failed holiday lookup goes to the caller, not 0 days.
            Throw
        End Try
        Return 0
    End Function

#End Region


End Class
