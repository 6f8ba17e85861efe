Imports meldeVel
Imports Xunit

''' <summary>
''' A person's town and province, payroll slip totals and rates, social security.
''' </summary>
Public Class PayrollTests

    ''' <summary>
    ''' Adds one slice of the given type code to the period. The same amount goes into all four
    ''' amount fields, the company percentage is 1, and the worker percentage is 0 unless one is
    ''' given.
    ''' </summary>
    Private Shared Function Tramo(periodo As PERIODOSSILTRA, codigo As String, importe As Decimal, Optional porcentajeTrabajador As Decimal = 0) As TRAMOSSILTRA
        Dim t As New TRAMOSSILTRA With {.TIPOSTRAMOS = New TIPOSTRAMOS With {.CODIGO = codigo}, .IMPORTE = importe, .IMPORTEGLOBAL = importe,
            .IMPORTEEMPRESA = importe, .IMPORTETRABAJADOR = importe, .PORCENTAJEEMPRESA = 1, .PORCENTAJETRABAJADOR = porcentajeTrabajador}
        periodo.TRAMOSSILTRA.Add(t)
        Return t
    End Function

    ''' <summary>
    ''' Adds a payroll line for the concept, with IMPORTE and TOTALRETRIBUCIONES both set to the
    ''' given amount and empty description and budget text.
    ''' </summary>
    Private Shared Function Linea(cabecera As NOMINATRABAJADORCABECERA, concepto As CONCEPTOSGENERALES, retribuciones As Decimal) As NOMINATRABAJADORLINEA
        Dim l As New NOMINATRABAJADORLINEA With {.CONCEPTOSGENERALES = concepto, .DESCRIPCIONCONCEPTO = "", .APLICACIONPRESUPUESTARIA = "", .IMPORTE = retribuciones, .TOTALRETRIBUCIONES = retribuciones}
        cabecera.NOMINATRABAJADORLINEA.Add(l)
        Return l
    End Function

    ''' <summary>
    ''' The home address uses MUNICIPIOS and the notification address uses MUNICIPIOS1. Postal code
    ''' 28001 matches a Madrid CODIGOSPOSTALES row, so its description is added in brackets. 08001
    ''' has no row for Barcelona, so only the plain name appears.
    ''' </summary>
    <Fact>
    Public Sub PersonReadsHomeAndNotificationTownAndProvince()
        Using bd = BaseDeDatos.Contexto()
            Dim madrid As New MUNICIPIOS With {.CODIGOMUNICIPIO = "28079", .NOMBRE = "Madrid", .PROVINCIAS = New PROVINCIAS With {.CODIGOPROVINCIA = "28", .NOMBRE = "Madrid"}}
            madrid.CODIGOSPOSTALES.Add(New CODIGOSPOSTALES With {.CODIGOPOSTAL = "28001", .DESCRIPCIONADICIONAL = "Centro"})
            Dim barcelona As New MUNICIPIOS With {.CODIGOMUNICIPIO = "08019", .NOMBRE = "Barcelona", .PROVINCIAS = New PROVINCIAS With {.CODIGOPROVINCIA = "08", .NOMBRE = "Barcelona"}}
            bd.AddToPERSONAS(New PERSONAS With {.NOMBRE = "Domicilios", .MUNICIPIOS = madrid, .CODIGOPOSTAL = "28001",
                .MUNICIPIOS1 = barcelona, .CODIGOPOSTALNOTIFICACIONES = "08001"})
            bd.SaveChanges()
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim persona = bd.PERSONAS.Single(Function(x) x.NOMBRE = "Domicilios")
            Assert.Equal("Madrid (Centro)", persona.NombrePoblacion)
            Assert.Equal("Madrid", persona.NombreProvincia)
            Assert.Equal("Barcelona", persona.NombrePoblacionNotificaciones)
            Assert.Equal("Barcelona", persona.NombreProvinciaNotificaciones)
            ' Once no postal code row matches, the town name loses its bracketed part.
            persona.CODIGOPOSTAL = "28999"
            Assert.Equal("Madrid", persona.NombrePoblacion)
            ' Removing the notification town empties both notification names but leaves the home
            ' province alone.
            persona.MUNICIPIOS1 = Nothing
            Assert.Equal("", persona.NombrePoblacionNotificaciones)
            Assert.Equal("", persona.NombreProvinciaNotificaciones)
            Assert.Equal("Madrid", persona.NombreProvincia)
        End Using
    End Sub

    ''' <summary>
    ''' The file is saved first so that its IDFICHERO exists before the header refers to it.
    ''' </summary>
    <Fact>
    Public Sub PayrollSlipTotalsAreReadBackFromItsLines()
        Dim id As Integer
        Using bd = BaseDeDatos.Contexto()
            Dim fichero As New FICHEROS With {.NOMBREFICHERO = "nomina.pdf"}
            bd.AddToFICHEROS(fichero)
            bd.SaveChanges()
            Dim cabecera As New NOMINATRABAJADORCABECERA With {.IDFICHERONOMINA = fichero.IDFICHERO, .PRORRATAPAGAEXTRA = 100, .PRORRATAPRODUCTIVIDAD = 50,
                .TOTALSSPAGOENESPECIE = 30, .MUTUA = New ENUMERACIONES With {.DESCRIPCION = "Muface"}, .TIPOPERSONA = New ENUMERACIONES, .SINDICATO1 = New ENUMERACIONES With {.DESCRIPCION = "S1"}}
            Dim periodo As New PERIODOSSILTRA
            cabecera.PERIODOSSILTRA.Add(periodo)
            Tramo(periodo, "705", 100)
            Tramo(periodo, "713", 50)
            Tramo(periodo, "500", 30)
            Tramo(periodo, "509", 20, 4.7D)
            Dim irpf As New CONCEPTOSGENERALES With {.DESCRIPCION = "IRPF"}
            Linea(cabecera, irpf, 0).IMPORTE = 1000
            Linea(cabecera, New CONCEPTOSGENERALES With {.DESCRIPCION = "Sueldo", .COTIZASEGURIDADSOCIAL = True}, 1200.5D)
            cabecera.NOMINATRABAJADORPAGOESPECIE.Add(New NOMINATRABAJADORPAGOESPECIE With {.DESCRIPCION = "PRESTAMO", .IMPORTE = 100, .CUOTA = 3})
            cabecera.NOMINATRABAJADORPAGOESPECIE.Add(New NOMINATRABAJADORPAGOESPECIE With {.DESCRIPCION = "SEGURO ACCIDENTE", .IMPORTE = 20, .CUOTA = 4.5D})
            bd.AddToNOMINATRABAJADORCABECERA(cabecera)
            bd.SaveChanges()
            id = cabecera.IDNOMINATRABAJADOR
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim cabecera = bd.NOMINATRABAJADORCABECERA.Single(Function(x) x.IDNOMINATRABAJADOR = id)
            ' The expected totals follow from the slices and lines above. Concept 200 is 705 + 713
            ' = 100 + 50. Concept 500 is 500 + 509 = 30 + 20. The worker base of 20 equals the 509
            ' slice, the only one with a worker percentage, which is 4.7. SUMABASEIRPF is the IRPF
            ' line's IMPORTE of 1000.
            Assert.Equal(150, cabecera.SUMACONCEPTO200IMPORTE)
            Assert.Equal(50, cabecera.SUMACONCEPTO500IMPORTE)
            Assert.Equal(20, cabecera.SUMACONCEPTO500BASETRABAJADOR)
            Assert.Equal(4.7, cabecera.CONCEPTO500PORCENTAJETRABAJADOR, 10)
            Assert.Equal(1000, cabecera.SUMABASEIRPF)
            ' 1380.5 = the contributing "Sueldo" line, 1200.5, plus the extra pay proration of
            ' 100, the productivity proration of 50 and TOTALSSPAGOENESPECIE of 30. The IRPF line
            ' does not contribute to social security, so it is left out.
            Assert.Equal(1380.5, cabecera.IMPORTEINTERVIENEBASE)
            ' The in-kind payments are told apart by their DESCRIPCION, and the fees add up to 3 +
            ' 4.5 = 7.5.
            Assert.Equal(100, cabecera.PagoEspeciePrestamo)
            Assert.Equal(20, cabecera.PagoSeguroAccidente)
            Assert.Equal(7.5, cabecera.TOTALCUOTAPAGOESPECIE)
            Assert.Equal("Muface", cabecera.MUTUA.DESCRIPCION)
            ' After saving, the foreign key ids match the ids of the related enumeration rows.
            Assert.Equal(cabecera.SINDICATO1.IDENUMERACION, cabecera.IDSINDICATO1)
            Assert.Equal(cabecera.MUTUA.IDENUMERACION, cabecera.IDMUTUA)
            Assert.True(cabecera.ExisteFichero)
        End Using
    End Sub

    ''' <summary>
    ''' Works only in memory. The two lines add up to 500.005, which is expected back as 500.01, so
    ''' the half cent is rounded up.
    ''' </summary>
    <Fact>
    Public Sub BaseLessIncidentsOfBrokenDownLinesOnly()
        Dim cabecera As New NOMINATRABAJADORCABECERA
        Dim cotiza As New CONCEPTOSGENERALES With {.COTIZASEGURIDADSOCIAL = True}
        Linea(cabecera, cotiza, 100.005D)
        Dim desglosada = Linea(cabecera, cotiza, 400)
        desglosada.NOMINATRABAJADORLINEADESGLOSE.Add(New NOMINATRABAJADORLINEADESGLOSE With {.CODIGOCONCEPTOGENERAL = "A1"})
        desglosada.NOMINATRABAJADORLINEADESGLOSE.Add(New NOMINATRABAJADORLINEADESGLOSE With {.CODIGOCONCEPTOGENERAL = "ZZ"})
        cabecera.INCIDENCIAS.Add(New INCIDENCIAS With {.IMPORTE = 40, .CONCEPTOSGENERALES = New CONCEPTOSGENERALES With {.CODIGO = "A1"}})
        Assert.Equal(500.01, cabecera.IMPORTEINTERVIENEBASE, 10)
        ' Only once TIENEDESGLOSE is set does the incident of concept A1 (40), matching one
        ' breakdown code, come off: 500.01 − 40 = 460.01. The ZZ breakdown has no incident, so it
        ' takes nothing away.
        desglosada.TIENEDESGLOSE = True
        Assert.Equal(460.01, cabecera.IMPORTEINTERVIENEBASE, 10)
    End Sub

    ''' <summary>
    ''' The slice of type 702 gives a computed worker total of 10. Assigning a total, even 0,
    ''' replaces the computed value for every total set here.
    ''' </summary>
    <Fact>
    Public Sub HandSetTotalsWinOverTheComputedOnes()
        Dim cabecera As New NOMINATRABAJADORCABECERA
        Dim periodo As New PERIODOSSILTRA
        cabecera.PERIODOSSILTRA.Add(periodo)
        Tramo(periodo, "702", 10)
        Assert.Equal(10, cabecera.SUMACONCEPTO702IMPORTETRABAJADOR)
        cabecera.SUMACONCEPTO702IMPORTETRABAJADOR = 0
        Assert.Equal(0, cabecera.SUMACONCEPTO702IMPORTETRABAJADOR)
        cabecera.SUMACONCEPTO200IMPORTE = 0
        Assert.Equal(0, cabecera.SUMACONCEPTO200IMPORTE)
        cabecera.SUMACONCEPTO998IMPORTEGLOBALPOS = 50
        Assert.Equal(50, cabecera.SUMACONCEPTO998IMPORTEGLOBALPOS)
        cabecera.SUMACONCEPTO998IMPORTEEMPRESAPOS = 40
        Assert.Equal(40, cabecera.SUMACONCEPTO998IMPORTEEMPRESAPOS)
    End Sub

    <Fact>
    Public Sub ExisteFicheroNeedsAStoredFile()
        ' Opening and disposing a context makes sure the database exists before ExisteFichero is
        ' checked.
        BaseDeDatos.Contexto().Dispose()
        Assert.False(New NOMINATRABAJADORCABECERA().ExisteFichero)
        ' No FICHEROS row has id 99999, so an id that points at no stored file also gives False.
        Assert.False(New NOMINATRABAJADORCABECERA With {.IDFICHERONOMINA = 99999}.ExisteFichero)
    End Sub

End Class
