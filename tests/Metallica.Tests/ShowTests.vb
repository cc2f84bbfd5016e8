''' <summary>
''' Tests the Show component's Save, Item, Update, Delete, Exists and counts against the shared
''' database. Shows come from Database.NewShow or SavedShow, and a second Show instance reads them
''' back. This proves the values went through the database, not just the object.
''' </summary>
<Collection("Database")>
Public Class ShowTests
    <Fact>
    Public Sub SaveStoresTheShowUnderItsNewNumber()
        Dim errors As New List(Of String)
        Dim shw As Show = Database.NewShow("Stockholm")
        AddHandler shw.DBError, AddressOf errors.Add
        shw.Save()

        Dim stored As New Show()
        stored.Item(shw.ShowNumber)
        Assert.Empty(errors)
        Assert.True(shw.ShowNumber > 0)
        Assert.Equal({"Stockholm", "Sweden", "Solnahallen", "last show with Cliff"}, {stored.City, stored.Country, stored.Venue, stored.Notes})
        Assert.Equal({1986, 9, 26}, {stored.Year, stored.Month, stored.Day})
        ' NewShow never sets State, so the stored NULL must read back as Nothing, not an empty
        ' string.
        Assert.Null(stored.State)
        Assert.True(stored.Verified)
    End Sub

    <Fact>
    Public Sub SaveWithoutACityRaisesDBError()
        Dim errors As New List(Of String)
        Dim shw As Show = Database.NewShow(Nothing)
        AddHandler shw.DBError, AddressOf errors.Add
        shw.Save()
        Assert.Single(errors)
        ' The failed Save raises exactly one DBError and leaves ShowNumber at its default 0.
        Assert.Equal(0, shw.ShowNumber)
    End Sub

    <Fact>
    Public Sub ShowsAreCountedListedAndFound()
        Dim number As Integer = Database.SavedShow("Copenhagen")
        Dim shw As New Show()
        Assert.True(shw.Exists(number))
        Assert.False(shw.Exists(number + 1000))
        Assert.Equal(shw.GetAll().Rows.Count, shw.NumberOfShows())
        ' Rows.Find needs a primary key on the table, so GetAll must return a table keyed on
        ' ShowNumber.
        Assert.Equal("Copenhagen", shw.GetAll().Rows.Find(number)("City"))
    End Sub

    <Fact>
    Public Sub ItemReadsEveryPropertyFromTheLoadedRow()
        Dim withState As Show = Database.NewShow("San Francisco")
        withState.State = "CA"
        withState.Save()
        Dim withoutState As Integer = Database.SavedShow("Oslo")
        Dim withoutNotes As Show = Database.NewShow("Bergen")
        withoutNotes.Notes = Nothing
        withoutNotes.Save()

        Dim shw As New Show()
        shw.Item(withState.ShowNumber)
        Assert.Equal("CA", shw.State)
        ' Reusing the same instance checks that Item clears State, which was "CA" from the
        ' previous load.
        shw.Item(withoutState)
        Assert.Null(shw.State)
        shw.Item(withoutNotes.ShowNumber)
        Assert.Null(shw.Notes)
    End Sub

    <Fact>
    Public Sub UpdateWritesTheChangedShow()
        Dim shw As New Show()
        shw.Item(Database.SavedShow("Helsinki"))
        shw.City = "Turku"
        shw.Verified = False
        Assert.True(shw.Update())

        Dim stored As New Show()
        stored.Item(shw.ShowNumber)
        Assert.Equal("Turku", stored.City)
        Assert.False(stored.Verified)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheShow()
        Dim number As Integer = Database.SavedShow("Gothenburg")
        Dim shw As New Show()
        Assert.True(shw.Delete(number))
        Assert.False(shw.Exists(number))
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteOfAnUnknownShowRaiseDBErrorAndReturnFalse()
        Dim errors As New List(Of String)
        Dim shw As Show = Database.NewShow("Nowhere")
        AddHandler shw.DBError, AddressOf errors.Add
        ' Update locates the show through the ShowNumber property, while Delete takes the number
        ' as an argument. Both are pointed at 999999, which is not in use.
        shw.ShowNumber = 999999
        Assert.False(shw.Update())
        Assert.False(shw.Delete(999999))
        Assert.Equal({"Your information was not found!", "Your information was not found!"}, errors)
    End Sub
End Class
