Imports System.Data.Entity
Imports System.Data.Entity.Core.Common
Imports System.Data.SQLite
Imports System.Data.SQLite.EF6

''' <summary>
''' Registers SQLite, which stands in for the Oracle server, as the ADO.NET factory and the Entity
''' Framework provider of the model (invariant names System.Data.SQLite and System.Data.SQLite.EF6).
''' parlamentoEntities puts it in force before its first use, so a caller needs only a connection
''' string.
''' </summary>
Friend NotInheritable Class ConfiguracionSQLite
    Inherits DbConfiguration

    Public Sub New()
        Dim servicios = CType(SQLiteProviderFactory.Instance.GetService(GetType(DbProviderServices)), DbProviderServices)
        SetProviderFactory("System.Data.SQLite", SQLiteFactory.Instance)
        SetProviderFactory("System.Data.SQLite.EF6", SQLiteProviderFactory.Instance)
        SetProviderServices("System.Data.SQLite", servicios)
        SetProviderServices("System.Data.SQLite.EF6", servicios)
    End Sub

End Class
