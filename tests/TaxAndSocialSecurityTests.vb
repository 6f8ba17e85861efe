Imports meldeVel
Imports Xunit

''' <summary>
''' Social security rates and accounts, income tax accruals, declarations and
''' situations, saved and read back.
''' </summary>
Public Class TaxAndSocialSecurityTests

    ''' <summary>
    ''' The rows are linked to their enumerations only through navigation properties. The second
    ''' context checks the stored percentages, the foreign key ids and the "code - description"
    ''' text.
    ''' </summary>
    <Fact>
    Public Sub SocialSecurityRatesAndLookupsAreReadBack()
        Using bd = BaseDeDatos.Contexto()
            bd.AddToCONTRATOS(New CONTRATOS With {.CODIGO = "100", .DESCRIPCION = "Indefinido", .CONTINGENCIASCOMUNESPORCENTAJEEMPRESA = 23.6})
            Dim tipo As New TIPOSTRAMOS With {.CODIGO = "TT1", .TIPOFICHEROXML = New ENUMERACIONES With {.DESCRIPCION = "XML"},
                .REGIMENAPLICACION = New ENUMERACIONES With {.DESCRIPCION = "General"}}
            bd.AddToTRAMOSSILTRA(New TRAMOSSILTRA With {.TIPOSTRAMOS = tipo, .FORMACIONPROFESIONALPORCENTAJEEMPRESA = 0.6})
            bd.AddToCUENTASCOTIZACIONPATRONAL(New CUENTASCOTIZACIONPATRONAL With {.CODIGO = "28", .NOMBRE = "Sede",
                .TIPOIPF = New ENUMERACIONES With {.DESCRIPCION = "NIF"}})
            bd.SaveChanges()
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim contrato = bd.CONTRATOS.Single(Function(x) x.CODIGO = "100")
            Assert.Equal(23.6, contrato.CONTINGENCIASCOMUNESPORCENTAJEEMPRESA.Value, 10)
            ' A percentage that was never set reads back as Nothing, not 0.
            Assert.Null(contrato.CONTINGENCIASCOMUNESPORCENTAJETRABAJADOR)
            Assert.Equal("100 - Indefinido", CStr(contrato.CODIGODESCRIPCION))
            Dim tramo = bd.TRAMOSSILTRA.Single(Function(x) x.TIPOSTRAMOS.CODIGO = "TT1")
            Assert.Equal(0.6, tramo.FORMACIONPROFESIONALPORCENTAJEEMPRESA, 10)
            Assert.Equal("XML", tramo.TIPOSTRAMOS.TIPOFICHEROXML.DESCRIPCION)
            Assert.Equal("General", tramo.TIPOSTRAMOS.REGIMENAPLICACION.DESCRIPCION)
            Assert.Equal(tramo.TIPOSTRAMOS.REGIMENAPLICACION.IDENUMERACION, tramo.TIPOSTRAMOS.IDREGIMENAPLICACION)
            Dim cuenta = bd.CUENTASCOTIZACIONPATRONAL.Single(Function(x) x.CODIGO = "28")
            Assert.Equal("28 - Sede", CStr(cuenta.CUENTANOMBRE))
            Assert.Equal("NIF", cuenta.TIPOIPF.DESCRIPCION)
        End Using
    End Sub

    ''' <summary>
    ''' The enumeration is saved before the persona that refers to it through SITUACIONACTUALIRPF.
    ''' The declaration is saved only through the accrual.
    ''' </summary>
    <Fact>
    Public Sub IncomeTaxDataIsReadBackWithItsMonthTextAndStates()
        Using bd = BaseDeDatos.Contexto()
            Dim declaracion As New DECLARACIONESDEVENGOS With {.AÑO = 2024, .MES = 11, .FECHADECLARACION = New Date(2024, 12, 1)}
            bd.AddToDEVENGOS(New DEVENGOS With {.FECHA = New Date(2024, 3, 15), .DECLARACIONESDEVENGOS = declaracion,
                .CLAVE = New ENUMERACIONES With {.DESCRIPCION = "A"}, .SUBCLAVE = New ENUMERACIONES With {.DESCRIPCION = "01"},
                .DISCAPACIDADASCENDIENTEMAYORIGUAL65PORENTERO = 2})
            Dim discapacidad As New ENUMERACIONES With {.DESCRIPCION = "33%"}
            bd.AddToENUMERACIONES(discapacidad)
            bd.SaveChanges()
            Dim persona As New PERSONAS With {.NOMBRE = "Contribuyente",
                .SITUACIONACTUALIRPF = New SITUACIONACTUALIRPF With {.RETRIBUCIONESTOTALESIMPORTEINTEGRO = 35000.125,
                    .MINORACIONPORPAGOSPRESTAMOSVIVIENDAHABITUAL = True, .DISCAPACIDAD = discapacidad}}
            persona.HISTORICOIRPF.Add(New HISTORICOIRPF With {.ANNO = 2023, .RETRIBUCIONESTOTALESIMPORTEINTEGRO = 30000})
            bd.AddToPERSONAS(persona)
            bd.SaveChanges()
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim devengo = bd.DEVENGOS.Single(Function(x) x.DECLARACIONESDEVENGOS.MES = 11)
            ' The accrual's AÑOMES comes from its own FECHA, March 2024, and not from the
            ' declaration's month of 11.
            Assert.Equal("2024 03 - Marzo", devengo.AÑOMES)
            Assert.False(devengo.Fiscalizada)
            Assert.Equal("A", devengo.CLAVE.DESCRIPCION)
            Assert.Equal(devengo.SUBCLAVE.IDENUMERACION, devengo.IDSUBCLAVE)
            Assert.Equal(2, devengo.DISCAPACIDADASCENDIENTEMAYORIGUAL65PORENTERO)
            ' The declaration's AÑOMES comes from its AÑO and MES fields, and it is finalized
            ' because FECHADECLARACION is set. The accrual has no FECHAFISCALIZACION, so it is not
            ' fiscalised.
            Assert.Equal("2024 11 - Noviembre", CStr(devengo.DECLARACIONESDEVENGOS.AÑOMES))
            Assert.True(devengo.DECLARACIONESDEVENGOS.Finalizada)
            Dim persona = bd.PERSONAS.Single(Function(x) x.NOMBRE = "Contribuyente")
            ' The amount keeps its three decimals after the round trip.
            Assert.Equal(35000.125, persona.SITUACIONACTUALIRPF.RETRIBUCIONESTOTALESIMPORTEINTEGRO)
            Assert.True(persona.SITUACIONACTUALIRPF.MINORACIONPORPAGOSPRESTAMOSVIVIENDAHABITUAL)
            Assert.Equal("33%", persona.SITUACIONACTUALIRPF.DISCAPACIDAD.DESCRIPCION)
            Assert.Equal(30000, persona.HISTORICOIRPF.Single().RETRIBUCIONESTOTALESIMPORTEINTEGRO)
        End Using
    End Sub

    ''' <summary>
    ''' Only in memory: each flag depends only on whether its own date is set.
    ''' </summary>
    <Fact>
    Public Sub AccrualIsFiscalisedAndDeclarationFinishedOnlyWithTheirDates()
        Dim devengo As New DEVENGOS With {.FECHA = New Date(2024, 12, 2)}
        Assert.False(devengo.Fiscalizada)
        devengo.FECHAFISCALIZACION = New Date(2025, 1, 10)
        Assert.True(devengo.Fiscalizada)
        ' Fiscalising in January 2025 does not change AÑOMES, which stays on December 2024 from
        ' FECHA.
        Assert.Equal("2024 12 - Diciembre", devengo.AÑOMES)
        Assert.False(New DECLARACIONESDEVENGOS With {.AÑO = 2025, .MES = 1}.Finalizada)
    End Sub

End Class
