' Stand-in for the favicon web service that Beheer.getlogo asks, which this machine can't reach.
' Start it with "mono FaviconService.exe <port>": it listens on http://127.0.0.1:<port>/ and
' answers ?domain=D&sz=N with the icon of http://D/favicon.ico, scaled to N by N, as a PNG. When
' that icon can't be fetched or read, it answers 404.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Net

Module Program
    Sub Main(args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Dim size As Integer = If(context.Request.QueryString("sz"), "16")
                Dim domain As String = context.Request.QueryString("domain")
                Using client As New WebClient(), png As New MemoryStream()
                    Using icon As Image = Image.FromStream(New MemoryStream(client.DownloadData("http://" & domain & "/favicon.ico"))),
                          scaled As New Bitmap(icon, size, size)
                        scaled.Save(png, ImageFormat.Png)
                    End Using
                    context.Response.ContentType = "image/png"
                    context.Response.OutputStream.Write(png.ToArray(), 0, CInt(png.Length))
                End Using
            Catch ex As Exception
                context.Response.StatusCode = 404
            End Try
            context.Response.Close()
        Loop
    End Sub
End Module
