Imports System.Data.SQLite
Imports System.IO
Imports meldeVel
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests' database: a new SQLite file made once per run from the shipped Model.sql, in the
''' folder that |DataDirectory| in App.config names, so that New parlamentoEntities() reaches it.
''' </summary>
Public Module BaseDeDatos

    Private ReadOnly Creada As Boolean = Crear()

    Private Function Crear() As Boolean
        Dim carpeta = Path.Combine(Path.GetTempPath(), "meldeVel-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(carpeta)
        AppDomain.CurrentDomain.SetData("DataDirectory", carpeta & Path.DirectorySeparatorChar)
        Using conexion As New SQLiteConnection("data source=" & Path.Combine(carpeta, "parlamento-tests.db"))
            conexion.Open()
            Using comando = conexion.CreateCommand()
                comando.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "Model.sql"))
                comando.ExecuteNonQuery()
            End Using
        End Using
        Return True
    End Function

    ''' <summary>
    ''' A context over the tests' database, built from the configuration as a caller builds it.
    ''' </summary>
    Public Function Contexto() As parlamentoEntities
        If Not Creada Then Throw New InvalidOperationException()
        Return New parlamentoEntities()
    End Function

End Module
