Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMetallica"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsMetallica
    Inherits Global.System.Data.DataSet
    
    Private tableSetlist As SetlistDataTable
    
    Private tableShow As ShowDataTable
    
    Private tableSong As SongDataTable
    
    Private tableUsers As UsersDataTable
    
    Private relationFK_Setlist_Show As Global.System.Data.DataRelation
    
    Private relationSong_Setlist As Global.System.Data.DataRelation
    
    Private relationSong_Setlist1 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist2 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist3 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist4 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist5 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist6 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist7 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist8 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist9 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist10 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist11 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist12 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist13 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist14 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist15 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist16 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist17 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist18 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist19 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist20 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist21 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist22 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist23 As Global.System.Data.DataRelation
    
    Private relationSong_Setlist24 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Setlist")) Is Nothing) Then
                MyBase.Tables.Add(New SetlistDataTable(ds.Tables("Setlist")))
            End If
            If (Not (ds.Tables("Show")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataTable(ds.Tables("Show")))
            End If
            If (Not (ds.Tables("Song")) Is Nothing) Then
                MyBase.Tables.Add(New SongDataTable(ds.Tables("Song")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Setlist() As SetlistDataTable
        Get
            Return Me.tableSetlist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Show() As ShowDataTable
        Get
            Return Me.tableShow
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Song() As SongDataTable
        Get
            Return Me.tableSong
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsMetallica = CType(MyBase.Clone,dsMetallica)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Setlist")) Is Nothing) Then
                MyBase.Tables.Add(New SetlistDataTable(ds.Tables("Setlist")))
            End If
            If (Not (ds.Tables("Show")) Is Nothing) Then
                MyBase.Tables.Add(New ShowDataTable(ds.Tables("Show")))
            End If
            If (Not (ds.Tables("Song")) Is Nothing) Then
                MyBase.Tables.Add(New SongDataTable(ds.Tables("Song")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSetlist = CType(MyBase.Tables("Setlist"),SetlistDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetlist) Is Nothing) Then
                Me.tableSetlist.InitVars
            End If
        End If
        Me.tableShow = CType(MyBase.Tables("Show"),ShowDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShow) Is Nothing) Then
                Me.tableShow.InitVars
            End If
        End If
        Me.tableSong = CType(MyBase.Tables("Song"),SongDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSong) Is Nothing) Then
                Me.tableSong.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.relationFK_Setlist_Show = Me.Relations("FK_Setlist_Show")
        Me.relationSong_Setlist = Me.Relations("Song_Setlist")
        Me.relationSong_Setlist1 = Me.Relations("Song_Setlist1")
        Me.relationSong_Setlist2 = Me.Relations("Song_Setlist2")
        Me.relationSong_Setlist3 = Me.Relations("Song_Setlist3")
        Me.relationSong_Setlist4 = Me.Relations("Song_Setlist4")
        Me.relationSong_Setlist5 = Me.Relations("Song_Setlist5")
        Me.relationSong_Setlist6 = Me.Relations("Song_Setlist6")
        Me.relationSong_Setlist7 = Me.Relations("Song_Setlist7")
        Me.relationSong_Setlist8 = Me.Relations("Song_Setlist8")
        Me.relationSong_Setlist9 = Me.Relations("Song_Setlist9")
        Me.relationSong_Setlist10 = Me.Relations("Song_Setlist10")
        Me.relationSong_Setlist11 = Me.Relations("Song_Setlist11")
        Me.relationSong_Setlist12 = Me.Relations("Song_Setlist12")
        Me.relationSong_Setlist13 = Me.Relations("Song_Setlist13")
        Me.relationSong_Setlist14 = Me.Relations("Song_Setlist14")
        Me.relationSong_Setlist15 = Me.Relations("Song_Setlist15")
        Me.relationSong_Setlist16 = Me.Relations("Song_Setlist16")
        Me.relationSong_Setlist17 = Me.Relations("Song_Setlist17")
        Me.relationSong_Setlist18 = Me.Relations("Song_Setlist18")
        Me.relationSong_Setlist19 = Me.Relations("Song_Setlist19")
        Me.relationSong_Setlist20 = Me.Relations("Song_Setlist20")
        Me.relationSong_Setlist21 = Me.Relations("Song_Setlist21")
        Me.relationSong_Setlist22 = Me.Relations("Song_Setlist22")
        Me.relationSong_Setlist23 = Me.Relations("Song_Setlist23")
        Me.relationSong_Setlist24 = Me.Relations("Song_Setlist24")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMetallica"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMetallica.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSetlist = New SetlistDataTable()
        MyBase.Tables.Add(Me.tableSetlist)
        Me.tableShow = New ShowDataTable()
        MyBase.Tables.Add(Me.tableShow)
        Me.tableSong = New SongDataTable()
        MyBase.Tables.Add(Me.tableSong)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.relationFK_Setlist_Show = New Global.System.Data.DataRelation("FK_Setlist_Show", New Global.System.Data.DataColumn() {Me.tableShow.ShowNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.ShowNumberColumn}, false)
        Me.Relations.Add(Me.relationFK_Setlist_Show)
        Me.relationSong_Setlist = New Global.System.Data.DataRelation("Song_Setlist", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song01Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist)
        Me.relationSong_Setlist1 = New Global.System.Data.DataRelation("Song_Setlist1", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song02Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist1)
        Me.relationSong_Setlist2 = New Global.System.Data.DataRelation("Song_Setlist2", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song03Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist2)
        Me.relationSong_Setlist3 = New Global.System.Data.DataRelation("Song_Setlist3", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song04Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist3)
        Me.relationSong_Setlist4 = New Global.System.Data.DataRelation("Song_Setlist4", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song05Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist4)
        Me.relationSong_Setlist5 = New Global.System.Data.DataRelation("Song_Setlist5", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song06Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist5)
        Me.relationSong_Setlist6 = New Global.System.Data.DataRelation("Song_Setlist6", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song07Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist6)
        Me.relationSong_Setlist7 = New Global.System.Data.DataRelation("Song_Setlist7", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song08Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist7)
        Me.relationSong_Setlist8 = New Global.System.Data.DataRelation("Song_Setlist8", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song09Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist8)
        Me.relationSong_Setlist9 = New Global.System.Data.DataRelation("Song_Setlist9", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song10Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist9)
        Me.relationSong_Setlist10 = New Global.System.Data.DataRelation("Song_Setlist10", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song11Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist10)
        Me.relationSong_Setlist11 = New Global.System.Data.DataRelation("Song_Setlist11", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song12Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist11)
        Me.relationSong_Setlist12 = New Global.System.Data.DataRelation("Song_Setlist12", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song13Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist12)
        Me.relationSong_Setlist13 = New Global.System.Data.DataRelation("Song_Setlist13", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song14Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist13)
        Me.relationSong_Setlist14 = New Global.System.Data.DataRelation("Song_Setlist14", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song15Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist14)
        Me.relationSong_Setlist15 = New Global.System.Data.DataRelation("Song_Setlist15", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song16Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist15)
        Me.relationSong_Setlist16 = New Global.System.Data.DataRelation("Song_Setlist16", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song17Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist16)
        Me.relationSong_Setlist17 = New Global.System.Data.DataRelation("Song_Setlist17", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song18Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist17)
        Me.relationSong_Setlist18 = New Global.System.Data.DataRelation("Song_Setlist18", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song19Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist18)
        Me.relationSong_Setlist19 = New Global.System.Data.DataRelation("Song_Setlist19", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song20Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist19)
        Me.relationSong_Setlist20 = New Global.System.Data.DataRelation("Song_Setlist20", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song21Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist20)
        Me.relationSong_Setlist21 = New Global.System.Data.DataRelation("Song_Setlist21", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song22Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist21)
        Me.relationSong_Setlist22 = New Global.System.Data.DataRelation("Song_Setlist22", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song23Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist22)
        Me.relationSong_Setlist23 = New Global.System.Data.DataRelation("Song_Setlist23", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song24Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist23)
        Me.relationSong_Setlist24 = New Global.System.Data.DataRelation("Song_Setlist24", New Global.System.Data.DataColumn() {Me.tableSong.SongNumberColumn}, New Global.System.Data.DataColumn() {Me.tableSetlist.Song25Column}, false)
        Me.Relations.Add(Me.relationSong_Setlist24)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSetlist() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeShow() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSong() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsMetallica = New dsMetallica()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub SetlistRowChangeEventHandler(ByVal sender As Object, ByVal e As SetlistRowChangeEvent)
    
    Public Delegate Sub ShowRowChangeEventHandler(ByVal sender As Object, ByVal e As ShowRowChangeEvent)
    
    Public Delegate Sub SongRowChangeEventHandler(ByVal sender As Object, ByVal e As SongRowChangeEvent)
    
    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SetlistDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSetlistNumber As Global.System.Data.DataColumn
        
        Private columnShowNumber As Global.System.Data.DataColumn
        
        Private columnSong01 As Global.System.Data.DataColumn
        
        Private columnSong02 As Global.System.Data.DataColumn
        
        Private columnSong03 As Global.System.Data.DataColumn
        
        Private columnSong04 As Global.System.Data.DataColumn
        
        Private columnSong05 As Global.System.Data.DataColumn
        
        Private columnSong06 As Global.System.Data.DataColumn
        
        Private columnSong07 As Global.System.Data.DataColumn
        
        Private columnSong08 As Global.System.Data.DataColumn
        
        Private columnSong09 As Global.System.Data.DataColumn
        
        Private columnSong10 As Global.System.Data.DataColumn
        
        Private columnSong11 As Global.System.Data.DataColumn
        
        Private columnSong12 As Global.System.Data.DataColumn
        
        Private columnSong13 As Global.System.Data.DataColumn
        
        Private columnSong14 As Global.System.Data.DataColumn
        
        Private columnSong15 As Global.System.Data.DataColumn
        
        Private columnSong16 As Global.System.Data.DataColumn
        
        Private columnSong17 As Global.System.Data.DataColumn
        
        Private columnSong18 As Global.System.Data.DataColumn
        
        Private columnSong19 As Global.System.Data.DataColumn
        
        Private columnSong20 As Global.System.Data.DataColumn
        
        Private columnSong21 As Global.System.Data.DataColumn
        
        Private columnSong22 As Global.System.Data.DataColumn
        
        Private columnSong23 As Global.System.Data.DataColumn
        
        Private columnSong24 As Global.System.Data.DataColumn
        
        Private columnSong25 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Setlist"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetlistNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetlistNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Song25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSong25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SetlistRow
            Get
                Return CType(Me.Rows(index),SetlistRow)
            End Get
        End Property
        
        Public Event SetlistRowChanging As SetlistRowChangeEventHandler
        
        Public Event SetlistRowChanged As SetlistRowChangeEventHandler
        
        Public Event SetlistRowDeleting As SetlistRowChangeEventHandler
        
        Public Event SetlistRowDeleted As SetlistRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSetlistRow(ByVal row As SetlistRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSetlistRow(ByVal parentShowRowByFK_Setlist_Show As ShowRow, ByVal parentSongRowBySong_Setlist As SongRow, ByVal parentSongRowBySong_Setlist1 As SongRow, ByVal parentSongRowBySong_Setlist2 As SongRow, ByVal parentSongRowBySong_Setlist3 As SongRow, ByVal parentSongRowBySong_Setlist4 As SongRow, ByVal parentSongRowBySong_Setlist5 As SongRow, ByVal parentSongRowBySong_Setlist6 As SongRow, ByVal parentSongRowBySong_Setlist7 As SongRow, ByVal parentSongRowBySong_Setlist8 As SongRow, ByVal parentSongRowBySong_Setlist9 As SongRow, ByVal parentSongRowBySong_Setlist10 As SongRow, ByVal parentSongRowBySong_Setlist11 As SongRow, ByVal parentSongRowBySong_Setlist12 As SongRow, ByVal parentSongRowBySong_Setlist13 As SongRow, ByVal parentSongRowBySong_Setlist14 As SongRow, ByVal parentSongRowBySong_Setlist15 As SongRow, ByVal parentSongRowBySong_Setlist16 As SongRow, ByVal parentSongRowBySong_Setlist17 As SongRow, ByVal parentSongRowBySong_Setlist18 As SongRow, ByVal parentSongRowBySong_Setlist19 As SongRow, ByVal parentSongRowBySong_Setlist20 As SongRow, ByVal parentSongRowBySong_Setlist21 As SongRow, ByVal parentSongRowBySong_Setlist22 As SongRow, ByVal parentSongRowBySong_Setlist23 As SongRow, ByVal parentSongRowBySong_Setlist24 As SongRow) As SetlistRow
            Dim rowSetlistRow As SetlistRow = CType(Me.NewRow,SetlistRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}
            columnValuesArray(1) = parentShowRowByFK_Setlist_Show(0)
            columnValuesArray(2) = parentSongRowBySong_Setlist(0)
            columnValuesArray(3) = parentSongRowBySong_Setlist1(0)
            columnValuesArray(4) = parentSongRowBySong_Setlist2(0)
            columnValuesArray(5) = parentSongRowBySong_Setlist3(0)
            columnValuesArray(6) = parentSongRowBySong_Setlist4(0)
            columnValuesArray(7) = parentSongRowBySong_Setlist5(0)
            columnValuesArray(8) = parentSongRowBySong_Setlist6(0)
            columnValuesArray(9) = parentSongRowBySong_Setlist7(0)
            columnValuesArray(10) = parentSongRowBySong_Setlist8(0)
            columnValuesArray(11) = parentSongRowBySong_Setlist9(0)
            columnValuesArray(12) = parentSongRowBySong_Setlist10(0)
            columnValuesArray(13) = parentSongRowBySong_Setlist11(0)
            columnValuesArray(14) = parentSongRowBySong_Setlist12(0)
            columnValuesArray(15) = parentSongRowBySong_Setlist13(0)
            columnValuesArray(16) = parentSongRowBySong_Setlist14(0)
            columnValuesArray(17) = parentSongRowBySong_Setlist15(0)
            columnValuesArray(18) = parentSongRowBySong_Setlist16(0)
            columnValuesArray(19) = parentSongRowBySong_Setlist17(0)
            columnValuesArray(20) = parentSongRowBySong_Setlist18(0)
            columnValuesArray(21) = parentSongRowBySong_Setlist19(0)
            columnValuesArray(22) = parentSongRowBySong_Setlist20(0)
            columnValuesArray(23) = parentSongRowBySong_Setlist21(0)
            columnValuesArray(24) = parentSongRowBySong_Setlist22(0)
            columnValuesArray(25) = parentSongRowBySong_Setlist23(0)
            columnValuesArray(26) = parentSongRowBySong_Setlist24(0)
            rowSetlistRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSetlistRow)
            Return rowSetlistRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySetlistNumber(ByVal SetlistNumber As Integer) As SetlistRow
            Return CType(Me.Rows.Find(New Object() {SetlistNumber}),SetlistRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SetlistDataTable = CType(MyBase.Clone,SetlistDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SetlistDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSetlistNumber = MyBase.Columns("SetlistNumber")
            Me.columnShowNumber = MyBase.Columns("ShowNumber")
            Me.columnSong01 = MyBase.Columns("Song01")
            Me.columnSong02 = MyBase.Columns("Song02")
            Me.columnSong03 = MyBase.Columns("Song03")
            Me.columnSong04 = MyBase.Columns("Song04")
            Me.columnSong05 = MyBase.Columns("Song05")
            Me.columnSong06 = MyBase.Columns("Song06")
            Me.columnSong07 = MyBase.Columns("Song07")
            Me.columnSong08 = MyBase.Columns("Song08")
            Me.columnSong09 = MyBase.Columns("Song09")
            Me.columnSong10 = MyBase.Columns("Song10")
            Me.columnSong11 = MyBase.Columns("Song11")
            Me.columnSong12 = MyBase.Columns("Song12")
            Me.columnSong13 = MyBase.Columns("Song13")
            Me.columnSong14 = MyBase.Columns("Song14")
            Me.columnSong15 = MyBase.Columns("Song15")
            Me.columnSong16 = MyBase.Columns("Song16")
            Me.columnSong17 = MyBase.Columns("Song17")
            Me.columnSong18 = MyBase.Columns("Song18")
            Me.columnSong19 = MyBase.Columns("Song19")
            Me.columnSong20 = MyBase.Columns("Song20")
            Me.columnSong21 = MyBase.Columns("Song21")
            Me.columnSong22 = MyBase.Columns("Song22")
            Me.columnSong23 = MyBase.Columns("Song23")
            Me.columnSong24 = MyBase.Columns("Song24")
            Me.columnSong25 = MyBase.Columns("Song25")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSetlistNumber = New Global.System.Data.DataColumn("SetlistNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetlistNumber)
            Me.columnShowNumber = New Global.System.Data.DataColumn("ShowNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowNumber)
            Me.columnSong01 = New Global.System.Data.DataColumn("Song01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong01)
            Me.columnSong02 = New Global.System.Data.DataColumn("Song02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong02)
            Me.columnSong03 = New Global.System.Data.DataColumn("Song03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong03)
            Me.columnSong04 = New Global.System.Data.DataColumn("Song04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong04)
            Me.columnSong05 = New Global.System.Data.DataColumn("Song05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong05)
            Me.columnSong06 = New Global.System.Data.DataColumn("Song06", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong06)
            Me.columnSong07 = New Global.System.Data.DataColumn("Song07", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong07)
            Me.columnSong08 = New Global.System.Data.DataColumn("Song08", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong08)
            Me.columnSong09 = New Global.System.Data.DataColumn("Song09", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong09)
            Me.columnSong10 = New Global.System.Data.DataColumn("Song10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong10)
            Me.columnSong11 = New Global.System.Data.DataColumn("Song11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong11)
            Me.columnSong12 = New Global.System.Data.DataColumn("Song12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong12)
            Me.columnSong13 = New Global.System.Data.DataColumn("Song13", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong13)
            Me.columnSong14 = New Global.System.Data.DataColumn("Song14", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong14)
            Me.columnSong15 = New Global.System.Data.DataColumn("Song15", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong15)
            Me.columnSong16 = New Global.System.Data.DataColumn("Song16", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong16)
            Me.columnSong17 = New Global.System.Data.DataColumn("Song17", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong17)
            Me.columnSong18 = New Global.System.Data.DataColumn("Song18", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong18)
            Me.columnSong19 = New Global.System.Data.DataColumn("Song19", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong19)
            Me.columnSong20 = New Global.System.Data.DataColumn("Song20", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong20)
            Me.columnSong21 = New Global.System.Data.DataColumn("Song21", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong21)
            Me.columnSong22 = New Global.System.Data.DataColumn("Song22", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong22)
            Me.columnSong23 = New Global.System.Data.DataColumn("Song23", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong23)
            Me.columnSong24 = New Global.System.Data.DataColumn("Song24", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong24)
            Me.columnSong25 = New Global.System.Data.DataColumn("Song25", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSong25)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSetlistNumber}, true))
            Me.columnSetlistNumber.AutoIncrement = true
            Me.columnSetlistNumber.AllowDBNull = false
            Me.columnSetlistNumber.ReadOnly = true
            Me.columnSetlistNumber.Unique = true
            Me.columnShowNumber.AllowDBNull = false
            Me.columnSong01.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSetlistRow() As SetlistRow
            Return CType(Me.NewRow,SetlistRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SetlistRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SetlistRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SetlistRowChangedEvent) Is Nothing) Then
                RaiseEvent SetlistRowChanged(Me, New SetlistRowChangeEvent(CType(e.Row,SetlistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SetlistRowChangingEvent) Is Nothing) Then
                RaiseEvent SetlistRowChanging(Me, New SetlistRowChangeEvent(CType(e.Row,SetlistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SetlistRowDeletedEvent) Is Nothing) Then
                RaiseEvent SetlistRowDeleted(Me, New SetlistRowChangeEvent(CType(e.Row,SetlistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SetlistRowDeletingEvent) Is Nothing) Then
                RaiseEvent SetlistRowDeleting(Me, New SetlistRowChangeEvent(CType(e.Row,SetlistRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSetlistRow(ByVal row As SetlistRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMetallica = New dsMetallica()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SetlistDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShowDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnShowNumber As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnMonth As Global.System.Data.DataColumn
        
        Private columnDay As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnVenue As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnVerified As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Show"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VenueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShowRow
            Get
                Return CType(Me.Rows(index),ShowRow)
            End Get
        End Property
        
        Public Event ShowRowChanging As ShowRowChangeEventHandler
        
        Public Event ShowRowChanged As ShowRowChangeEventHandler
        
        Public Event ShowRowDeleting As ShowRowChangeEventHandler
        
        Public Event ShowRowDeleted As ShowRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddShowRow(ByVal row As ShowRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddShowRow(ByVal Year As Integer, ByVal Month As Integer, ByVal Day As Integer, ByVal City As String, ByVal State As String, ByVal Country As String, ByVal Venue As String, ByVal Notes As String, ByVal Verified As Boolean) As ShowRow
            Dim rowShowRow As ShowRow = CType(Me.NewRow,ShowRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Year, Month, Day, City, State, Country, Venue, Notes, Verified}
            rowShowRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShowRow)
            Return rowShowRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByShowNumber(ByVal ShowNumber As Integer) As ShowRow
            Return CType(Me.Rows.Find(New Object() {ShowNumber}),ShowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShowDataTable = CType(MyBase.Clone,ShowDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShowDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnShowNumber = MyBase.Columns("ShowNumber")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnMonth = MyBase.Columns("Month")
            Me.columnDay = MyBase.Columns("Day")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnVenue = MyBase.Columns("Venue")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnVerified = MyBase.Columns("Verified")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnShowNumber = New Global.System.Data.DataColumn("ShowNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowNumber)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            Me.columnDay = New Global.System.Data.DataColumn("Day", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnVenue = New Global.System.Data.DataColumn("Venue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenue)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnVerified = New Global.System.Data.DataColumn("Verified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerified)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnShowNumber}, true))
            Me.columnShowNumber.AutoIncrement = true
            Me.columnShowNumber.AllowDBNull = false
            Me.columnShowNumber.ReadOnly = true
            Me.columnShowNumber.Unique = true
            Me.columnYear.AllowDBNull = false
            Me.columnMonth.AllowDBNull = false
            Me.columnDay.AllowDBNull = false
            Me.columnCity.AllowDBNull = false
            Me.columnCity.MaxLength = 50
            Me.columnState.MaxLength = 50
            Me.columnCountry.AllowDBNull = false
            Me.columnCountry.MaxLength = 50
            Me.columnVenue.AllowDBNull = false
            Me.columnVenue.MaxLength = 50
            Me.columnNotes.MaxLength = 50
            Me.columnVerified.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewShowRow() As ShowRow
            Return CType(Me.NewRow,ShowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShowRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShowRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ShowRowChangedEvent) Is Nothing) Then
                RaiseEvent ShowRowChanged(Me, New ShowRowChangeEvent(CType(e.Row,ShowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ShowRowChangingEvent) Is Nothing) Then
                RaiseEvent ShowRowChanging(Me, New ShowRowChangeEvent(CType(e.Row,ShowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ShowRowDeletedEvent) Is Nothing) Then
                RaiseEvent ShowRowDeleted(Me, New ShowRowChangeEvent(CType(e.Row,ShowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ShowRowDeletingEvent) Is Nothing) Then
                RaiseEvent ShowRowDeleting(Me, New ShowRowChangeEvent(CType(e.Row,ShowRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveShowRow(ByVal row As ShowRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMetallica = New dsMetallica()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ShowDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SongDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSongNumber As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Song"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SongNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSongNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SongRow
            Get
                Return CType(Me.Rows(index),SongRow)
            End Get
        End Property
        
        Public Event SongRowChanging As SongRowChangeEventHandler
        
        Public Event SongRowChanged As SongRowChangeEventHandler
        
        Public Event SongRowDeleting As SongRowChangeEventHandler
        
        Public Event SongRowDeleted As SongRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSongRow(ByVal row As SongRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSongRow(ByVal Name As String) As SongRow
            Dim rowSongRow As SongRow = CType(Me.NewRow,SongRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name}
            rowSongRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSongRow)
            Return rowSongRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySongNumber(ByVal SongNumber As Integer) As SongRow
            Return CType(Me.Rows.Find(New Object() {SongNumber}),SongRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SongDataTable = CType(MyBase.Clone,SongDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SongDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSongNumber = MyBase.Columns("SongNumber")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSongNumber = New Global.System.Data.DataColumn("SongNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSongNumber)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSongNumber}, true))
            Me.columnSongNumber.AutoIncrement = true
            Me.columnSongNumber.AllowDBNull = false
            Me.columnSongNumber.ReadOnly = true
            Me.columnSongNumber.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 55
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSongRow() As SongRow
            Return CType(Me.NewRow,SongRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SongRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SongRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SongRowChangedEvent) Is Nothing) Then
                RaiseEvent SongRowChanged(Me, New SongRowChangeEvent(CType(e.Row,SongRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SongRowChangingEvent) Is Nothing) Then
                RaiseEvent SongRowChanging(Me, New SongRowChangeEvent(CType(e.Row,SongRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SongRowDeletedEvent) Is Nothing) Then
                RaiseEvent SongRowDeleted(Me, New SongRowChangeEvent(CType(e.Row,SongRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SongRowDeletingEvent) Is Nothing) Then
                RaiseEvent SongRowDeleting(Me, New SongRowChangeEvent(CType(e.Row,SongRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSongRow(ByVal row As SongRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMetallica = New dsMetallica()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SongDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUsername As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                Return CType(Me.Rows(index),UsersRow)
            End Get
        End Property
        
        Public Event UsersRowChanging As UsersRowChangeEventHandler
        
        Public Event UsersRowChanged As UsersRowChangeEventHandler
        
        Public Event UsersRowDeleting As UsersRowChangeEventHandler
        
        Public Event UsersRowDeleted As UsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsersRow(ByVal Username As String, ByVal Password As String) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow,UsersRow)
            Dim columnValuesArray() As Object = New Object() {Username, Password}
            rowUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUsername(ByVal Username As String) As UsersRow
            Return CType(Me.Rows.Find(New Object() {Username}),UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone,UsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnPassword = MyBase.Columns("Password")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUsername}, true))
            Me.columnUsername.AllowDBNull = false
            Me.columnUsername.Unique = true
            Me.columnUsername.MaxLength = 16
            Me.columnPassword.AllowDBNull = false
            Me.columnPassword.MaxLength = 16
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUsersRow() As UsersRow
            Return CType(Me.NewRow,UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UsersRowChangingEvent) Is Nothing) Then
                RaiseEvent UsersRowChanging(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UsersRowDeletedEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleted(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UsersRowDeletingEvent) Is Nothing) Then
                RaiseEvent UsersRowDeleting(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUsersRow(ByVal row As UsersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMetallica = New dsMetallica()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UsersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SetlistRow
        Inherits Global.System.Data.DataRow
        
        Private tableSetlist As SetlistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSetlist = CType(Me.Table,SetlistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetlistNumber() As Integer
            Get
                Return CType(Me(Me.tableSetlist.SetlistNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableSetlist.SetlistNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowNumber() As Integer
            Get
                Return CType(Me(Me.tableSetlist.ShowNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableSetlist.ShowNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song01() As Integer
            Get
                Return CType(Me(Me.tableSetlist.Song01Column),Integer)
            End Get
            Set
                Me(Me.tableSetlist.Song01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song02' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song03' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song04' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song05' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song06() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song06Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song06' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song07() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song07Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song07' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song08() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song08Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song08' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song09() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song09Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song09' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song10' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song11' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song12() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song12Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song12' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song13' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song14() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song14Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song14' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song15' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song16() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song16Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song16' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song17() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song17Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song17' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song18' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song19() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song19Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song19' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song20' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song21() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song21Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song21' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song22() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song22Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song22' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song23() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song23Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song23' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song24() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song24Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song24' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Song25() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetlist.Song25Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Song25' in table 'Setlist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetlist.Song25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowRow() As ShowRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Setlist_Show")),ShowRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Setlist_Show"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist1() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist1")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist2() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist2")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist3() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist3")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist4() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist4")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist5() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist5")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist5"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist6() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist6")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist6"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist7() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist7")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist7"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist8() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist8")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist8"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist9() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist9")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist9"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist10() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist10")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist10"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist11() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist11")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist11"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist12() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist12")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist12"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist13() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist13")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist13"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist14() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist14")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist14"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist15() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist15")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist15"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist16() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist16")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist16"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist17() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist17")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist17"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist18() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist18")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist18"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist19() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist19")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist19"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist20() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist20")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist20"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist21() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist21")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist21"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist22() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist22")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist22"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist23() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist23")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist23"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongRowBySong_Setlist24() As SongRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Song_Setlist24")),SongRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Song_Setlist24"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong02Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong02Null()
            Me(Me.tableSetlist.Song02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong03Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong03Null()
            Me(Me.tableSetlist.Song03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong04Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong04Null()
            Me(Me.tableSetlist.Song04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong05Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong05Null()
            Me(Me.tableSetlist.Song05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong06Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong06Null()
            Me(Me.tableSetlist.Song06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong07Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong07Null()
            Me(Me.tableSetlist.Song07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong08Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong08Null()
            Me(Me.tableSetlist.Song08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong09Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong09Null()
            Me(Me.tableSetlist.Song09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong10Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong10Null()
            Me(Me.tableSetlist.Song10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong11Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong11Null()
            Me(Me.tableSetlist.Song11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong12Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong12Null()
            Me(Me.tableSetlist.Song12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong13Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong13Null()
            Me(Me.tableSetlist.Song13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong14Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong14Null()
            Me(Me.tableSetlist.Song14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong15Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong15Null()
            Me(Me.tableSetlist.Song15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong16Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong16Null()
            Me(Me.tableSetlist.Song16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong17Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong17Null()
            Me(Me.tableSetlist.Song17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong18Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong18Null()
            Me(Me.tableSetlist.Song18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong19Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong19Null()
            Me(Me.tableSetlist.Song19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong20Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong20Null()
            Me(Me.tableSetlist.Song20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong21Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong21Null()
            Me(Me.tableSetlist.Song21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong22Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong22Null()
            Me(Me.tableSetlist.Song22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong23Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong23Null()
            Me(Me.tableSetlist.Song23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong24Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong24Null()
            Me(Me.tableSetlist.Song24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSong25Null() As Boolean
            Return Me.IsNull(Me.tableSetlist.Song25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSong25Null()
            Me(Me.tableSetlist.Song25Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ShowRow
        Inherits Global.System.Data.DataRow
        
        Private tableShow As ShowDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShow = CType(Me.Table,ShowDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowNumber() As Integer
            Get
                Return CType(Me(Me.tableShow.ShowNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableShow.ShowNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As Integer
            Get
                Return CType(Me(Me.tableShow.YearColumn),Integer)
            End Get
            Set
                Me(Me.tableShow.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month() As Integer
            Get
                Return CType(Me(Me.tableShow.MonthColumn),Integer)
            End Get
            Set
                Me(Me.tableShow.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Day() As Integer
            Get
                Return CType(Me(Me.tableShow.DayColumn),Integer)
            End Get
            Set
                Me(Me.tableShow.DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Return CType(Me(Me.tableShow.CityColumn),String)
            End Get
            Set
                Me(Me.tableShow.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableShow.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Show' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShow.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableShow.CountryColumn),String)
            End Get
            Set
                Me(Me.tableShow.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Venue() As String
            Get
                Return CType(Me(Me.tableShow.VenueColumn),String)
            End Get
            Set
                Me(Me.tableShow.VenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableShow.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Show' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShow.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verified() As Boolean
            Get
                Return CType(Me(Me.tableShow.VerifiedColumn),Boolean)
            End Get
            Set
                Me(Me.tableShow.VerifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableShow.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableShow.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableShow.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableShow.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRows() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Setlist_Show")),SetlistRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SongRow
        Inherits Global.System.Data.DataRow
        
        Private tableSong As SongDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSong = CType(Me.Table,SongDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SongNumber() As Integer
            Get
                Return CType(Me(Me.tableSong.SongNumberColumn),Integer)
            End Get
            Set
                Me(Me.tableSong.SongNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableSong.NameColumn),String)
            End Get
            Set
                Me(Me.tableSong.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist1() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist1")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist2() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist2")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist3() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist3")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist4() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist4")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist5() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist5")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist6() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist6")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist7() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist7")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist8() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist8")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist9() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist9")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist10() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist10")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist11() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist11")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist12() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist12")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist13() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist13")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist14() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist14")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist15() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist15")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist16() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist16")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist17() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist17")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist18() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist18")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist19() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist19")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist20() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist20")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist21() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist21")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist22() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist22")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist23() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist23")),SetlistRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSetlistRowsBySong_Setlist24() As SetlistRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Song_Setlist24")),SetlistRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        Private tableUsers As UsersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUsers = CType(Me.Table,UsersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Username() As String
            Get
                Return CType(Me(Me.tableUsers.UsernameColumn),String)
            End Get
            Set
                Me(Me.tableUsers.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Return CType(Me(Me.tableUsers.PasswordColumn),String)
            End Get
            Set
                Me(Me.tableUsers.PasswordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SetlistRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SetlistRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SetlistRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SetlistRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ShowRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ShowRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ShowRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ShowRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SongRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SongRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SongRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SongRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As UsersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
