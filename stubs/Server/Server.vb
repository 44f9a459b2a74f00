' Stand-in for the servers the program talks to, on HttpListener bound to 127.0.0.1:
' - the tool's own web services: serves the files of its folder (the .vsr texts) and stores each
'   file POSTed to .../report.php (WebClient.UploadFile's multipart) in the folder's uploads/;
' - the game's dedicated-server web interface: index.html with the login form,
'   feed/dedicated-server-stats.xml?code=CODE listing the zips of the folder's mods/ (only for the
'   right code), and mods/NAME.zip.
' Usage: Server FOLDER PORT [CODE]
Imports System.IO
Imports System.Net
Imports System.Text

Public Class Server
    Private ReadOnly folder As String
    Private ReadOnly code As String
    Private ReadOnly listener As New HttpListener()

    Public Sub New(folder As String, port As Integer, Optional code As String = "1234")
        Me.folder = Path.GetFullPath(folder)
        Me.code = code
        Directory.CreateDirectory(Path.Combine(Me.folder, "mods"))
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    Public Shared Sub Main(args() As String)
        Dim server As New Server(args(0), CInt(args(1)), If(args.Length > 2, args(2), "1234"))
        server.Start()
        Console.WriteLine("serving " & args(0) & " on 127.0.0.1:" & args(1))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do While listener.IsListening
            Try
                Dim context = listener.GetContext()
                Try
                    Answer(context)
                Catch ex As Exception
                    context.Response.StatusCode = 500
                End Try
                context.Response.Close()
            Catch ex As Exception
            End Try
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim request = context.Request
        Dim localPath = Uri.UnescapeDataString(request.Url.AbsolutePath).TrimStart("/"c)
        If request.HttpMethod = "POST" AndAlso localPath.EndsWith("report.php") Then
            Dim name = StoreUpload(request)
            Send(context, Encoding.UTF8.GetBytes("OK " & name))
        ElseIf localPath = "index.html" Then
            ' The form posts back to index.html, which returns this same page, so no user name or
            ' password is ever checked.
            Send(context, Encoding.UTF8.GetBytes("<html><body><form method=""post"" action=""index.html""><input id=""username"" name=""username""/><input id=""password"" name=""password"" type=""password""/><button id=""login"" type=""submit"">Login</button></form></body></html>"))
        ElseIf localPath = "feed/dedicated-server-stats.xml" Then
            If request.QueryString("code") <> code Then
                context.Response.StatusCode = 403
                Return
            End If
            Dim xml As New StringBuilder("<Server><Mods>")
            For Each zip In Directory.GetFiles(Path.Combine(folder, "mods"), "*.zip")
                xml.Append("<Mod name=""" & System.Security.SecurityElement.Escape(Path.GetFileNameWithoutExtension(zip)) & """/>")
            Next
            Send(context, Encoding.UTF8.GetBytes(xml.Append("</Mods></Server>").ToString()))
        Else
            Dim file = Path.GetFullPath(Path.Combine(folder, localPath))
            If file.StartsWith(folder & Path.DirectorySeparatorChar) AndAlso IO.File.Exists(file) Then
                Send(context, IO.File.ReadAllBytes(file))
            Else
                context.Response.StatusCode = 404
            End If
        End If
    End Sub

    Private Shared Sub Send(context As HttpListenerContext, body As Byte())
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
    End Sub

    ''' <summary>Takes the file part of a multipart/form-data body and stores it in uploads/.</summary>
    Private Function StoreUpload(request As HttpListenerRequest) As String
        Dim body As Byte()
        Using buffer As New MemoryStream()
            request.InputStream.CopyTo(buffer)
            body = buffer.ToArray()
        End Using
        Dim latin = Encoding.GetEncoding(28591)
        Dim text = latin.GetString(body)
        Dim boundary = "--" & request.ContentType.Split({"boundary="}, StringSplitOptions.None)(1).Trim(""""c)
        Dim partStart = text.IndexOf(boundary) + boundary.Length
        Dim headerEnd = text.IndexOf(vbCrLf & vbCrLf, partStart)
        Dim headers = text.Substring(partStart, headerEnd - partStart)
        Dim dataStart = headerEnd + 4
        Dim dataEnd = text.IndexOf(vbCrLf & boundary, dataStart)
        Dim name = "upload"
        Dim marker = headers.IndexOf("filename=""")
        If marker >= 0 Then
            marker += 10
            name = Path.GetFileName(headers.Substring(marker, headers.IndexOf(""""c, marker) - marker).Replace("\", "/"))
        End If
        Directory.CreateDirectory(Path.Combine(folder, "uploads"))
        Using output = IO.File.Create(Path.Combine(folder, "uploads", name))
            output.Write(body, dataStart, dataEnd - dataStart)
        End Using
        Return name
    End Function
End Class
