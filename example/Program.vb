Imports System.Data.SQLite
Imports System.IO
Imports meldeVel

''' <summary>
''' The library's example caller: makes a database from the shipped schema, saves a person with an
''' attendance and a holiday, reads them back in a new context and resets a sequence.
''' </summary>
Module Program

    Sub Main()
        Dim carpeta = AppContext.BaseDirectory
        ' Connection strings that use the DataDirectory substitution resolve to the program's
        ' output folder, where the example database is created.
        AppDomain.CurrentDomain.SetData("DataDirectory", carpeta)
        Dim fichero = Path.Combine(carpeta, "parlamento-ejemplo.db")
        ' File.Delete does not throw when the file is missing, so each run starts from a new,
        ' empty database.
        File.Delete(fichero)
        Using conexion As New SQLiteConnection("data source=" & fichero)
            conexion.Open()
            Using comando = conexion.CreateCommand()
                comando.CommandText = File.ReadAllText(Path.Combine(carpeta, "Model.sql"))
                ' The whole schema script runs as one command, so the tables exist before any
                ' context opens.
                comando.ExecuteNonQuery()
            End Using
        End Using

        Using bd As New parlamentoEntities()
            Dim persona As New PERSONAS With {.NOMBRE = "Ana", .APELLIDOS = "Ruiz Gil"}
            ' The attendance is linked only through the person's collection, so adding the person
            ' also adds it.
            persona.ASISTENCIAS.Add(New ASISTENCIAS With {.FECHAOCURRENCIA = New Date(2024, 12, 25), .HORAINICIOMAÑANASTRING = "08:30", .HORAFINMAÑANASTRING = "14:45"})
            bd.AddToPERSONAS(persona)
            bd.AddToFIESTAS(New FIESTAS With {.FECHA = New Date(2024, 12, 25), .DESCRIPCION = "Navidad"})
            bd.SaveChanges()
        End Using

        ' A new context has nothing cached, so these rows are read back from the database.
        Using bd As New parlamentoEntities()
            For Each asistencia In bd.ASISTENCIAS
                Console.WriteLine("{0} {1}: {2} - {3}, {4}, festivo o fin de semana: {5}", asistencia.PERSONAS.NOMBRE, asistencia.PERSONAS.APELLIDOS,
                                  asistencia.HORAINICIOMAÑANASTRING, asistencia.HORAFINMAÑANASTRING, asistencia.NOMBREMES, asistencia.SABDOMFIES)
            Next
            Console.WriteLine("RESET_SEQUENCE(""PERSONAS"", 100): {0}", bd.RESET_SEQUENCE("PERSONAS", 100))
        End Using
    End Sub

End Module
