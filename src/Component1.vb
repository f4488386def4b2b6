Public Class Component1
  Inherits System.ComponentModel.Component
#Region " Component Designer generated code "

  ''' <summary>
  ''' Adding itself to the container makes the container dispose this component together with its
  ''' owner.
  ''' </summary>
  Public Sub New(ByVal Container As System.ComponentModel.IContainer)
    MyClass.New()

    'Required for Windows.Forms Class Composition Designer support
    Container.Add(Me)
  End Sub

  Public Sub New()
    MyBase.New()

    'This call is required by the Component Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call

  End Sub

  'Component overrides dispose to clean up the component list.
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    ' Owned components are released only on an explicit Dispose, never from the finalizer path.
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Component Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Component Designer
  'It can be modified using the Component Designer.  Do not modify it
  'using the code editor.
  Friend WithEvents DirectoryEntry1 As System.DirectoryServices.DirectoryEntry
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.DirectoryEntry1 = New System.DirectoryServices.DirectoryEntry
    '
    'Component1
    '

  End Sub

#End Region

End Class
