' Stand-in for the web services the program calls and that can't be had here (FedEx rates, the UPS
' registration and licence text, the registration and activation sites). It listens on 127.0.0.1 at
' the port given as its argument and answers each request from what the request carries.
Imports System.IO
Imports System.Net
Imports System.Text

Public Module Program

    ''' <summary>
    ''' Every request answered, as its path and query, in the order they came.
    ''' </summary>
    Public ReadOnly Requests As New List(Of String)

    Public Sub Main(args As String())
        Dim server = Start(Integer.Parse(args(0)))
        Console.WriteLine("Listening on " & server.Prefixes.First())
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts answering on 127.0.0.1:port and returns the listener; Stop on it ends the service.
    ''' </summary>
    Public Function Start(port As Integer) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim worker As New Threading.Thread(Sub() Serve(listener)) With {.IsBackground = True}
        worker.Start()
        Return listener
    End Function

    Private Sub Serve(listener As HttpListener)
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Dim body As String
            Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                body = reader.ReadToEnd()
            End Using
            SyncLock Requests
                Requests.Add(context.Request.Url.PathAndQuery)
            End SyncLock
            Dim answer As String
            Dim contentType = "text/xml; charset=utf-8"
            Dim fault As Boolean
            Try
                Select Case context.Request.Url.AbsolutePath.ToLowerInvariant()
                    Case "/fedex/rate"
                        answer = FedExRate.Answer(body)
                    Case "/ups/registration"
                        answer = UpsRegistration.Answer(body, fault)
                        If fault Then context.Response.StatusCode = 500
                    Case "/ups/terms"
                        answer = UpsTerms.Answer(body)
                    Case "/c/extension.php"
                        contentType = "text/plain"
                        answer = Sites.Extension(context.Request.QueryString)
                    Case "/register1.php"
                        contentType = "text/html"
                        answer = Sites.Registration(context.Request.QueryString)
                    Case Else
                        context.Response.StatusCode = 404
                        answer = String.Empty
                End Select
            Catch ex As Exception
                ' A request the stand-in cannot read is answered with the reason.
                context.Response.StatusCode = 500
                contentType = "text/plain"
                answer = ex.Message
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(answer)
            context.Response.ContentType = contentType
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
    End Sub

    ''' <summary>
    ''' A SOAP 1.1 envelope around one body element.
    ''' </summary>
    Public Function Envelope(body As XElement) As String
        Dim soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
        Return New XDocument(New XElement(soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", soap.NamespaceName), New XElement(soap + "Body", body))).ToString(SaveOptions.DisableFormatting)
    End Function

    ''' <summary>
    ''' The first element of that local name anywhere in the document, or Nothing.
    ''' </summary>
    Public Function Find(document As XContainer, localName As String) As XElement
        Return document.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = localName)
    End Function

    Public Function Value(document As XContainer, localName As String) As String
        Dim element = Find(document, localName)
        Return If(element Is Nothing, String.Empty, element.Value.Trim())
    End Function

End Module
