<Collection("Database")>
Public Class DataSetTests
    <Fact>
    Public Sub DsMetallicaAdaptersFillFindInsertUpdateAndDelete()
        Dim shows As New dsMetallicaTableAdapters.ShowTableAdapter()
        Assert.Equal(1, shows.Insert(1983, 7, 9, "Chicago", "IL", "USA", "Aragon", Nothing, False))
        Dim number As Integer = shows.GetIdentity()
        Assert.Equal("Aragon", shows.Find(number)(0).Venue)
        ' The arguments are the nine new column values and the number, then the nine values as
        ' inserted (Notes Nothing, Verified False) and the number again. Expecting 1 shows the
        ' call found and changed exactly the stored row.
        Assert.Equal(1, shows.Update(1983, 7, 9, "Chicago", "IL", "USA", "Aragon Ballroom", "opening", True, number, 1983, 7, 9, "Chicago", "IL", "USA", "Aragon", Nothing, False, number))
        Dim ds As New dsMetallica()
        shows.Fill(ds.Show)
        Assert.Equal("Aragon Ballroom", ds.Show.FindByShowNumber(number).Venue)

        Dim setlists As New dsMetallicaTableAdapters.SetlistTableAdapter()
        setlists.Fill(ds.Setlist)
        Dim lst As dsMetallica.SetlistRow = ds.Setlist.NewSetlistRow()
        lst.ShowNumber = number
        lst.Song01 = 1
        lst.Song02 = 2
        ds.Setlist.AddSetlistRow(lst)
        ' The added row is in state Added, so Update sends an INSERT and returns 1 affected row.
        Assert.Equal(1, setlists.Update(ds.Setlist))
        ' The row's SetlistNumber must equal what the database gave the new row, so Update has to
        ' refresh the added row with its new number.
        Assert.Equal(lst.SetlistNumber, setlists.FindByShow(number)(0).SetlistNumber)
        lst.Song03 = 3
        Assert.Equal(1, setlists.Update(ds.Setlist))
        Assert.Equal(3, setlists.Find(lst.SetlistNumber)(0).Song03)
        Dim setlistNumber As Integer = lst.SetlistNumber
        ' Delete only marks the row as Deleted; the following Update sends the DELETE.
        lst.Delete()
        Assert.Equal(1, setlists.Update(ds.Setlist))
        Assert.Equal(0, setlists.Find(setlistNumber).Count)

        Assert.Equal(1, shows.Delete(number, 1983, 7, 9, "Chicago", "IL", "USA", "Aragon Ballroom", "opening", True))
        ' Exists gives its scalar as Object, hence CInt before comparing with 0.
        Assert.Equal(0, CInt(shows.Exists(number)))
    End Sub

    <Fact>
    Public Sub MetDataSetShowAdapterKeepsTheSetlistNumber()
        Dim shows As New metDataSetTableAdapters.ShowTableAdapter()
        ' This Insert takes a tenth argument, the SetlistNumber 7, and State is Nothing.
        Assert.Equal(1, shows.Insert(1991, 8, 17, "Castle Donington", Nothing, "England", "Donington Park", Nothing, True, 7))
        Dim number As Integer = shows.GetIdentity()
        Assert.Equal(1, CInt(shows.Exists(number)))
        Assert.Equal(7, shows.Find(number)(0).SetlistNumber)

        Dim ds As New metDataSet()
        shows.Fill(ds.Show)
        Dim row As metDataSet.ShowRow = ds.Show.FindByShowNumber(number)
        ' Editing the filled row puts it in state Modified, so the next Update writes the new
        ' SetlistNumber 8.
        row.SetlistNumber = 8
        Assert.Equal(1, shows.Update(ds.Show))
        Assert.Equal(8, shows.Find(number)(0).SetlistNumber)
        row.Delete()
        Assert.Equal(1, shows.Update(ds.Show))
        Assert.Equal(0, CInt(shows.Exists(number)))
    End Sub
End Class
