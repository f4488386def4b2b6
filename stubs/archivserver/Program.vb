' Stand-in for the archive server archivserver.example: an HttpListener on port 80 that answers
' GET /suche?text=<term> with the lines of archiv.txt that contain the term, ignoring case.
Module Program
  Sub Main()
    Dim entries As String() = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "archiv.txt"))
    Dim listener As New Net.HttpListener()
    listener.Prefixes.Add("http://*:80/")
    listener.Start()
    Do
      Dim context As Net.HttpListenerContext = listener.GetContext()
      Dim term As String = context.Request.QueryString("text")
      Dim hits = entries.Where(Function(entry) entry.IndexOf(term, StringComparison.OrdinalIgnoreCase) >= 0)
      Dim answer As Byte() = Text.Encoding.UTF8.GetBytes(String.Join(vbLf, hits))
      context.Response.ContentType = "text/plain; charset=utf-8"
      context.Response.OutputStream.Write(answer, 0, answer.Length)
      context.Response.Close()
    Loop
  End Sub
End Module
