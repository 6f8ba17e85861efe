Imports meldeVel
Imports Xunit

''' <summary>
''' Payroll runs and budget lines, administrative history and lookups, files held
''' with a record.
''' </summary>
Public Class AdministrationTests

    ''' <summary>
    ''' Writes a payroll run and a budget concept with one per-post-type line in one context, then
    ''' reads them back in a second one to check the derived description and the short aliases.
    ''' </summary>
    <Fact>
    Public Sub PayrollRunsAndBudgetLinesAreReadBack()
        Using bd = BaseDeDatos.Contexto()
            bd.AddToNOMINAS(New NOMINAS With {.AÑO = 2024, .MES = 6, .DESCRIPCION = "Extra junio",
                .SITUACIONNOMINA = New ENUMERACIONES With {.DESCRIPCION = "Abierta"}, .TIPONOMINA = New ENUMERACIONES With {.DESCRIPCION = "Extra"}})
            bd.SaveChanges()
            Dim concepto As New CONCEPTOSGENERALES With {.NOMBRE = "Complemento", .APLICACIONPRESUPUESTARIAEVENTUAL = "01.111A.120"}
            concepto.CONCEPTOSTIPOSPUESTOSTRABAJO.Add(New CONCEPTOSTIPOSPUESTOSTRABAJO With {.CONCEPTOAPLICACIONPRESUPUESTARIA = "01.111A.121",
                .TIPOSPUESTOSTRABAJO = New TIPOSPUESTOSTRABAJO With {.DESCRIPCION = "Ujier"}})
            bd.AddToCONCEPTOSGENERALES(concepto)
            bd.SaveChanges()
        End Using
        ' A fresh context, so the assertions see what was stored and reloaded rather than the
        ' objects added above.
        Using bd = BaseDeDatos.Contexto()
            Dim nomina = bd.NOMINAS.Single(Function(x) x.DESCRIPCION = "Extra junio")
            ' The expected text is year, two-digit month, " - " and the description: 2024 and 6
            ' with "Extra junio" give "2024 06 - Extra junio".
            Assert.Equal("2024 06 - Extra junio", nomina.DESCRIPCIONDETALLADA)
            Assert.Equal("Abierta", nomina.SITUACIONNOMINA.DESCRIPCION)
            ' The type key is expected to match the key of the enumeration saved with the run.
            Assert.Equal(nomina.TIPONOMINA.IDENUMERACION, nomina.IDTIPO)
            Dim concepto = bd.CONCEPTOSGENERALES.Single(Function(x) x.NOMBRE = "Complemento")
            ' APLPRESEVENTUAL here and CONCEPTOAPLPRES below are expected to hand back the
            ' longer-named values set before saving.
            Assert.Equal("01.111A.120", concepto.APLPRESEVENTUAL)
            Dim linea = concepto.CONCEPTOSTIPOSPUESTOSTRABAJO.Single()
            Assert.Equal("01.111A.121", linea.CONCEPTOAPLPRES)
            Assert.Equal("Ujier", linea.TIPOSPUESTOSTRABAJO.DESCRIPCION)
        End Using
    End Sub

    <Fact>
    Public Sub AdministrativeHistoryReadsItsCauseGroupAndKeyAliases()
        Using bd = BaseDeDatos.Contexto()
            Dim motivo As New MOTIVOS_ADMINISTRATIVOS With {.DESCRIPCION = "Toma de posesión",
                .TIPOAPTOSADMINISTRATIVOS = New TIPOAPTOSADMINISTRATIVOS With {.DESCRIPCION = "Alta"}}
            bd.AddToVIDA_ADMINISTRATIVA(New VIDA_ADMINISTRATIVA With {.NRP = "123456789012A", .OBSERVACIONES = "Historia", .MOTIVOS_ADMINISTRATIVOS = motivo})
            bd.AddToDEDUCCIONESRETENCIONESJUDICI(New DEDUCCIONESRETENCIONESJUDICI With {.SALDO = 77})
            bd.SaveChanges()
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim vida = bd.VIDA_ADMINISTRATIVA.Single(Function(x) x.OBSERVACIONES = "Historia")
            Assert.Equal("Toma de posesión", vida.CAUSA)
            Assert.Equal("Alta", vida.MOTIVOS_ADMINISTRATIVOS.TIPMOT)
            ' For a registry number ending in the single letter "A", the expected group is "A1".
            Assert.Equal("A1", vida.DESGRU1)
            Dim deduccion = bd.DEDUCCIONESRETENCIONESJUDICI.Single(Function(x) x.SALDO = 77)
            ' The short key alias must equal the full key, and saving must have given that key a
            ' positive value.
            Assert.Equal(deduccion.IDDEDUCCRETENJUDI, deduccion.IDDEDUCCIONESRETENCIONESJUDICIALES)
            Assert.True(deduccion.IDDEDUCCIONESRETENCIONESJUDICIALES > 0)
        End Using
    End Sub

    <Fact>
    Public Sub GroupComesFromTheRegistryNumber()
        ' Expected groups follow the text after the first twelve characters: nothing there, or no
        ' number at all, gives ""; "C1XYZ" gives "C1"; "I1" and "I" give "I", while "I2" stays
        ' "I2".
        Assert.Equal("", New VIDA_ADMINISTRATIVA With {.NRP = "123456789012"}.DESGRU1)
        Assert.Equal("C1", New VIDA_ADMINISTRATIVA With {.NRP = "123456789012C1XYZ"}.DESGRU1)
        Assert.Equal("I", New VIDA_ADMINISTRATIVA With {.NRP = "123456789012I1"}.DESGRU1)
        Assert.Equal("I", New VIDA_ADMINISTRATIVA With {.NRP = "123456789012I"}.DESGRU1)
        Assert.Equal("", New VIDA_ADMINISTRATIVA().DESGRU1)
        Assert.Equal("I2", New VIDA_ADMINISTRATIVA With {.NRP = "123456789012I2"}.DESGRU1)
        ' A record with no motive gives an empty cause, but a motive with no type gives Nothing
        ' for TIPMOT.
        Assert.Equal("", New VIDA_ADMINISTRATIVA().CAUSA)
        Assert.Null(New MOTIVOS_ADMINISTRATIVOS().TIPMOT)
    End Sub

    <Fact>
    Public Sub TrainingHoldsAFileByPathOrBytes()
        Dim formacion As New FORMACION
        ' Neither a missing nor an empty path counts as a file, while any byte array does, even an
        ' empty one; a non-empty path alone also does.
        Assert.False(formacion.ContieneFichero)
        formacion.RUTA = ""
        Assert.False(formacion.ContieneFichero)
        formacion.Ficherotmp = New Byte() {}
        Assert.True(formacion.ContieneFichero)
        Dim conRuta As New FORMACION With {.RUTA = "titulo.pdf"}
        Assert.True(conRuta.ContieneFichero)
    End Sub

End Class
