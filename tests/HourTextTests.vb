Imports meldeVel
Imports Xunit

Public Class HourTextTests

    ''' <summary>
    ''' Hour texts are signed and not wrapped at 24: "-03:45" is stored as negative ticks in
    ''' SALDOSEMESTRE_D, and 1 day 2 h 15 min is written as "26:15" and read back as 26 hours.
    ''' Setting the text to Nothing clears both the text and the stored value.
    ''' </summary>
    <Fact>
    Public Sub BalancesBeyondADayNegativeAndEmptyRoundTrip()
        Dim horas As New HORASMES
        horas.SALDOSEMESTRESTRING = "-03:45"
        Assert.Equal(-New TimeSpan(3, 45, 0).Ticks, CLng(horas.SALDOSEMESTRE_D))
        Assert.Equal("-03:45", horas.SALDOSEMESTRESTRING)
        horas.HORASJORNADAHABITUAL = New TimeSpan(1, 2, 15, 0)
        Assert.Equal("26:15", horas.HORASJORNADAHABITUALSTRING)
        horas.HORASJORNADAHABITUALSTRING = "26:15"
        Assert.Equal(New TimeSpan(26, 15, 0), horas.HORASJORNADAHABITUAL)
        horas.SALDOADETRAERSTRING = Nothing
        Assert.Null(horas.SALDOADETRAER_D)
        Assert.Null(horas.SALDOADETRAERSTRING)
    End Sub

    ''' <summary>
    ''' Text that is not an hour throws FormatException, and the stored value stays Nothing.
    ''' </summary>
    <Fact>
    Public Sub TextThatIsNoHourIsRefused()
        Dim horas As New HORASMES
        Assert.Throws(Of FormatException)(Sub() horas.SALDOSEMESTRESTRING = "mañana")
        Assert.Null(horas.SALDOSEMESTRE_D)
    End Sub

End Class
