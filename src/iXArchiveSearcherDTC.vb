Namespace Global.obsaTecKomponentenDesignTimeControl
  ''' <summary>
  ''' Fragt den Archivserver (Server) per HTTP nach dem Suchbegriff (SearchText); jede Zeile der
  ''' Antwort ist ein Treffer.
  ''' </summary>
  Public Class iXArchiveSearcherDTC
    Inherits System.ComponentModel.Component

    Public Property SearchText As String
    Public Property Server As String

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
      MyBase.New()
      Container.Add(Me)
    End Sub

    Public Function Search() As String()
      If String.IsNullOrEmpty(SearchText) Then Return New String() {}
      Using client As New System.Net.WebClient With {.Encoding = System.Text.Encoding.UTF8}
        Dim answer As String = client.DownloadString("http://" & Server & "/suche?text=" & Uri.EscapeDataString(SearchText))
        Return answer.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
      End Using
    End Function
  End Class
End Namespace
