Imports meldeVel
Imports Xunit

''' <summary>
''' Schedules, their exceptions, compensation days and overtime, saved and read back.
''' </summary>
Public Class ScheduleTests

    ''' <summary>
    ''' The saved values include negative TimeSpans (−10 h, −2 h) and one longer than a day (30 h),
    ''' which must come back unchanged.
    ''' </summary>
    <Fact>
    Public Sub SchedulesAndExceptionsAreReadBackWithTheirHours()
        Using bd = BaseDeDatos.Contexto()
            Dim persona As New PERSONAS With {.NOMBRE = "Horario", .MAXHENEGATIVASPERMITIDAS = New TimeSpan(-10, 0, 0)}
            Dim horario As New HORARIOSPERSONAS With {.PERSONAS = persona, .FECHAINICIO = New Date(2022, 5, 10), .HORASLACTANCIA = New TimeSpan(1, 0, 0),
                .TARDES = New ENUMERACIONES With {.DESCRIPCION = "Martes"}, .TURNOS = New ENUMERACIONES With {.DESCRIPCION = "Mañana"}}
            bd.AddToHORARIOSPERSONAS(horario)
            bd.AddToEXCEPCIONESHORARIOS(New EXCEPCIONESHORARIOS With {.FECHAINICIO = New Date(2023, 3, 1), .DESCRIPCION = "Verano",
                .POSIBLEINICIOMAÑANASTRING = "07:45", .TRAMO2FINSTRING = "15:00", .HORASTRABAJOTARDESTRING = "02:30"})
            bd.AddToEXCEPCIONESINCIDENCIAS(New EXCEPCIONESINCIDENCIAS With {.PERSONAS = persona, .NMAXIMOHORAS = New TimeSpan(30, 0, 0)})
            bd.AddToDIASCOMPENSACION(New DIASCOMPENSACION With {.HORASMES = New HORASMES, .NUMEROHORAS = New TimeSpan(0, 45, 0),
                .HORASPARASALDOARECUPERAR = New TimeSpan(-2, 0, 0)})
            bd.SaveChanges()
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim horario = bd.HORARIOSPERSONAS.Single(Function(x) x.PERSONAS.NOMBRE = "Horario")
            ' The schedule's AÑO is the year of FECHAINICIO, a number. The exception's AÑO below
            ' is the text "2023".
            Assert.Equal(2022, horario.AÑO)
            Assert.Equal("Martes", horario.TARDES.DESCRIPCION)
            Assert.Equal("Mañana", horario.TURNOS.DESCRIPCION)
            ' The enumerations are saved only through navigation properties, and their ids must
            ' end up in IDTARDEOBLIGATORIA and IDTURNO.
            Assert.Equal(horario.TARDES.IDENUMERACION, horario.IDTARDEOBLIGATORIA)
            Assert.Equal(horario.TURNOS.IDENUMERACION, horario.IDTURNO)
            Assert.Equal(New TimeSpan(1, 0, 0), horario.HORASLACTANCIA)
            Assert.Equal(New TimeSpan(-10, 0, 0), horario.PERSONAS.MAXHENEGATIVASPERMITIDAS)
            Assert.Equal(New TimeSpan(30, 0, 0), horario.PERSONAS.EXCEPCIONESINCIDENCIAS.Single().NMAXIMOHORAS)
            Dim excepcion = bd.EXCEPCIONESHORARIOS.Single(Function(x) x.DESCRIPCION = "Verano")
            Assert.Equal("2023", excepcion.AÑO)
            Assert.Equal("07:45", excepcion.POSIBLEINICIOMAÑANASTRING)
            ' Fields set as text read back both as text and as TimeSpan; "15:00" becomes 15 hours.
            Assert.Equal(New TimeSpan(15, 0, 0), excepcion.TRAMO2FIN)
            Assert.Equal("02:30", excepcion.HORASTRABAJOTARDESTRING)
            ' ToList loads all the rows first, so the TimeSpan comparison runs in memory.
            Dim dias = bd.DIASCOMPENSACION.ToList().Single(Function(x) x.NUMEROHORAS = New TimeSpan(0, 45, 0))
            Assert.Equal(New TimeSpan(-2, 0, 0), dias.HORASPARASALDOARECUPERAR)
        End Using
    End Sub

    ''' <summary>
    ''' Without FECHAINICIO, an exception reports "Sin Asignar" while a schedule reports 0.
    ''' </summary>
    <Fact>
    Public Sub UndatedExceptionHasNoYear()
        Assert.Equal("Sin Asignar", New EXCEPCIONESHORARIOS().AÑO)
        Assert.Equal(0, New HORARIOSPERSONAS().AÑO)
    End Sub

    ''' <summary>
    ''' HORAINICIO reads back as a Decimal holding the ticks of 18:30, while HORA_FIN is a TimeSpan.
    ''' The texts, including the negative "-02:15", come back as they were written.
    ''' </summary>
    <Fact>
    Public Sub OvertimeHoursAreReadBackFromTheirOwnColumns()
        Using bd = BaseDeDatos.Contexto()
            bd.AddToHORASEXTRAS(New HORASEXTRAS With {.DESCRIPCION = "Pleno nocturno", .HORAINICIOSTRING = "18:30", .HORAFINSTRING = "23:15",
                .HORASASUMARSTRING = "-02:15"})
            bd.SaveChanges()
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim extra = bd.HORASEXTRAS.Single(Function(x) x.DESCRIPCION = "Pleno nocturno")
            Assert.Equal(New Decimal(New TimeSpan(18, 30, 0).Ticks), extra.HORAINICIO)
            Assert.Equal(New TimeSpan(23, 15, 0), extra.HORA_FIN)
            Assert.Equal("18:30", extra.HORAINICIOSTRING)
            Assert.Equal("23:15", extra.HORAFINSTRING)
            Assert.Equal("-02:15", extra.HORASASUMARSTRING)
        End Using
    End Sub

End Class
