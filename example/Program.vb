' The example: a caller's part, as the program's forms play it, against the database that run.sh
' starts: check a login, save a show and its setlist, read them back with the song names, and print
' the counts and how often a song was played.
Module Program
    Private Sub ReportDBError(ByVal message As String)
        Console.WriteLine("DBError: " & message)
    End Sub

    Sub Main()
        Dim usr As New User()
        Console.WriteLine("Login lars/ulrich: " & usr.CheckLogin("lars", "ulrich"))
        Console.WriteLine("Login lars/wrong: " & usr.CheckLogin("lars", "wrong"))

        Dim shw As New Show()
        AddHandler shw.DBError, AddressOf ReportDBError
        shw.Year = 1986
        shw.Month = 9
        shw.Day = 26
        shw.City = "Stockholm"
        shw.Country = "Sweden"
        shw.Venue = "Solnahallen"
        shw.Verified = True
        shw.Save()

        Dim lst As New Setlist()
        AddHandler lst.DBError, AddressOf ReportDBError
        lst.ShowNumber = shw.ShowNumber
        lst.Song01 = 1
        lst.Song02 = 2
        lst.Song03 = 4
        lst.Song04 = 3
        lst.Song05 = 5
        lst.Save()

        Dim stored As New Show()
        stored.Item(shw.ShowNumber)
        Console.WriteLine("Show " & stored.ShowNumber & ": " & stored.Year & "-" & stored.Month & "-" & stored.Day & ", " & stored.Venue & ", " & stored.City & ", " & stored.Country)
        Dim played As New Setlist()
        played.Item(played.GetSetlistNumberByShow(stored.ShowNumber))
        Dim sng As New Song()
        For Each number As Integer In {played.Song01, played.Song02, played.Song03, played.Song04, played.Song05, played.Song06}
            If number <> 0 Then Console.WriteLine("  " & sng.GetName(number))
        Next
        Console.WriteLine("Shows: " & stored.NumberOfShows() & ", setlists: " & played.NumberOfSetlists())
        Console.WriteLine(sng.GetName(2) & " played " & played.NumTimesPlayed(2) & " time(s)")
    End Sub
End Module
