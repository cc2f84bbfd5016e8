Partial Class User
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to run its own cleanup code.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer.
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer it can
    'be modified using the Component Designer.  Do not modify it using the
    'code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DsMetallica1 = New dsMetallica
        Me.bsUsers = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New Metallica.dsMetallicaTableAdapters.UsersTableAdapter
        CType(Me.DsMetallica1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'DsMetallica1
        '
        Me.DsMetallica1.DataSetName = "dsMetallica"
        Me.DsMetallica1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsUsers
        '
        Me.bsUsers.DataMember = "Users"
        Me.bsUsers.DataSource = Me.DsMetallica1
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        CType(Me.DsMetallica1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUsers, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DsMetallica1 As Metallica.dsMetallica
    Friend WithEvents bsUsers As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As Metallica.dsMetallicaTableAdapters.UsersTableAdapter

End Class
