''' <summary>
''' The startup routine is marked STAThread, which Windows Forms needs for COM-based controls,
''' clipboard and drag-and-drop.
''' </summary>
Public Class Class1
  'Enthält die Startup-Routine
    <STAThread()> _
    Public Shared Sub main()
        Application.Run(New Form1())
    End Sub
  End Class
