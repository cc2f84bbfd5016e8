''' <summary>
''' Starts the SQL Server stand-in on the settings' port with the project's schema and a fresh
''' database, once for all the tests, which share it and run one after another.
''' </summary>
Public Class Database
    Implements IDisposable

    Private ReadOnly server As New TdsServer(1433, {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "metallica.sql")})

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of Database)
End Class
