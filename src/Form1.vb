' A form whose timer copies the search control's text into the archive searcher and, when that
' text changed, refills the list box with fresh search results.
Imports System.Configuration.Install
Imports System.Messaging
Imports Microsoft.Win32.Registry
Imports obsaTecKomponenten_WinControlLib
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ZwischenErgebnisTimer_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles ZwischenErgebnisTimer.Elapsed
        Dim term As String = iXSearchControl1.SearchText
        ' The comparison skips searching and redrawing the list on ticks where the typed text
        ' still matches the last searched text.
        If term <> IXArchiveSearcherDTC.SearchText Then
            IXArchiveSearcherDTC.SearchText = term
            ListBox1.Items.Clear()
            ListBox1.Items.AddRange(IXArchiveSearcherDTC.Search())
        End If
    End Sub
End Class
