Imports meldeVel
Imports Xunit

Public Class UtilidadesTests

    <Fact>
    Public Sub AñadeLogRestStoresTheActivityRow()
        Dim momento = New DateTime(2024, 5, 6, 10, 30, 0)
        ' The write and the read sit in separate Using blocks, so the read only starts after the
        ' writing context has been disposed.
        Using bd = BaseDeDatos.Contexto()
            Utilidades.AñadeLogRest(bd, New RegistroActividadRest With {.Usuario = "ana", .FechaHora = momento,
                .OperacionInvocada = "GET /personas", .ParametrosConsulta = "id=1", .Respuesta = "200", .Errores = "ninguno"})
        End Using
        Using bd = BaseDeDatos.Contexto()
            ' Single fails the test when zero or several rows match, so each test filters on its
            ' own operation text.
            Dim fila = bd.REGISTRODEACTIVIDADREST.Single(Function(x) x.OPERACIONINVOCADA = "GET /personas")
            ' The key is not set in the input, so a positive value shows one was assigned on
            ' insert.
            Assert.True(fila.IDREGISTROACTIVIDAD > 0)
            Assert.Equal("ana", fila.USUARIO)
            ' FECHAHORA is nullable, and .Value throws if no timestamp was stored.
            Assert.Equal(momento, fila.FECHAHORA.Value)
            Assert.Equal("id=1", fila.PARAMETROSCONSULTA)
            Assert.Equal("200", fila.RESPUESTA)
            Assert.Equal("ninguno", fila.ERRORES)
        End Using
    End Sub

    <Fact>
    Public Sub AñadeLogRestTakesTheUserFromJwtWhenUsuarioIsUnset()
        Using bd = BaseDeDatos.Contexto()
            ' Only JWT is given and Usuario is left unset, and the stored user is expected to come
            ' from JWT.
            Utilidades.AñadeLogRest(bd, New RegistroActividadRest With {.JWT = "luis", .OperacionInvocada = "GET /correos"})
        End Using
        Using bd = BaseDeDatos.Contexto()
            Assert.Equal("luis", bd.REGISTRODEACTIVIDADREST.Single(Function(x) x.OPERACIONINVOCADA = "GET /correos").USUARIO)
        End Using
    End Sub

End Class
