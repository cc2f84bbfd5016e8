''' <summary>
''' Checks the Song and User components against the songs and the lars/ulrich user that the test
''' database is loaded with: lookup by key, name lookup, Item loading, counts, and CheckLogin
''' accepting only the matching password.
''' </summary>
<Collection("Database")>
Public Class SongAndUserTests
    <Fact>
    Public Sub SongsAreFoundNamedAndCounted()
        Dim sng As New Song()
        Assert.True(sng.Exists(2))
        Assert.False(sng.Exists(99))
        Assert.Equal("Master of Puppets", sng.GetName(2))
        sng.Item(5)
        Assert.Equal(5, sng.SongNumber)
        Assert.Equal("Seek & Destroy", sng.Name)
        Assert.Equal(5, sng.GetAll().Rows.Count)
        Assert.Equal(4, sng.NumberOfSongs())
    End Sub

    <Fact>
    Public Sub UsersAreFoundAndLoggedIn()
        Dim usr As New User()
        Assert.True(usr.Exists("lars"))
        Assert.False(usr.Exists("james"))
        usr.Item("lars")
        Assert.Equal({"lars", "ulrich"}, {usr.Username, usr.Password})
        Assert.True(usr.CheckLogin("lars", "ulrich"))
        Assert.False(usr.CheckLogin("lars", "hetfield"))
    End Sub
End Class
