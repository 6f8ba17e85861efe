Imports meldeVel
Imports Xunit

''' <summary>
''' Attendance records saved and read back, their dates, states, holidays and files.
''' </summary>
Public Class AttendanceTests

    ''' <summary>
    ''' Builds a state of the given type and time, adds it to the attendance's ESTADOSASISTENCIA
    ''' collection and returns it, so that a caller can set its id in the same expression.
    ''' </summary>
    Private Shared Function Estado(asistencia As ASISTENCIAS, tipo As TIPOSESTADOSASISTENCIA, fechaHora As Date?) As ESTADOSASISTENCIA
        Dim e As New ESTADOSASISTENCIA With {.FECHAHORA = fechaHora, .TIPOSESTADOSASISTENCIA = tipo}
        asistencia.ESTADOSASISTENCIA.Add(e)
        Return e
    End Function

    ''' <summary>
    ''' A row saved in one context and read in a fresh one, so every value below comes from the
    ''' database and not from the tracked objects. Two states are attached; "Aprobada" has the later
    ''' FECHAHORA (6 June 9:00 against 5 June 9:00), so both ESTADOACTUAL and the extended view's
    ''' ULTIMOESTADO report it. 5 June 2024 is a Wednesday and no holiday, so SABDOMFIES is False.
    ''' DIA keeps only the date part of 14:20. HORASCOMPENSACIONSTRING "01:30" reads back as a 1 h
    ''' 30 min TimeSpan.
    ''' </summary>
    <Fact>
    Public Sub AttendanceIsReadBackWithItsDateStateAndFile()
        Dim id As Integer
        Using bd = BaseDeDatos.Contexto()
            Dim asistencia As New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 6, 5, 14, 20, 0), .ADJUNTO = True, .HORASCOMPENSACIONSTRING = "01:30"}
            Estado(asistencia, New TIPOSESTADOSASISTENCIA With {.ESTADO = "Solicitada"}, New Date(2024, 6, 5, 9, 0, 0))
            Estado(asistencia, New TIPOSESTADOSASISTENCIA With {.ESTADO = "Aprobada"}, New Date(2024, 6, 6, 9, 0, 0))
            bd.AddToASISTENCIAS(asistencia)
            bd.SaveChanges()
            id = asistencia.IDASISTENCIA
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim asistencia = bd.ASISTENCIAS.Single(Function(x) x.IDASISTENCIA = id)
            Assert.Equal(2024, asistencia.AÑOOCURRENCIA)
            Assert.Equal(6, asistencia.MES)
            Assert.Equal(New Date(2024, 6, 5), asistencia.DIA.Value)
            Assert.Equal("06-Junio", asistencia.NOMBREMES)
            Assert.Equal("Aprobada", asistencia.ESTADOACTUAL)
            Assert.False(asistencia.SABDOMFIES)
            Assert.Equal("Ver fichero", asistencia.VerFichero)
            Assert.Equal(New TimeSpan(1, 30, 0), asistencia.HORASCOMPENSACION)
            Assert.Equal("Aprobada", bd.V_ASISTENCIAS_EXTENDIDA.Single(Function(x) x.IDASISTENCIA = id).ULTIMOESTADO)
        End Using
    End Sub

    <Fact>
    Public Sub WeekendsAndHolidaysCountForSabDomFies()
        ' The holiday is committed first, so the checks below, made on entities never added to a
        ' context, can find it.
        Using bd = BaseDeDatos.Contexto()
            bd.AddToFIESTAS(New FIESTAS With {.FECHA = New Date(2024, 8, 15), .DESCRIPCION = "Asunción"})
            bd.SaveChanges()
        End Using
        ' 14 August 2024 is a Wednesday with no holiday.
        Assert.False(New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 8, 14)}.SABDOMFIES)
        Assert.True(New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 8, 15)}.SABDOMFIES)
        ' The time of day does not matter; any moment of the holiday date counts.
        Assert.True(New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 8, 15, 9, 0, 0)}.SABDOMFIES)
        ' 17 August 2024 is a Saturday and 18 August a Sunday.
        Assert.True(New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 8, 17)}.SABDOMFIES)
        Assert.True(New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 8, 18)}.SABDOMFIES)
    End Sub

    ''' <summary>
    ''' No context is used, so ESTADOACTUAL here works only on the in-memory states and on the ids
    ''' set by hand.
    ''' </summary>
    <Fact>
    Public Sub CurrentStateIsTheLatestThenTheHighestId()
        Dim asistencia As New ASISTENCIAS
        Dim mismaHora = New Date(2024, 1, 2, 8, 0, 0)
        Estado(asistencia, New TIPOSESTADOSASISTENCIA With {.ESTADO = "Tarde"}, New Date(2024, 1, 3)).IDESTADOASISTENCIA = 1
        ' An undated state loses to a dated one even though its id, 9, is higher.
        Estado(asistencia, New TIPOSESTADOSASISTENCIA With {.ESTADO = "Sin fecha"}, Nothing).IDESTADOASISTENCIA = 9
        Assert.Equal("Tarde", asistencia.ESTADOACTUAL)
        Dim otra As New ASISTENCIAS
        ' Both states share 08:00, so the tie goes to id 7 over id 3.
        Estado(otra, New TIPOSESTADOSASISTENCIA With {.ESTADO = "Mayor"}, mismaHora).IDESTADOASISTENCIA = 7
        Estado(otra, New TIPOSESTADOSASISTENCIA With {.ESTADO = "Menor"}, mismaHora).IDESTADOASISTENCIA = 3
        Assert.Equal("Mayor", otra.ESTADOACTUAL)
    End Sub

    ''' <summary>
    ''' The states are saved before RellenaUAsistencia runs, so the state types already have their
    ''' database ids when the _TMP fields are filled.
    ''' </summary>
    <Fact>
    Public Sub RellenaUAsistenciaFillsTheLatestStateOrLeavesItEmpty()
        Dim conEstados As New ASISTENCIAS
        Dim sinEstados As New ASISTENCIAS
        Using bd = BaseDeDatos.Contexto()
            Dim pendiente As New TIPOSESTADOSASISTENCIA With {.ESTADO = "Pendiente"}
            Dim cerrada As New TIPOSESTADOSASISTENCIA With {.ESTADO = "Cerrada"}
            ' "Cerrada" is added first but is dated 2 February, after "Pendiente" on 1 February,
            ' so the date and not the insertion order picks it.
            Estado(conEstados, cerrada, New Date(2024, 2, 2))
            Estado(conEstados, pendiente, New Date(2024, 2, 1))
            bd.AddToASISTENCIAS(conEstados)
            bd.AddToASISTENCIAS(sinEstados)
            bd.SaveChanges()
            ASISTENCIAS.RellenaUAsistencia(bd, New List(Of ASISTENCIAS) From {conEstados, sinEstados})
            Assert.Equal(cerrada.IDTIPOESTADOASISTENCIA, conEstados.UltimoEstado_TMP)
            Assert.Equal("Cerrada", conEstados.DescripcionUltimoEstado_TMP)
            Assert.Equal(New Date(2024, 2, 2), conEstados.FechaHoraUltimoEstado_TMP.Value)
            ' With no states, the id and the date stay Nothing, while the description becomes an
            ' empty string.
            Assert.Null(sinEstados.UltimoEstado_TMP)
            Assert.Null(sinEstados.FechaHoraUltimoEstado_TMP)
            Assert.Equal("", sinEstados.DescripcionUltimoEstado_TMP)
        End Using
    End Sub

End Class
