' Stand-in for the maker's SOAP web service (WebServices.asmx), which cannot be had here. It listens
' on this machine and answers the SOAP 1.1 requests the program sends: VersionCheck from the data
' file Products.txt beside it ("ProductID|Version|DownloadURL|ProductPageURL" a line),
' ConnectionTestV3, and the licence operations, which it always refuses: it grants nothing, ever.
Imports System.IO
Imports System.Net
Imports System.Threading
Imports <xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">
Imports <xmlns:ws="http://www.Calletix.com/webservices">

Public Module Server

    Private ReadOnly Ws As XNamespace = "http://www.Calletix.com/webservices"

    ''' <summary>
    ''' Answers on http://localhost:18080/ from the Products.txt beside it.
    ''' </summary>
    Public Sub Main()
        Start("http://localhost:18080/", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Products.txt"))
        Console.WriteLine("Web-service stand-in listening on http://localhost:18080/")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Starts answering on Prefix in the background; Stop on the listener ends it.
    ''' </summary>
    Public Function Start(ByVal Prefix As String, ByVal Products As String) As HttpListener
        Dim Listener As New HttpListener
        Listener.Prefixes.Add(Prefix)
        Listener.Start()
        Dim Worker As New Thread(Sub()
                                     Do While Listener.IsListening
                                         Try
                                             Answer(Listener.GetContext(), Products)
                                         Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                                             Exit Do
                                         End Try
                                     Loop
                                 End Sub)
        Worker.IsBackground = True
        Worker.Start()
        Return Listener
    End Function

    Private Sub Answer(ByVal Context As HttpListenerContext, ByVal Products As String)
        Dim Status As Integer = 200
        Dim Reply As XElement
        Try
            Dim Request As XElement = XDocument.Load(Context.Request.InputStream).Root.<soap:Body>.Elements().First()
            Reply = <<%= Ws + (Request.Name.LocalName & "Response") %>>
                        <<%= Ws + (Request.Name.LocalName & "Result") %>><%= Operation(Request, Products) %></>
                    </>
        Catch ex As Exception
            Status = 500
            Reply = <soap:Fault>
                        <faultcode>soap:Server</faultcode>
                        <faultstring><%= ex.Message %></faultstring>
                    </soap:Fault>
        End Try
        Dim Envelope As XDocument = <?xml version="1.0" encoding="utf-8"?>
                                    <soap:Envelope><soap:Body><%= Reply %></soap:Body></soap:Envelope>
        Context.Response.StatusCode = Status
        Context.Response.ContentType = "text/xml; charset=utf-8"
        Using Writer As New StreamWriter(Context.Response.OutputStream, New Text.UTF8Encoding(False))
            Envelope.Save(Writer)
        End Using
    End Sub

    ''' <summary>
    ''' The content of the operation's Result element, from the operation's arguments.
    ''' </summary>
    Private Function Operation(ByVal Request As XElement, ByVal Products As String) As Object
        Select Case Request.Name.LocalName
            Case "VersionCheck"
                Dim ProductID As String = Request.<ws:ProductID>.Value
                For Each Line As String In File.ReadAllLines(Products)
                    Dim Fields() As String = Line.Split("|"c)
                    If Fields(0) = ProductID Then
                        Return {<ws:VersionString><%= Fields(1) %></ws:VersionString>,
                                <ws:ProductPageURL><%= Fields(3) %></ws:ProductPageURL>,
                                <ws:DownloadURL><%= Fields(2) %></ws:DownloadURL>}
                    End If
                Next
                Throw New ArgumentException("Unknown product '" & ProductID & "'")
            Case "ConnectionTestV3"
                Return Message(True, "Connected to the web-service stand-in on " & Dns.GetHostName())
            Case "ActivateLicenseV3"
                Return Refusal(Request.<ws:oAL>.<ws:KeyName>.Value, Request.<ws:oAL>.<ws:ProductID>.Value)
            Case "ActivateLicenseConfirmV3", "DeActivateLicenseV3"
                Return Refusal(Request.<ws:KeyName>.Value, Request.<ws:ProductID>.Value)
            Case "KeyCheckV3"
                Return Now.AddDays(-1).ToBinary()
        End Select
        Throw New NotSupportedException("Operation '" & Request.Name.LocalName & "' is not served by this stand-in")
    End Function

    Private Function Refusal(ByVal KeyName As String, ByVal ProductID As String) As XElement()
        Return Message(False, "License '" & KeyName & "' for " & ProductID & " refused: this licence-server stand-in grants no licences")
    End Function

    Private Function Message(ByVal Succeeded As Boolean, ByVal Text As String) As XElement()
        Return {<ws:Succeeded><%= Succeeded %></ws:Succeeded>,
                <ws:Message><%= Text %></ws:Message>,
                <ws:ExpDateBin>0</ws:ExpDateBin>}
    End Function

End Module
