' Keeps one set list in memory as a show number plus 25 song-number slots, and moves it to and
' from the Setlist table through a typed dataset and its table adapter. Callers set the properties
' and call Save to insert a row, or call Item to load a row into the properties, change them, and
' call Update; Delete removes a row by key. Save, Update and Delete report failures and missing
' records through the DBError event instead of returning an error to the caller. DsMetallica1 is
' shared by these calls, so rows one call leaves in its Setlist table are still there for the
' next. The remaining methods pass adapter query results straight back.
Imports System.Data
Imports System.Data.SqlClient

Public Class Setlist
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        ' MyClass.New runs the parameterless constructor first, so InitializeComponent has built
        ' the members before the container takes this component and later disposes it with the
        ' rest.
        MyClass.New()
        Container.Add(Me)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components holds bsSetlist, which was created with it as its container, so disposing it
        ' disposes the binding source; DsMetallica1 and the adapter are not added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bsSetlist = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMetallica1 = New Metallica.dsMetallica
        Me.SetlistTableAdapter = New Metallica.dsMetallicaTableAdapters.SetlistTableAdapter
        CType(Me.bsSetlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMetallica1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'bsSetlist
        '
        Me.bsSetlist.DataMember = "Setlist"
        Me.bsSetlist.DataSource = Me.DsMetallica1
        '
        'DsMetallica1
        '
        Me.DsMetallica1.DataSetName = "dsMetallica"
        Me.DsMetallica1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SetlistTableAdapter
        '
        Me.SetlistTableAdapter.ClearBeforeFill = True
        '
        'Setlist
        '
        CType(Me.bsSetlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMetallica1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Bound to the Setlist table of DsMetallica1; no method below reads or moves it.
    ''' </summary>
    Friend WithEvents bsSetlist As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Working copy used by Save, Update and Delete; because the adapter has ClearBeforeFill set,
    ''' each Fill in Update and Delete replaces whatever rows this table held.
    ''' </summary>
    Friend WithEvents DsMetallica1 As Metallica.dsMetallica
    Friend WithEvents SetlistTableAdapter As Metallica.dsMetallicaTableAdapters.SetlistTableAdapter

    ''' <summary>
    ''' Raised with a readable message when Save, Update or Delete fails or the record is missing;
    ''' without a handler these failures pass silently.
    ''' </summary>
    Event DBError(ByVal message As String)

    ''' <summary>
    ''' Key of the current set list: Save sets it from GetIdentity after an insert, Item sets it
    ''' from a loaded row, and Update uses it to find the row to change.
    ''' </summary>
    Private mySetlistNumber As Integer
    Private myShowNumber As Integer
    ''' <summary>
    ''' Song slots hold song numbers, with 0 meaning an empty slot: Save skips 0 slots, Item turns
    ''' DBNull back into 0, and Update writes 0 as it stands.
    ''' </summary>
    Private mySong01 As Integer
    Private mySong02 As Integer
    Private mySong03 As Integer
    Private mySong04 As Integer
    Private mySong05 As Integer
    Private mySong06 As Integer
    Private mySong07 As Integer
    Private mySong08 As Integer
    Private mySong09 As Integer
    Private mySong10 As Integer
    Private mySong11 As Integer
    Private mySong12 As Integer
    Private mySong13 As Integer
    Private mySong14 As Integer
    Private mySong15 As Integer
    Private mySong16 As Integer
    Private mySong17 As Integer
    Private mySong18 As Integer
    Private mySong19 As Integer
    Private mySong20 As Integer
    Private mySong21 As Integer
    Private mySong22 As Integer
    Private mySong23 As Integer
    Private mySong24 As Integer
    Private mySong25 As Integer


    Public Property SetlistNumber() As Integer
        Get
            Return mySetlistNumber
        End Get
        Set(ByVal value As Integer)
            mySetlistNumber = value
        End Set
    End Property
    Public Property ShowNumber() As Integer
        Get
            Return myShowNumber
        End Get
        Set(ByVal value As Integer)
            myShowNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Song01 through Song25 are plain pass-through properties; slot N maps to the column SongN in
    ''' Save, Update and Item.
    ''' </summary>
    Public Property Song01() As Integer
        Get
            Return mySong01
        End Get
        Set(ByVal value As Integer)
            mySong01 = value
        End Set
    End Property
    Public Property Song02() As Integer
        Get
            Return mySong02
        End Get
        Set(ByVal value As Integer)
            mySong02 = value
        End Set
    End Property
    Public Property Song03() As Integer
        Get
            Return mySong03
        End Get
        Set(ByVal value As Integer)
            mySong03 = value
        End Set
    End Property
    Public Property Song04() As Integer
        Get
            Return mySong04
        End Get
        Set(ByVal value As Integer)
            mySong04 = value
        End Set
    End Property
    Public Property Song05() As Integer
        Get
            Return mySong05
        End Get
        Set(ByVal value As Integer)
            mySong05 = value
        End Set
    End Property
    Public Property Song06() As Integer
        Get
            Return mySong06
        End Get
        Set(ByVal value As Integer)
            mySong06 = value
        End Set
    End Property
    Public Property Song07() As Integer
        Get
            Return mySong07
        End Get
        Set(ByVal value As Integer)
            mySong07 = value
        End Set
    End Property
    Public Property Song08() As Integer
        Get
            Return mySong08
        End Get
        Set(ByVal value As Integer)
            mySong08 = value
        End Set
    End Property
    Public Property Song09() As Integer
        Get
            Return mySong09
        End Get
        Set(ByVal value As Integer)
            mySong09 = value
        End Set
    End Property
    Public Property Song10() As Integer
        Get
            Return mySong10
        End Get
        Set(ByVal value As Integer)
            mySong10 = value
        End Set
    End Property
    Public Property Song11() As Integer
        Get
            Return mySong11
        End Get
        Set(ByVal value As Integer)
            mySong11 = value
        End Set
    End Property
    Public Property Song12() As Integer
        Get
            Return mySong12
        End Get
        Set(ByVal value As Integer)
            mySong12 = value
        End Set
    End Property
    Public Property Song13() As Integer
        Get
            Return mySong13
        End Get
        Set(ByVal value As Integer)
            mySong13 = value
        End Set
    End Property
    Public Property Song14() As Integer
        Get
            Return mySong14
        End Get
        Set(ByVal value As Integer)
            mySong14 = value
        End Set
    End Property
    Public Property Song15() As Integer
        Get
            Return mySong15
        End Get
        Set(ByVal value As Integer)
            mySong15 = value
        End Set
    End Property
    Public Property Song16() As Integer
        Get
            Return mySong16
        End Get
        Set(ByVal value As Integer)
            mySong16 = value
        End Set
    End Property
    Public Property Song17() As Integer
        Get
            Return mySong17
        End Get
        Set(ByVal value As Integer)
            mySong17 = value
        End Set
    End Property
    Public Property Song18() As Integer
        Get
            Return mySong18
        End Get
        Set(ByVal value As Integer)
            mySong18 = value
        End Set
    End Property
    Public Property Song19() As Integer
        Get
            Return mySong19
        End Get
        Set(ByVal value As Integer)
            mySong19 = value
        End Set
    End Property
    Public Property Song20() As Integer
        Get
            Return mySong20
        End Get
        Set(ByVal value As Integer)
            mySong20 = value
        End Set
    End Property
    Public Property Song21() As Integer
        Get
            Return mySong21
        End Get
        Set(ByVal value As Integer)
            mySong21 = value
        End Set
    End Property
    Public Property Song22() As Integer
        Get
            Return mySong22
        End Get
        Set(ByVal value As Integer)
            mySong22 = value
        End Set
    End Property
    Public Property Song23() As Integer
        Get
            Return mySong23
        End Get
        Set(ByVal value As Integer)
            mySong23 = value
        End Set
    End Property
    Public Property Song24() As Integer
        Get
            Return mySong24
        End Get
        Set(ByVal value As Integer)
            mySong24 = value
        End Set
    End Property
    Public Property Song25() As Integer
        Get
            Return mySong25
        End Get
        Set(ByVal value As Integer)
            mySong25 = value
        End Set
    End Property


    ''' <summary>
    ''' Any count above zero from Exists3 means found; zero or less gives False.
    ''' </summary>
    Public Function Exists(ByVal setlistnumber As Integer) As Boolean
        If Me.SetlistTableAdapter.Exists3(setlistnumber) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same rule as Exists, but the adapter query matches on show number instead of set list key.
    ''' </summary>
    Public Function ExistsByShow(ByVal shownumber As Integer) As Boolean
        If Me.SetlistTableAdapter.ExistsByShow(shownumber) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns whatever the GetSetByShow query yields for the show, with no existence check; pair
    ''' it with ExistsByShow first.
    ''' </summary>
    Public Function GetSetlistNumberByShow(ByVal shownumber As Integer) As Integer
        Return Me.SetlistTableAdapter.GetSetByShow(shownumber)
    End Function

    ''' <summary>
    ''' Declared with no return type, so it returns Nothing; success shows only as a new
    ''' SetlistNumber. Example: ShowNumber 12, Song01 5, Song02 7, others 0 gives a row with
    ''' ShowNumber 12, Song01 5, Song02 7, and Song03 to Song25 left at their column defaults.
    ''' </summary>
    Public Function Save()
        Try
            Dim myRow As DataRow
            myRow = Me.DsMetallica1.Setlist.NewRow
            myRow!ShowNumber = Me.ShowNumber
            ' Song01 is written unconditionally, so a 0 here is stored as 0 rather than left
            ' unset.
            myRow!Song01 = Me.Song01
            ' Nothing compared with an Integer is 0, so this test only skips slots holding 0.
            If Not Me.Song02 = Nothing Then
                myRow!Song02 = Me.Song02
            End If
            If Not Me.Song03 = Nothing Then
                myRow!Song03 = Me.Song03
            End If
            If Not Me.Song04 = Nothing Then
                myRow!Song04 = Me.Song04
            End If
            If Not Me.Song05 = Nothing Then
                myRow!Song05 = Me.Song05
            End If
            If Not Me.Song06 = Nothing Then
                myRow!Song06 = Me.Song06
            End If
            If Not Me.Song07 = Nothing Then
                myRow!Song07 = Me.Song07
            End If
            If Not Me.Song08 = Nothing Then
                myRow!Song08 = Me.Song08
            End If
            If Not Me.Song09 = Nothing Then
                myRow!Song09 = Me.Song09
            End If
            If Not Me.Song10 = Nothing Then
                myRow!Song10 = Me.Song10
            End If
            If Not Me.Song11 = Nothing Then
                myRow!Song11 = Me.Song11
            End If
            If Not Me.Song12 = Nothing Then
                myRow!Song12 = Me.Song12
            End If
            If Not Me.Song13 = Nothing Then
                myRow!Song13 = Me.Song13
            End If
            If Not Me.Song14 = Nothing Then
                myRow!Song14 = Me.Song14
            End If
            If Not Me.Song15 = Nothing Then
                myRow!Song15 = Me.Song15
            End If
            If Not Me.Song16 = Nothing Then
                myRow!Song16 = Me.Song16
            End If
            If Not Me.Song17 = Nothing Then
                myRow!Song17 = Me.Song17
            End If
            If Not Me.Song18 = Nothing Then
                myRow!Song18 = Me.Song18
            End If
            If Not Me.Song19 = Nothing Then
                myRow!Song19 = Me.Song19
            End If
            If Not Me.Song20 = Nothing Then
                myRow!Song20 = Me.Song20
            End If
            If Not Me.Song21 = Nothing Then
                myRow!Song21 = Me.Song21
            End If
            If Not Me.Song22 = Nothing Then
                myRow!Song22 = Me.Song22
            End If
            If Not Me.Song23 = Nothing Then
                myRow!Song23 = Me.Song23
            End If
            If Not Me.Song24 = Nothing Then
                myRow!Song24 = Me.Song24
            End If
            If Not Me.Song25 = Nothing Then
                myRow!Song25 = Me.Song25
            End If

            ' The row joins the shared table, and the adapter's Update then sends every pending
            ' change in that table to the database, not only this row.
            Me.DsMetallica1.Setlist.AddSetlistRow(myRow)
            Me.SetlistTableAdapter.Update(Me.DsMetallica1.Setlist)
        Catch ex As Exception
            ' Any exception type is caught here; Exit Function skips the GetIdentity step, so
            ' SetlistNumber keeps its previous value after a failure.
            RaiseEvent DBError(ex.Message)
            Exit Function
        End Try

        ' This runs only after a successful insert, so SetlistNumber picks up the key the database
        ' assigned to the new row.
        Me.SetlistNumber = Me.SetlistTableAdapter.GetIdentity

    End Function

    ''' <summary>
    ''' Returns True after a successful write and False after a SqlException; when the key is not
    ''' found it raises DBError and returns the default False. ShowNumber is not written, and every
    ''' slot is, so a slot emptied to 0 is stored as 0 instead of becoming null as in Save.
    ''' </summary>
    Public Function Update() As Boolean
        ' Exists asks the database; Rows.Find below searches DsMetallica1.Setlist, which the Fill
        ' before it loads.
        If Me.Exists(Me.SetlistNumber) Then
            Try
                Dim myRow As DataRow
                ' Rows.Find searches by primary key, so the Setlist table must define
                ' SetlistNumber as its key for this lookup to work.
                Me.SetlistTableAdapter.Fill(Me.DsMetallica1.Setlist)
                myRow = Me.DsMetallica1.Setlist.Rows.Find(Me.SetlistNumber)
                myRow!Song01 = Me.Song01
                myRow!Song02 = Me.Song02
                myRow!Song03 = Me.Song03
                myRow!Song04 = Me.Song04
                myRow!Song05 = Me.Song05
                myRow!Song06 = Me.Song06
                myRow!Song07 = Me.Song07
                myRow!Song08 = Me.Song08
                myRow!Song09 = Me.Song09
                myRow!Song10 = Me.Song10
                myRow!Song11 = Me.Song11
                myRow!Song12 = Me.Song12
                myRow!Song13 = Me.Song13
                myRow!Song14 = Me.Song14
                myRow!Song15 = Me.Song15
                myRow!Song16 = Me.Song16
                myRow!Song17 = Me.Song17
                myRow!Song18 = Me.Song18
                myRow!Song19 = Me.Song19
                myRow!Song20 = Me.Song20
                myRow!Song21 = Me.Song21
                myRow!Song22 = Me.Song22
                myRow!Song23 = Me.Song23
                myRow!Song24 = Me.Song24
                myRow!Song25 = Me.Song25

                ' Only SqlException is caught around this block, so other exception types from
                ' Fill, Find or the row writes reach the caller.
                Me.SetlistTableAdapter.Update(Me.DsMetallica1.Setlist)
                Return True
            Catch ex As SqlException
                RaiseEvent DBError("Record could not be updated: " & ex.Message)
                Return False
            End Try
        Else
            RaiseEvent DBError("Your information was not found!")
        End If
    End Function

    ''' <summary>
    ''' Follows the same steps as Update: check the database, refill the shared table, find the row
    ''' by key, then write the change.
    ''' </summary>
    Public Function Delete(ByVal setlistnumber As Integer) As Boolean
        If Me.Exists(setlistnumber) Then
            Try
                Dim myRow As DataRow
                Me.SetlistTableAdapter.Fill(Me.DsMetallica1.Setlist)
                myRow = Me.DsMetallica1.Setlist.Rows.Find(setlistnumber)
                ' Delete only marks the row as deleted in the table; the adapter's Update below
                ' sends the delete to the database.
                myRow.Delete()
                Me.SetlistTableAdapter.Update(Me.DsMetallica1.Setlist)
                Return True
            Catch ex As SqlException
                RaiseEvent DBError("Record could not be deleted: " & ex.Message)
                Return False
            End Try
        Else
            RaiseEvent DBError("Your information was not found!")
        End If
    End Function

    ''' <summary>
    ''' Has no return type and returns Nothing; the loaded row is delivered by overwriting
    ''' SetlistNumber, ShowNumber and all 25 song slots.
    ''' </summary>
    Public Function Item(ByVal setlistnumber As Integer)
        Dim myData As DataTable
        Dim myRow As DataRow

        ' The adapter's Find query returns a fresh DataTable, separate from DsMetallica1, which
        ' Rows.Find then searches by key.
        myData = Me.SetlistTableAdapter.Find(setlistnumber)
        myRow = myData.Rows.Find(setlistnumber)

        With myRow
            ' SetlistNumber, ShowNumber and Song01 are read without a DBNull check, so a null in
            ' any of them fails on assignment to an Integer property.
            Me.SetlistNumber = !SetlistNumber
            Me.ShowNumber = !ShowNumber
            Me.Song01 = !Song01
            ' Columns that hold DBNull read 0, which Save treats as an empty slot.
            Me.Song02 = If(!Song02 Is DBNull.Value, 0, !Song02)
            Me.Song03 = If(!Song03 Is DBNull.Value, 0, !Song03)
            Me.Song04 = If(!Song04 Is DBNull.Value, 0, !Song04)
            Me.Song05 = If(!Song05 Is DBNull.Value, 0, !Song05)
            Me.Song06 = If(!Song06 Is DBNull.Value, 0, !Song06)
            Me.Song07 = If(!Song07 Is DBNull.Value, 0, !Song07)
            Me.Song08 = If(!Song08 Is DBNull.Value, 0, !Song08)
            Me.Song09 = If(!Song09 Is DBNull.Value, 0, !Song09)
            Me.Song10 = If(!Song10 Is DBNull.Value, 0, !Song10)
            Me.Song11 = If(!Song11 Is DBNull.Value, 0, !Song11)
            Me.Song12 = If(!Song12 Is DBNull.Value, 0, !Song12)
            Me.Song13 = If(!Song13 Is DBNull.Value, 0, !Song13)
            Me.Song14 = If(!Song14 Is DBNull.Value, 0, !Song14)
            Me.Song15 = If(!Song15 Is DBNull.Value, 0, !Song15)
            Me.Song16 = If(!Song16 Is DBNull.Value, 0, !Song16)
            Me.Song17 = If(!Song17 Is DBNull.Value, 0, !Song17)
            Me.Song18 = If(!Song18 Is DBNull.Value, 0, !Song18)
            Me.Song19 = If(!Song19 Is DBNull.Value, 0, !Song19)
            Me.Song20 = If(!Song20 Is DBNull.Value, 0, !Song20)
            Me.Song21 = If(!Song21 Is DBNull.Value, 0, !Song21)
            Me.Song22 = If(!Song22 Is DBNull.Value, 0, !Song22)
            Me.Song23 = If(!Song23 Is DBNull.Value, 0, !Song23)
            Me.Song24 = If(!Song24 Is DBNull.Value, 0, !Song24)
            Me.Song25 = If(!Song25 Is DBNull.Value, 0, !Song25)
        End With
    End Function

    ''' <summary>
    ''' Passes the song number to the adapter's NumTimesPlayed query and returns its result
    ''' unchanged.
    ''' </summary>
    Public Function NumTimesPlayed(ByVal songnumber As Integer) As Integer
        Return Me.SetlistTableAdapter.NumTimesPlayed(songnumber)
    End Function

    ''' <summary>
    ''' Returns the adapter's NumRows query result as the set list count.
    ''' </summary>
    Public Function NumberOfSetlists() As Integer
        Return Me.SetlistTableAdapter.NumRows
    End Function

    ''' <summary>
    ''' GetData returns a new table filled from the database, so it neither reads nor changes the
    ''' rows held in DsMetallica1.
    ''' </summary>
    Public Function GetAll() As DataTable
        Return Me.SetlistTableAdapter.GetData
    End Function
End Class
