''' <summary>
''' Tests the Setlist component against the shared database. NewSetlist saves a fresh show for each
''' setlist, so lookups by show hit exactly one setlist. Because other tests' rows stay in the
''' database, counts are compared with values taken before or computed the same way.
''' </summary>
<Collection("Database")>
Public Class SetlistTests
    ''' <summary>A new Setlist component for a new show, filled with the given song numbers from Song01 on.</summary>
    Private Shared Function NewSetlist(ByVal ParamArray songs As Integer()) As Setlist
        Dim lst As New Setlist()
        lst.ShowNumber = Database.SavedShow("Setlist city")
        For i As Integer = 0 To songs.Length - 1
            ' Builds the property name from the index: i = 0 gives "Song01" and i = 9 gives
            ' "Song10". The value is then set through late binding.
            CallByName(lst, "Song" & (i + 1).ToString("00"), CallType.Let, songs(i))
        Next
        Return lst
    End Function

    <Fact>
    Public Sub SaveStoresTheSetlistAndLeavesZeroSlotsEmpty()
        Dim errors As New List(Of String)
        Dim lst As Setlist = NewSetlist(1, 2, 0, 4)
        AddHandler lst.DBError, AddressOf errors.Add
        lst.Save()

        Dim stored As New Setlist()
        stored.Item(lst.SetlistNumber)
        Assert.Empty(errors)
        ' Slot 3 was given 0 and reads back as 0.
        Assert.Equal({lst.ShowNumber, 1, 2, 0, 4, 0}, {stored.ShowNumber, stored.Song01, stored.Song02, stored.Song03, stored.Song04, stored.Song05})
        Dim row As DataRow = New dsMetallicaTableAdapters.SetlistTableAdapter().Find(lst.SetlistNumber).Rows(0)
        ' In the table itself the zero slot and the never-set Song25 are NULL, not 0.
        Assert.Equal(DBNull.Value, row("Song03"))
        Assert.Equal(DBNull.Value, row("Song25"))
    End Sub

    <Fact>
    Public Sub SetlistsAreFoundByNumberAndByShow()
        Dim lst As Setlist = NewSetlist(5, 3)
        lst.Save()
        Dim other As New Setlist()
        Assert.True(other.Exists(lst.SetlistNumber))
        ' Adding 1000 is meant to give a number that is not in use.
        Assert.False(other.Exists(lst.SetlistNumber + 1000))
        Assert.True(other.ExistsByShow(lst.ShowNumber))
        Assert.False(other.ExistsByShow(999999))
        Assert.Equal(lst.SetlistNumber, other.GetSetlistNumberByShow(lst.ShowNumber))
    End Sub

    <Fact>
    Public Sub ItemReadsEverySlotFromTheLoadedRow()
        Dim longer As Setlist = NewSetlist(1, 2, 3, 4, 5, 1, 2, 3, 4, 5)
        longer.Save()
        Dim shorter As Setlist = NewSetlist(3, 2)
        shorter.Save()

        Dim lst As New Setlist()
        lst.Item(longer.SetlistNumber)
        ' The second Item has to overwrite every slot. Song10 was 5 after the first load and must
        ' read 0 once the two-song setlist is loaded.
        lst.Item(shorter.SetlistNumber)
        Assert.Equal({3, 2, 0, 0}, {lst.Song01, lst.Song02, lst.Song03, lst.Song10})
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteWorkOnANewComponent()
        Dim saved As Setlist = NewSetlist(1, 2)
        saved.Save()

        Dim lst As New Setlist()
        lst.Item(saved.SetlistNumber)
        lst.Song02 = 5
        lst.Song03 = 4
        Assert.True(lst.Update())
        Dim stored As New Setlist()
        stored.Item(saved.SetlistNumber)
        Assert.Equal({1, 5, 4}, {stored.Song01, stored.Song02, stored.Song03})

        Assert.True(New Setlist().Delete(saved.SetlistNumber))
        Assert.False(stored.Exists(saved.SetlistNumber))
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteOfAnUnknownSetlistRaiseDBErrorAndReturnFalse()
        Dim errors As New List(Of String)
        Dim lst As New Setlist()
        AddHandler lst.DBError, AddressOf errors.Add
        lst.SetlistNumber = 999999
        Assert.False(lst.Update())
        Assert.False(lst.Delete(999999))
        ' Both failures raise DBError with the same text, and the two methods return False instead
        ' of throwing.
        Assert.Equal({"Your information was not found!", "Your information was not found!"}, errors)
    End Sub

    <Fact>
    Public Sub StatisticsCountSongsInAnySlotAndSetlists()
        Dim lst As New Setlist()
        ' Counted first because earlier tests may have stored song 4 already.
        Dim before As Integer = lst.NumTimesPlayed(4)
        Dim last As Setlist = NewSetlist(1)
        last.Song25 = 4
        last.Save()
        NewSetlist(4, 4).Save()
        NewSetlist(2).Save()

        ' Three setlists with song 4 are added but only two are counted. One has it only in
        ' Song25, which counts once. Another has it in two slots and still counts once. So
        ' NumTimesPlayed counts setlists containing the song, not slots: 1 + 1 = 2.
        Assert.Equal(before + 2, lst.NumTimesPlayed(4))
        Assert.Equal(lst.GetAll().Rows.Count, lst.NumberOfSetlists())
    End Sub
End Class
