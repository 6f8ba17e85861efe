Imports System.Data.Entity.Core.EntityClient
Imports meldeVel
Imports Xunit

''' <summary>
''' Tests the entity context itself: that every set can be queried, that rows can be navigated
''' across contexts, that other ways of connecting work, and that the key sequence can be reset.
''' </summary>
Public Class ContextoTests

    ''' <summary>
    ''' Reflection finds each ObjectSet property and enumerates it, which runs one query per set
    ''' against the schema built from Model.sql. The loop body is empty because the test only checks
    ''' that no query throws.
    ''' </summary>
    <Fact>
    Public Sub EveryEntitySetCanBeQueried()
        Using bd = BaseDeDatos.Contexto()
            For Each propiedad In GetType(parlamentoEntities).GetProperties()
                If propiedad.PropertyType.IsGenericType AndAlso propiedad.PropertyType.Name.StartsWith("ObjectSet") Then
                    Dim conjunto = CType(propiedad.GetValue(bd), IEnumerable)
                    For Each fila In conjunto
                    Next
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The persona and its attendance are saved through the persona's collection alone. Reading
    ''' them back in a new context checks that navigation works both ways: from the attendance up to
    ''' PERSONAS and back down to its ASISTENCIAS.
    ''' </summary>
    <Fact>
    Public Sub RowsSavedInOneContextAreReadAndNavigatedInAnother()
        Dim id As Integer
        Using bd = BaseDeDatos.Contexto()
            Dim persona As New PERSONAS With {.NOMBRE = "Ana", .APELLIDOS = "Ruiz"}
            persona.ASISTENCIAS.Add(New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 3, 4), .HORAINICIOMAÑANASTRING = "08:15"})
            bd.AddToPERSONAS(persona)
            bd.SaveChanges()
            id = persona.IDPERSONA
        End Using
        Using bd = BaseDeDatos.Contexto()
            Dim asistencia = bd.ASISTENCIAS.Single(Function(x) x.IDPERSONA = id)
            Assert.Equal("Ana", asistencia.PERSONAS.NOMBRE)
            Assert.Equal("08:15", asistencia.PERSONAS.ASISTENCIAS.Single().HORAINICIOMAÑANASTRING)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectionStringAndEntityConnectionReachTheSameDatabase()
        ' The hand-built string uses |DataDirectory|, which BaseDeDatos pointed at the run's
        ' temporary folder, so it must reach the same file as the default context.
        Dim cadena = "metadata=res://*/Model.csdl|res://*/Model.ssdl|res://*/Model.msl;provider=System.Data.SQLite.EF6;" &
                     "provider connection string='data source=|DataDirectory|parlamento-tests.db'"
        Using bd = BaseDeDatos.Contexto()
            bd.AddToFIESTAS(New FIESTAS With {.DESCRIPCION = "Constructores"})
            bd.SaveChanges()
        End Using
        Using bd As New parlamentoEntities(cadena)
            Assert.True(bd.FIESTAS.Any(Function(x) x.DESCRIPCION = "Constructores"))
        End Using
        ' The second form passes an already-built EntityConnection instead of a string; both forms
        ' must see the row saved above.
        Using conexion As New EntityConnection(cadena), bd As New parlamentoEntities(conexion)
            Assert.True(bd.FIESTAS.Any(Function(x) x.DESCRIPCION = "Constructores"))
        End Using
    End Sub

    ''' <summary>
    ''' RESET_SEQUENCE7 returns 1 for the FIESTAS table. After the sequence is set to 500, the next
    ''' key handed out is 501.
    ''' </summary>
    <Fact>
    Public Sub ResetSequenceSetsTheNextKey()
        Using bd = BaseDeDatos.Contexto()
            Assert.Equal(1, bd.RESET_SEQUENCE7("FIESTAS", 500))
            Dim fiesta As New FIESTAS With {.FECHA = New Date(2024, 12, 25)}
            bd.AddToFIESTAS(fiesta)
            bd.SaveChanges()
            Assert.Equal(501, fiesta.IDFIESTA)
        End Using
    End Sub

End Class
