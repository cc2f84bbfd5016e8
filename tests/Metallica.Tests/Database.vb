''' <summary>
''' Starts the SQL Server stand-in on the settings' port with the project's schema, the example's
''' songs and user, and a fresh database, once for all the tests, which share it and run one after
''' another.
''' </summary>
Public Class Database
    Implements IDisposable

    Private ReadOnly server As New TdsServer(1433, {"metallica.sql", "data.sql"}.Select(Function(f) IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, f)))

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>A new Show component filled as a form fills it, with no State.</summary>
    Public Shared Function NewShow(ByVal city As String) As Show
        Dim shw As New Show()
        shw.Year = 1986
        shw.Month = 9
        shw.Day = 26
        shw.City = city
        shw.Country = "Sweden"
        shw.Venue = "Solnahallen"
        shw.Notes = "last show with Cliff"
        shw.Verified = True
        Return shw
    End Function

    ''' <summary>Saves a new show and returns its number.</summary>
    Public Shared Function SavedShow(ByVal city As String) As Integer
        Dim shw As Show = NewShow(city)
        shw.Save()
        Return shw.ShowNumber
    End Function
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of Database)
End Class
