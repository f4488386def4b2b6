Namespace Global.obsaTecKomponenten_WinControlLib
  ''' <summary>
  ''' Das Eingabefeld, in das der Benutzer den Suchbegriff tippt.
  ''' </summary>
  Public Class iXSearchControl
    Inherits System.Windows.Forms.UserControl

    Friend SearchTextBox As New TextBox With {.Dock = DockStyle.Top}

    Public Sub New()
      MyBase.New()
      Controls.Add(SearchTextBox)
    End Sub

    Public ReadOnly Property SearchText() As String
      Get
        Return SearchTextBox.Text
      End Get
    End Property
  End Class
End Namespace
