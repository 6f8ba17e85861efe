Imports System.Text.Json
Imports meldeVel
Imports meldeVel.HojaAcreDato
Imports Xunit

''' <summary>
''' The REST layer's data shapes are built, constructed and serialized.
''' </summary>
Public Class ShapesTests

    ''' <summary>
    ''' System.Text.Json serializes and reads back a listing nested five levels deep: departments,
    ''' people, date and shift, and punches. The deepest Saldo comes through only if every list
    ''' along the path can be set.
    ''' </summary>
    <Fact>
    Public Sub ShapesSurviveAJsonRoundTrip()
        Dim listado As New ListadoPicadasEntreFechas With {.FechaInicio = "01/03/2024", .HorasTraPeriodo = 7.5,
            .ListaDepartamento = New List(Of Departamento) From {New Departamento With {.NombreDepartamento = "Ujieres",
                .LisPersonas = New List(Of PersonaCH) From {New PersonaCH With {.ApellidosNombre = "Ruiz, Ana",
                    .LisFechasTurnos = New List(Of FechaTurno) From {New FechaTurno With {.DesFechaTurno = "01/03 Mañana",
                        .LisPicadasAsistencias = New List(Of PicadaAsistencia) From {New PicadaAsistencia With {.Hora = "08:00", .Saldo = "-00:15"}}}}}}}}}
        Dim copia = JsonSerializer.Deserialize(Of ListadoPicadasEntreFechas)(JsonSerializer.Serialize(listado))
        Assert.Equal("-00:15", copia.ListaDepartamento(0).LisPersonas(0).LisFechasTurnos(0).LisPicadasAsistencias(0).Saldo)
        ' Virtual is never set, so after the round trip it keeps its default of False.
        Dim hoja = JsonSerializer.Deserialize(Of HAD)(JsonSerializer.Serialize(New HAD With {.Nif = "1Z", .Puestos = New List(Of Puesto) From {New Puesto With {.Nivel = "22"}}}))
        Assert.False(hoja.Puestos(0).Virtual)
        Dim registro As New RegistroLog
        ' CamposLog is added to without being assigned, so a new RegistroLog already holds a list.
        registro.CamposLog.Add(New CampoLog With {.NombreCampo = "NIF", .ValorNuevo = "1Z"})
        Assert.Equal("1Z", JsonSerializer.Deserialize(Of RegistroLog)(JsonSerializer.Serialize(registro)).CamposLog.Single().ValorNuevo)
        ' The type has to be marked serializable.
        Assert.True(GetType(RegistroActividadRest).IsSerializable)
    End Sub

End Class
