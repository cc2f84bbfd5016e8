''' <summary>
''' Holds one show, song or user record in plain properties and moves it to and from the database
''' through table adapters, each class working on its own table. Item looks up a row by key and
''' copies its columns into the properties, while Exists, the counts and GetAll query the adapter
''' directly. Only Show writes back. Save inserts the properties as a new row and then sets
''' ShowNumber from the adapter, while Update and Delete first confirm that the key exists. Write
''' failures in Show are reported through the DBError event with a message, and Update and Delete
''' also return False.
''' </summary>
Public Class Show
    ''' <summary>
    ''' Listeners receive a readable message. Save reports any exception this way, while Update and
    ''' Delete report only a SqlException or a missing key.
    ''' </summary>
    Public Event DBError(ByVal message As String)

    Private myShowNumber As Integer
    Private myYear As Integer
    Private myMonth As Integer
    Private myDay As Integer
    Private myCity As String
    Private myState As String
    Private myCountry As String
    Private myVenue As String
    Private myNotes As String
    Private myVerified As Boolean


    Public Property ShowNumber() As Integer
        Get
            Return myShowNumber
        End Get
        Set(ByVal value As Integer)
            myShowNumber = value
        End Set
    End Property
    Public Property Year() As Integer
        Get
            Return myYear
        End Get
        Set(ByVal value As Integer)
            myYear = value
        End Set
    End Property
    Public Property Month() As Integer
        Get
            Return myMonth
        End Get
        Set(ByVal value As Integer)
            myMonth = value
        End Set
    End Property
    Public Property Day() As Integer
        Get
            Return myDay
        End Get
        Set(ByVal value As Integer)
            myDay = value
        End Set
    End Property
    Public Property City() As String
        Get
            Return myCity
        End Get
        Set(ByVal value As String)
            myCity = value
        End Set
    End Property
    Public Property State() As String
        Get
            Return myState
        End Get
        Set(ByVal value As String)
            myState = value
        End Set
    End Property
    Public Property Country() As String
        Get
            Return myCountry
        End Get
        Set(ByVal value As String)
            myCountry = value
        End Set
    End Property
    Public Property Venue() As String
        Get
            Return myVenue
        End Get
        Set(ByVal value As String)
            myVenue = value
        End Set
    End Property
    Public Property Notes() As String
        Get
            Return myNotes
        End Get
        Set(ByVal value As String)
            myNotes = value
        End Set
    End Property
    Public Property Verified() As Boolean
        Get
            Return myVerified
        End Get
        Set(ByVal value As Boolean)
            myVerified = value
        End Set
    End Property

    ''' <summary>
    ''' The adapter's Exists query yields a count, and any value above zero, such as 1 for a single
    ''' matching row, means the show is present.
    ''' </summary>
    Public Function Exists(ByVal shownumber As Integer) As Boolean
        If Me.ShowTableAdapter.Exists(shownumber) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Inserts the current property values as a new row. ShowNumber is not copied into the row and
    ''' is only set afterwards, so it is meaningful only after a successful save.
    ''' </summary>
    Public Function Save()
        Try
            ' NewRow builds a detached row with the table's schema, and AddShowRow attaches it so
            ' that Update sees it as an insertion.
            Dim shw As dsMetallica.ShowRow = Me.DsMetallica1.Show.NewRow
            shw.Item("Year") = Me.Year
            shw.Item("Month") = Me.Month
            shw.Item("Day") = Me.Day
            shw.Item("City") = Me.City
            shw.Item("State") = Me.State
            shw.Item("Country") = Me.Country
            shw.Item("Venue") = Me.Venue
            shw.Item("Notes") = Me.Notes
            shw.Item("Verified") = Me.Verified
            Me.DsMetallica1.Show.AddShowRow(shw)

            Me.ShowTableAdapter.Update(Me.DsMetallica1.Show)
        Catch e As Exception
            ' Any exception lands here, not only SQL errors. Leaving at once skips the GetIdentity
            ' step, so ShowNumber keeps its previous value.
            RaiseEvent DBError(e.Message)
            Exit Function
        End Try
        ' Runs only after Update returned without error. ShowNumber is then taken from the
        ' adapter's GetIdentity.
        Me.ShowNumber = Me.ShowTableAdapter.GetIdentity
    End Function
    ''' <summary>
    ''' Needs ShowNumber set first, for example by Item or Save, because both the existence check
    ''' and UpdateQuery use it. It is passed last, after the nine column values. Only a SqlException
    ''' is caught, so other exceptions reach the caller.
    ''' </summary>
    Public Function Update() As Boolean
        If Exists(Me.ShowNumber) Then
            Try
                Me.ShowTableAdapter.UpdateQuery(Me.Year, Me.Month, Me.Day, Me.City, Me.State, Me.Country, Me.Venue, Me.Notes, Me.Verified, Me.ShowNumber)
                Return True
            Catch sqlex As SqlClient.SqlException
                RaiseEvent DBError("Record could not be updated: " & sqlex.Message)
                Return False
            End Try
        Else
            ' A missing key is reported with the same message that Delete uses.
            RaiseEvent DBError("Your information was not found!")
            Return False
        End If
    End Function
    Public Function Delete(ByVal shownumber As Integer) As Boolean
        If Exists(shownumber) Then
            Try
                ' Fill loads the whole Show table so that Rows.Find, which searches by the table's
                ' primary key, can locate the row in memory.
                Me.ShowTableAdapter.Fill(Me.DsMetallica1.Show)
                Dim shw As DataRow = Me.DsMetallica1.Show.Rows.Find(shownumber)

                ' Delete only marks the row, and the following Update sends the removal to the
                ' database.
                shw.Delete()
                Me.ShowTableAdapter.Update(Me.DsMetallica1.Show)

                Return True
            Catch sqlex As SqlClient.SqlException
                RaiseEvent DBError("Record could not be deleted: " & sqlex.Message)
                Return False
            End Try
        Else
            RaiseEvent DBError("Your information was not found!")
            Return False
        End If
    End Function
    ''' <summary>
    ''' Replaces every property with the values from the row matching shownumber. State and Notes
    ''' may be NULL and become Nothing, while a NULL in any other column makes its CInt, CStr or
    ''' CBool conversion throw.
    ''' </summary>
    Public Function Item(ByVal shownumber As Integer)
        Dim shw As DataRow
        ' The adapter's Find returns a table, and Rows.Find then picks the row from it by primary
        ' key.
        Dim dt As DataTable = Me.ShowTableAdapter.Find(shownumber)
        shw = dt.Rows.Find(shownumber)

        Me.ShowNumber = CInt(shw.Item("ShowNumber"))
        Me.Year = CInt(shw.Item("Year"))
        Me.Month = CInt(shw.Item("Month"))
        Me.Day = CInt(shw.Item("Day"))
        Me.City = CStr(shw.Item("City"))
        Me.State = If(shw.Item("State") Is System.DBNull.Value, Nothing, CStr(shw.Item("State")))
        Me.Country = CStr(shw.Item("Country"))
        Me.Venue = CStr(shw.Item("Venue"))
        Me.Notes = If(shw.Item("Notes") Is System.DBNull.Value, Nothing, CStr(shw.Item("Notes")))
        Me.Verified = CBool(shw.Item("Verified"))
    End Function

    Public Function NumberOfShows() As Integer
        Return Me.ShowTableAdapter.NumRows
    End Function
    Public Function GetAll() As DataTable
        Return Me.ShowTableAdapter.GetData
    End Function

End Class
Public Class Song
    Public Event DBError(ByVal message As String)

    Private mySongNumber As Integer
    Private myName As String

    Public Property SongNumber() As Integer
        Get
            Return mySongNumber
        End Get
        Set(ByVal value As Integer)
            mySongNumber = value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return myName
        End Get
        Set(ByVal value As String)
            myName = value
        End Set
    End Property

    Public Function Exists(ByVal songnumber As Integer) As Boolean
        If Me.SongTableAdapter.Exists(songnumber) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function GetName(ByVal songnumber As Integer) As String
        Return Me.SongTableAdapter.GetName(songnumber)
    End Function

    ''' <summary>
    ''' Loads SongNumber and Name from the row with the given key, using the same two-step lookup as
    ''' Show.Item.
    ''' </summary>
    Public Function Item(ByVal songnumber As Integer)
        Dim sng As DataRow
        Dim dt As DataTable = Me.SongTableAdapter.Find(songnumber)
        sng = dt.Rows.Find(songnumber)

        Me.SongNumber = CInt(sng.Item("SongNumber"))
        Me.Name = CStr(sng.Item("Name"))
    End Function

    Public Function NumberOfSongs() As Integer
        ' Reports one less than the adapter's row count, so for example 40 rows give 39.
        Return Me.SongTableAdapter.NumRows - 1
    End Function
    Public Function GetAll() As DataTable
        Return Me.SongTableAdapter.GetData
    End Function
End Class
Public Class User
    Public Event DBError(ByVal message As String)

    Private myUsername As String
    Private myPassword As String

    Public Property Username() As String
        Get
            Return myUsername
        End Get
        Set(ByVal value As String)
            myUsername = value
        End Set
    End Property
    Public Property Password() As String
        Get
            Return myPassword
        End Get
        Set(ByVal value As String)
            myPassword = value
        End Set
    End Property

    ''' <summary>
    ''' True when the adapter's count of rows matching the username is above zero.
    ''' </summary>
    Public Function Exists(ByVal usernm As String) As Boolean
        If Me.UsersTableAdapter.Exists(usernm) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Copies the username and password from the matching row into the properties. A NULL in either
    ''' column makes CStr throw.
    ''' </summary>
    Public Function Item(ByVal usernm As String)
        Dim usr As DataRow
        Dim dt As DataTable = Me.UsersTableAdapter.Find(usernm)
        usr = dt.Rows.Find(usernm)

        Me.Username = CStr(usr.Item("Username"))
        Me.Password = CStr(usr.Item("Password"))
    End Function

    ''' <summary>
    ''' True only when the adapter's CheckLogin count for this username and password pair is above
    ''' zero. It leaves Username and Password unchanged.
    ''' </summary>
    Public Function CheckLogin(ByVal usernm As String, ByVal pass As String) As Boolean
        If Me.UsersTableAdapter.CheckLogin(usernm, pass) > 0 Then
            Return True
        End If

        Return False
    End Function
End Class
