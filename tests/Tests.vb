' Needs the archive server's stand-in (stubs/archivserver) on archivserver.example and a display.
Public Class Tests

  <Fact>
  Public Sub MainOpensForm1AsMainWindow()
    Dim title As String = Nothing
    ' Runs on the first idle after the window appears, and it removes itself first so later idle
    ' events don't read OpenForms again.
    Dim onIdle As EventHandler = Sub()
                                   RemoveHandler Application.Idle, onIdle
                                   title = Application.OpenForms(0).Text
                                   Application.OpenForms(0).Close()
                                 End Sub
    AddHandler Application.Idle, onIdle
    renriVia.Class1.main()
    Assert.Equal("iX Archiv Sucher", title)
  End Sub

  <Fact>
  Public Sub Component1IsDisposedWithItsContainer()
    Dim container As New ComponentModel.Container()
    Dim component As New renriVia.Component1(container)
    Dim disposed As Boolean = False
    AddHandler component.Disposed, Sub() disposed = True
    ' Container.Dispose disposes the components added to it, so the flag turns true only if
    ' Component1's constructor registered itself with this container.
    container.Dispose()
    Assert.True(disposed)
  End Sub

  <Fact>
  Public Sub TypedTermListsMatchingEntriesAndClearedTermEmptiesTheList()
    Using form As New renriVia.Form1()
      form.Show()
      form.iXSearchControl1.SearchTextBox.Text = "linux"
      ' Results only reach the list while window messages are processed, so the test pumps events
      ' instead of asserting right away.
      PumpUntil(Function() form.ListBox1.Items.Count > 0)
      Dim expected As String() = IO.File.ReadAllLines("archiv.txt").Where(Function(line) line.Contains("Linux")).ToArray()
      Assert.Equal(expected, form.ListBox1.Items.Cast(Of String)())
      form.iXSearchControl1.SearchTextBox.Text = ""
      PumpUntil(Function() form.ListBox1.Items.Count = 0)
      Assert.Empty(form.ListBox1.Items)
    End Using
  End Sub

  <Fact>
  Public Sub TermWithSpaceAndUmlautFindsItsEntry()
    Using container As New ComponentModel.Container()
      ' Search percent-encodes the term as UTF-8, so the space and ü reach the server intact, and
      ' case-insensitive matching finds the capitalised entry.
      Dim searcher As New obsaTecKomponentenDesignTimeControl.iXArchiveSearcherDTC(container) With {.Server = "archivserver.example", .SearchText = "künstliche intelligenz"}
      Assert.Equal({"iX 2/2004, S. 18, Künstliche Intelligenz für Suchmaschinen"}, searcher.Search())
    End Using
  End Sub

  Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
    Dim limit As DateTime = DateTime.Now.AddSeconds(10)
    ' Returns after at most ten seconds even if the condition never holds, so the following
    ' assertion reports the failure.
    Do Until done() OrElse DateTime.Now > limit
      Application.DoEvents()
      Threading.Thread.Sleep(20)
    Loop
  End Sub
End Class
