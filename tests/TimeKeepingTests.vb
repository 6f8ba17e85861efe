Imports meldeVel
Imports Xunit

''' <summary>
''' Monthly hour balances, incidents, clock punches and sessions, saved and read back.
''' </summary>
Public Class TimeKeepingTests

    ''' <summary>
    ''' The year and month come from FECHAINICIO (March 2024), not from FECHAFIN (December 2025),
    ''' giving "03-Marzo" and "Marzo-2024".
    ''' </summary>
    <Fact>
    Public Sub MonthlyBalanceIsReadBackWithItsMonthAndHours()
        Dim id As Integer
        Using bd = BaseDeDatos.Contexto()
            Dim horas As New HORASMES With {.FECHAINICIO = New Date(2024, 3, 5), .FECHAFIN = New Date(2025, 12, 31),
                .SITUACION = New ENUMERACIONES With {.DESCRIPCION = "Cerrado"}, .HTJORNADAHABITUALSTRING = "07:30",
                .SALDOHORARECUPERABLESSTRING = "-02:00", .SALDOSEMESTREHORASRECUPERABLESSTRING = "30:00"}
            bd.AddToHORASMES(horas)
            bd.SaveChanges()
            id = horas.IDHORAMES
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim horas = bd.HORASMES.Single(Function(x) x.IDHORAMES = id)
            Assert.Equal(2024, horas.AÑO)
            Assert.Equal("03-Marzo", horas.NOMBREMES)
            Assert.Equal("Marzo-2024", horas.NOMBREMESAÑO)
            Assert.Equal("Cerrado", horas.SITUACION.DESCRIPCION)
            ' The text HTJORNADAHABITUALSTRING "07:30" is read back through
            ' HORASTRABAJADASJORNADAHABITUAL as 7 h 30 min.
            Assert.Equal(New TimeSpan(7, 30, 0), horas.HORASTRABAJADASJORNADAHABITUAL)
            ' A negative balance and one of more than 24 hours keep their text form.
            Assert.Equal("-02:00", horas.SALDOHORARECUPERABLESSTRING)
            Assert.Equal("30:00", horas.SALDOSEMESTREHORASRECUPERABLESSTRING)
        End Using
    End Sub

    ''' <summary>
    ''' Undated rows do not throw. Numeric years are 0 and month names are Nothing, except the
    ''' session's AÑOMES, which is an empty string rather than Nothing.
    ''' </summary>
    <Fact>
    Public Sub UndatedRowsHaveNoYearOrMonthName()
        Dim horas As New HORASMES
        Assert.Equal(0, horas.AÑO)
        Assert.Null(horas.NOMBREMES)
        Assert.Null(horas.NOMBREMESAÑO)
        Dim picada As New PICADAS
        Assert.Equal(0, picada.AÑO)
        Assert.Null(picada.NOMBREMES)
        Dim sesion As New SESIONES
        Assert.Equal("", sesion.AÑOMES)
        Assert.Null(sesion.NOMBREMES)
        ' An incident with no MESNOMINA has no month name.
        Assert.Null(New INCIDENCIAS().NOMBREMES)
    End Sub

    ''' <summary>
    ''' The incident's month name comes from MESNOMINA, so 9 gives "09-Septiembre". NIF and
    ''' TIPOPERSONALDESCRIPCION are read through the linked persona and its ENUMERACIONES3.
    ''' </summary>
    <Fact>
    Public Sub IncidentReadsItsMonthAndItsPersonsData()
        Dim id As Integer
        Using bd = BaseDeDatos.Contexto()
            Dim persona As New PERSONAS With {.NIF = "12345678Z", .ENUMERACIONES3 = New ENUMERACIONES With {.DESCRIPCION = "Funcionario"}}
            Dim incidencia As New INCIDENCIAS With {.MESNOMINA = 9, .PERSONAS = persona}
            bd.AddToINCIDENCIAS(incidencia)
            ' The control incident is stored with a negative hour text, "-01:30", which must read
            ' back unchanged.
            Dim control As New INCIDENCIASCONTROLHORARIO With {.DESCRIPCION = "Vacaciones", .HORASACOMPENSARSTRING = "-01:30",
                .TIPOINCIDENCIA = New ENUMERACIONES With {.DESCRIPCION = "Ausencia"}}
            bd.AddToINCIDENCIASCONTROLHORARIO(control)
            bd.SaveChanges()
            id = incidencia.IDINCIDENCIA
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim incidencia = bd.INCIDENCIAS.Single(Function(x) x.IDINCIDENCIA = id)
            Assert.Equal("09-Septiembre", incidencia.NOMBREMES)
            Assert.Equal("12345678Z", incidencia.NIF)
            Assert.Equal("Funcionario", incidencia.TIPOPERSONALDESCRIPCION)
            Dim control = bd.INCIDENCIASCONTROLHORARIO.Single(Function(x) x.DESCRIPCION = "Vacaciones")
            Assert.Equal("-01:30", control.HORASACOMPENSARSTRING)
            Assert.Equal("Ausencia", control.TIPOINCIDENCIA.DESCRIPCION)
        End Using
    End Sub

    ''' <summary>
    ''' The persona is saved only through the session attendance and the punch that point to it,
    ''' together with its single legislature, which starts in 2020.
    ''' </summary>
    <Fact>
    Public Sub PunchesAndSessionsReadTheirDatesAndSessionParty()
        Using bd = BaseDeDatos.Contexto()
            Dim persona As New PERSONAS With {.NOMBRE = "Diputada"}
            persona.PERSONASLEGISLATURAS.Add(New PERSONASLEGISLATURAS With {.FECHAINICIO = New Date(2020, 1, 1),
                .PARTIDOSPOLITICOS = New PARTIDOSPOLITICOS With {.NOMBRE = "P1"}})
            Dim sesion As New SESIONES With {.DESCRIPCION = "Pleno", .FECHAHORAINICIO = New Date(2024, 3, 9, 10, 0, 0),
                .TIPOSESION = New ENUMERACIONES With {.DESCRIPCION = "Ordinaria"}, .TIPOTURNO = New ENUMERACIONES With {.DESCRIPCION = "Mañana"}}
            bd.AddToASISTENCIASSESIONES(New ASISTENCIASSESIONES With {.PERSONAS = persona, .SESIONES = sesion})
            bd.AddToPICADAS(New PICADAS With {.HORA = New Date(2023, 12, 15, 17, 30, 0), .PERSONAS = persona})
            bd.SaveChanges()
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim picada = bd.PICADAS.Single(Function(x) x.PERSONAS.NOMBRE = "Diputada")
            Assert.Equal(2023, picada.AÑO)
            Assert.Equal(12, picada.MES)
            ' DIA drops the 17:30 time of the punch, and AÑO, MES and NOMBREMES all come from
            ' HORA.
            Assert.Equal(New Date(2023, 12, 15), picada.DIA.Value)
            Assert.Equal("12-Diciembre", picada.NOMBREMES)
            Dim asistencia = bd.ASISTENCIASSESIONES.Single(Function(x) x.SESIONES.DESCRIPCION = "Pleno")
            ' A session's AÑOMES uses the "2024-03" form, unlike the "2024 03 - Marzo" form used
            ' by accruals.
            Assert.Equal("2024-03", asistencia.SESIONES.AÑOMES)
            Assert.Equal("03-Marzo", asistencia.SESIONES.NOMBREMES)
            Assert.Equal("Ordinaria", asistencia.SESIONES.TIPOSESION.DESCRIPCION)
            Assert.Equal("Mañana", asistencia.SESIONES.TIPOTURNO.DESCRIPCION)
            ' PARTIDOPOLITICO is "P1", the party of the persona's only legislature.
            Assert.Equal("P1", asistencia.PARTIDOPOLITICO)
        End Using
    End Sub

End Class
