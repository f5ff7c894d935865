' Stand-in for the product web service's ItemSearch at ecs.amazonaws.com, which can't be had
' here. It listens on 127.0.0.1 and is reached as the program's HTTP proxy, so the requests keep
' their host name. It checks each request's key and signature against keys.txt, searches the DVDs
' of catalogue.txt by title, and serves their pictures from images/.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports System.Xml.Linq

Public Class EcsServer
    Implements IDisposable

    Private ReadOnly Listener As TcpListener
    Private ReadOnly Folder As String = Path.GetDirectoryName(GetType(EcsServer).Assembly.Location)

    ''' <summary>Listens on 127.0.0.1 at the port; 0 takes a free one.</summary>
    Public Sub New(ByVal Port As Integer)
        Listener = New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
    End Sub

    Public ReadOnly Property Port() As Integer
        Get
            Return CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>Answers connections, one request each, until it is disposed.</summary>
    Public Sub Serve()
        Try
            Do
                Dim Client As TcpClient = Listener.AcceptTcpClient()
                ThreadPool.QueueUserWorkItem(Sub() Answer(Client))
            Loop
        Catch Stopped As SocketException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Listener.Stop()
    End Sub

    Private Sub Answer(ByVal Client As TcpClient)
        Using Client
            Dim Stream As NetworkStream = Client.GetStream()
            Dim Reader As New StreamReader(Stream, Encoding.ASCII)
            Dim RequestLine() As String = Reader.ReadLine().Split(" "c)
            Dim Host As String = "ecs.amazonaws.com"
            Dim Header As String = Reader.ReadLine()
            Do While Not String.IsNullOrEmpty(Header)
                If Header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then Host = Header.Substring(5).Trim()
                Header = Reader.ReadLine()
            Loop

            ' Through a proxy the target is the whole URL; asked directly, only its path.
            Dim Url As New Uri(New Uri("http://" & Host), RequestLine(1))
            Dim Status As String = "200 OK"
            Dim ContentType As String = "text/xml; charset=utf-8"
            Dim Body() As Byte
            Dim Picture As String = Path.Combine(Folder, "images", Path.GetFileName(Url.AbsolutePath))
            If Url.AbsolutePath = "/onca/xml" Then
                Dim Reply As String = Nothing
                Status = Search(Url, Reply)
                Body = Encoding.UTF8.GetBytes(Reply)
            ElseIf Url.AbsolutePath.StartsWith("/images/") AndAlso File.Exists(Picture) Then
                ContentType = "image/png"
                Body = File.ReadAllBytes(Picture)
            Else
                Status = "404 Not Found"
                Body = Encoding.UTF8.GetBytes("Not found")
            End If

            Dim Head As String = "HTTP/1.1 " & Status & vbCrLf & "Content-Type: " & ContentType & vbCrLf & _
                "Content-Length: " & Body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
            Stream.Write(Encoding.ASCII.GetBytes(Head), 0, Head.Length)
            Stream.Write(Body, 0, Body.Length)
        End Using
    End Sub

    ''' <summary>
    ''' Checks the request's key and signature, then answers ItemSearch in the DVD index. Returns
    ''' the HTTP status and sets the reply document.
    ''' </summary>
    Private Function Search(ByVal Url As Uri, ByRef Reply As String) As String
        ' The values as sent, still encoded: the signature covers them so.
        Dim Sent As New SortedDictionary(Of String, String)(StringComparer.Ordinal)
        For Each Pair As String In Url.Query.TrimStart("?"c).Split("&"c)
            Dim Separator As Integer = Pair.IndexOf("="c)
            If Separator > 0 Then Sent(Pair.Substring(0, Separator)) = Pair.Substring(Separator + 1)
        Next
        Dim Value As Func(Of String, String) = Function(Name) If(Sent.ContainsKey(Name), Uri.UnescapeDataString(Sent(Name)), "")

        Dim Secret As String = Nothing
        For Each Line As String In File.ReadAllLines(Path.Combine(Folder, "keys.txt"))
            Dim Pair() As String = Line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If Pair.Length = 2 AndAlso Not Line.StartsWith("#") AndAlso Pair(0) = Value("AWSAccessKeyId") Then Secret = Pair(1)
        Next
        If Secret Is Nothing Then
            Reply = ErrorDocument("InvalidClientTokenId", "No key pair has this access key.")
            Return "403 Forbidden"
        End If

        ' The Timestamp parameter is never checked here, so a request signed long ago still
        ' passes; the real service refuses a request whose Timestamp is more than 15 minutes from
        ' its clock, with RequestExpired.
        Dim Signature As String = Value("Signature")
        Sent.Remove("Signature")
        Dim Query As New List(Of String)
        For Each Pair As KeyValuePair(Of String, String) In Sent
            Query.Add(Pair.Key & "=" & Pair.Value)
        Next
        Dim StringToSign As String = "GET" & vbLf & Url.Host.ToLowerInvariant() & vbLf & Url.AbsolutePath & vbLf & String.Join("&", Query)
        Dim Expected As String = Convert.ToBase64String(New HMACSHA256(Encoding.UTF8.GetBytes(Secret)).ComputeHash(Encoding.UTF8.GetBytes(StringToSign)))
        If Signature <> Expected Then
            Reply = ErrorDocument("SignatureDoesNotMatch", "The signature is not the one that the secret key gives for this request.")
            Return "403 Forbidden"
        End If

        If Value("Operation") <> "ItemSearch" OrElse Value("SearchIndex") <> "DVD" Then
            Reply = ErrorDocument("AWS.InvalidParameterValue", "This service answers ItemSearch in the DVD index only.")
            Return "400 Bad Request"
        End If

        Dim Service As XNamespace = "http://webservices.amazon.com/AWSECommerceService/" & Value("Version")
        Dim Items As New XElement(Service + "Items")
        For Each Line As String In File.ReadAllLines(Path.Combine(Folder, "catalogue.txt"))
            Dim Entry() As String = Line.Split("|"c)
            If Line.StartsWith("#") OrElse Entry.Length <> 2 OrElse Entry(0).IndexOf(Value("Title"), StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
            Using Image As System.Drawing.Image = System.Drawing.Image.FromFile(Path.Combine(Folder, "images", Entry(1)))
                Items.Add(New XElement(Service + "Item", _
                    New XElement(Service + "LargeImage", _
                        New XElement(Service + "URL", "http://" & Url.Authority & "/images/" & Entry(1)), _
                        New XElement(Service + "Height", New XAttribute("Units", "pixels"), Image.Height), _
                        New XElement(Service + "Width", New XAttribute("Units", "pixels"), Image.Width)), _
                    New XElement(Service + "ItemAttributes", New XElement(Service + "Title", Entry(0)))))
            End Using
        Next
        Reply = New XDocument(New XElement(Service + "ItemSearchResponse", Items)).ToString()
        Return "200 OK"
    End Function

    Private Shared Function ErrorDocument(ByVal Code As String, ByVal Message As String) As String
        Return New XElement("ItemSearchErrorResponse", New XElement("Error", New XElement("Code", Code), New XElement("Message", Message))).ToString()
    End Function
End Class

Module Program
    ''' <summary>Usage: AmazonECS.exe PORT</summary>
    Sub Main(ByVal Args() As String)
        Dim Server As New EcsServer(Integer.Parse(Args(0)))
        Console.WriteLine("Listening on 127.0.0.1:" & Server.Port)
        Server.Serve()
    End Sub
End Module
