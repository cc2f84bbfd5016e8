Partial Class Show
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
        Me.bsShow = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMetallica1 = New dsMetallica
        Me.ShowTableAdapter = New Metallica.dsMetallicaTableAdapters.ShowTableAdapter
        CType(Me.bsShow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMetallica1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'bsShow
        '
        Me.bsShow.DataMember = "Show"
        Me.bsShow.DataSource = Me.DsMetallica1
        '
        'DsMetallica1
        '
        Me.DsMetallica1.DataSetName = "dsMetallica"
        Me.DsMetallica1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShowTableAdapter
        '
        Me.ShowTableAdapter.ClearBeforeFill = True
        CType(Me.bsShow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMetallica1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents bsShow As System.Windows.Forms.BindingSource
    Friend WithEvents DsMetallica1 As Metallica.dsMetallica
    Friend WithEvents ShowTableAdapter As Metallica.dsMetallicaTableAdapters.ShowTableAdapter

End Class
