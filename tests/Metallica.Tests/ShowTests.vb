<Collection("Database")>
Public Class ShowTests
    Private Shared Function NewShow(ByVal city As String) As Show
        Dim shw As New Show()
        shw.Year = 1986
        shw.Month = 9
        shw.Day = 26
        shw.City = city
        shw.State = Nothing
        shw.Country = "Sweden"
        shw.Venue = "Solnahallen"
        shw.Notes = "last show with Cliff"
        shw.Verified = True
        Return shw
    End Function

    <Fact>
    Public Sub SaveStoresTheShowUnderItsNewNumber()
        Dim errors As New List(Of String)
        Dim shw As Show = NewShow("Stockholm")
        AddHandler shw.DBError, AddressOf errors.Add
        shw.Save()

        Dim stored As New Show()
        stored.Item(shw.ShowNumber)
        Assert.Empty(errors)
        Assert.True(shw.ShowNumber > 0)
        Assert.Equal("Stockholm", stored.City)
        Assert.Equal("Solnahallen", stored.Venue)
        Assert.Equal(1986, stored.Year)
        Assert.Null(stored.State)
        Assert.True(stored.Verified)
    End Sub
End Class
