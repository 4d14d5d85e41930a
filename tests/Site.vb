''' <summary>The site that start.sh runs: its address, its settings and the SMTP server's mail folder.</summary>
Public Module Site
    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "../../../.."))
    Public Const PageUrl As String = "http://127.0.0.1:8080/contactus.aspx"

    Public Function AppSetting(key As String) As String
        Return XDocument.Load(Path.Combine(Root, "src/web.config")).Descendants("add").
            First(Function(a) a.@key = key).@value
    End Function

    ''' <summary>The mails that the SMTP server has kept, oldest first.</summary>
    Public Function Mails() As String()
        Dim folder = Path.Combine(Root, "run/mail/new")
        If Not Directory.Exists(folder) Then Return {}
        Return Directory.GetFiles(folder).OrderBy(Function(f) File.GetLastWriteTimeUtc(f)).ToArray()
    End Function
End Module
