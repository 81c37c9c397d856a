' A stand-in for the trackers' servers (FogBugz, Gemini, BugTracker.NET, OnTime, SharpForge,
' Mantis, DoneDone, Jira, SpiraTest, Elementool) and the update feed, not the real thing. It
' answers only the calls the program makes, from its own state: users, projects, issue types,
' categories, priorities, severities and seed items come from the data file; issues, comments and
' attachments it receives are kept in memory, get new numbers, and received files are written to
' the files folder together with a journal (journal.txt, one line per stored item).
'
'   mono ReplacementServer.exe --port N [--data FILE] [--files DIR] [--proxy-port M]
'   mono ReplacementServer.exe --port N --register-update-url
'
' It listens with HttpListener on http://127.0.0.1:N/ only. Mono's HttpListener refuses requests
' whose absolute URI names another host ("Invalid host"), so the proxy requests of the Elementool
' server (its address is fixed to www.elementool.com) are taken on a second loopback port
' (--proxy-port, default N + 1), which answers them from the same routes by path.

Imports System.Collections.Specialized
Imports System.Net.Sockets
Imports System.Threading
Imports System.Web
Imports Microsoft.Win32

''' <summary>
''' One HTTP request, whichever listener took it.
''' </summary>
Public Class clsRequest
    Public Method As String
    Public Path As String
    Public Query As NameValueCollection
    Public Headers As New NameValueCollection(StringComparer.OrdinalIgnoreCase)
    Public Body As Byte() = New Byte() {}
    ''' <summary>http://127.0.0.1:N, the address the replies point back to.</summary>
    Public BaseURL As String

    Public Function BodyText() As String
        Return Encoding.UTF8.GetString(Body)
    End Function

    Public Function Form() As NameValueCollection
        Return HttpUtility.ParseQueryString(BodyText, Encoding.UTF8)
    End Function

    Public Function Cookie(ByVal strName As String) As String
        Dim strHeader As String = Headers("Cookie")
        If strHeader Is Nothing Then Return Nothing
        For Each strPart As String In strHeader.Split(";"c)
            Dim intPos As Integer = strPart.IndexOf("="c)
            If intPos > 0 AndAlso strPart.Substring(0, intPos).Trim = strName Then Return strPart.Substring(intPos + 1).Trim
        Next
        Return Nothing
    End Function
End Class

Public Class clsResponse
    Public Status As Integer = 200
    Public ContentType As String = "text/xml; charset=utf-8"
    Public Headers As New NameValueCollection
    Public Body As Byte() = New Byte() {}

    Public Sub New()
    End Sub

    Public Sub New(ByVal intStatus As Integer, ByVal strContentType As String, ByVal strText As String)
        Me.Status = intStatus
        Me.ContentType = strContentType
        Me.Body = Encoding.UTF8.GetBytes(strText)
    End Sub
End Class

Public Module Program

    Private mintPort As Integer
    Private mstrBaseURL As String

    Public Function Main(ByVal args As String()) As Integer
        Dim strData As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.xml")
        Dim strFiles As String = Path.Combine(Directory.GetCurrentDirectory, "received")
        Dim intProxyPort As Integer = 0
        Dim blnRegister As Boolean = False

        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i).ToLowerInvariant
                Case "--port" : i += 1 : mintPort = CInt(args(i))
                Case "--data" : i += 1 : strData = args(i)
                Case "--files" : i += 1 : strFiles = args(i)
                Case "--proxy-port" : i += 1 : intProxyPort = CInt(args(i))
                Case "--register-update-url" : blnRegister = True
                Case Else
                    Console.Error.WriteLine("unknown argument: " & args(i))
                    Return 2
            End Select
            i += 1
        End While
        If mintPort <= 0 Then
            Console.Error.WriteLine("usage: ReplacementServer.exe --port N [--data FILE] [--files DIR] [--proxy-port M] [--register-update-url]")
            Return 2
        End If
        If intProxyPort = 0 Then intProxyPort = mintPort + 1
        mstrBaseURL = "http://127.0.0.1:" & mintPort

        If blnRegister Then
            ' The program reads this value in basGlobal.GetUpdateURL and appends its client
            ' parameter ("?version=...") to it.
            Using objKey As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\RallaLin")
                objKey.SetValue("UpdateURL", mstrBaseURL & "/update")
            End Using
            Console.WriteLine("UpdateURL = " & mstrBaseURL & "/update")
            Return 0
        End If

        basState.Load(strData, strFiles)

        Dim objListener As New HttpListener
        objListener.Prefixes.Add(mstrBaseURL & "/")
        objListener.Start()

        Dim objProxy As New TcpListener(IPAddress.Loopback, intProxyPort)
        objProxy.Start()
        Dim objProxyThread As New Thread(Sub() ProxyLoop(objProxy))
        objProxyThread.IsBackground = True
        objProxyThread.Start()

        Console.WriteLine("listening on " & mstrBaseURL & "/ (proxy requests on 127.0.0.1:" & intProxyPort & "), files in " & basState.FilesFolder)

        Do
            Dim objContext As HttpListenerContext = objListener.GetContext()
            ThreadPool.QueueUserWorkItem(Sub(o) HandleContext(objContext))
        Loop
    End Function

    Private Sub HandleContext(ByVal objContext As HttpListenerContext)
        Try
            Dim objRequest As New clsRequest
            objRequest.Method = objContext.Request.HttpMethod
            objRequest.Path = objContext.Request.Url.AbsolutePath
            objRequest.Query = HttpUtility.ParseQueryString(objContext.Request.Url.Query, Encoding.UTF8)
            objRequest.Headers.Add(objContext.Request.Headers)
            objRequest.BaseURL = mstrBaseURL
            Using objBody As New MemoryStream
                objContext.Request.InputStream.CopyTo(objBody)
                objRequest.Body = objBody.ToArray
            End Using

            Dim objResponse As clsResponse = Dispatch(objRequest)

            objContext.Response.StatusCode = objResponse.Status
            objContext.Response.ContentType = objResponse.ContentType
            For Each strKey As String In objResponse.Headers.AllKeys
                If strKey.ToLowerInvariant = "location" Then
                    objContext.Response.RedirectLocation = objResponse.Headers(strKey)
                Else
                    objContext.Response.AppendHeader(strKey, objResponse.Headers(strKey))
                End If
            Next
            objContext.Response.ContentLength64 = objResponse.Body.Length
            objContext.Response.OutputStream.Write(objResponse.Body, 0, objResponse.Body.Length)
            objContext.Response.Close()
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString)
            Try
                objContext.Response.Abort()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Takes proxy requests ("POST http://host/path HTTP/1.1") on the second port, one
    ''' connection per thread, as many requests per connection as the client sends.
    ''' </summary>
    Private Sub ProxyLoop(ByVal objProxy As TcpListener)
        Do
            Dim objClient As TcpClient = objProxy.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub(o) HandleProxyClient(objClient))
        Loop
    End Sub

    Private Sub HandleProxyClient(ByVal objClient As TcpClient)
        Try
            Using objClient
                Dim objStream As NetworkStream = objClient.GetStream
                Do
                    Dim strLine As String = ReadLine(objStream)
                    If String.IsNullOrEmpty(strLine) Then Exit Do
                    Dim strParts As String() = strLine.Split(" "c)
                    Dim objRequest As New clsRequest
                    objRequest.Method = strParts(0)
                    objRequest.BaseURL = mstrBaseURL
                    Dim strTarget As String = strParts(1)
                    ' Only the path and query of an absolute proxy URI are routed and the host is
                    ' dropped, so, unlike a real proxy, nothing is forwarded: a request naming any
                    ' host is answered from this server's own routes.
                    If strTarget.Contains("://") Then strTarget = New Uri(strTarget).PathAndQuery
                    Dim intQuery As Integer = strTarget.IndexOf("?"c)
                    objRequest.Path = If(intQuery < 0, strTarget, strTarget.Substring(0, intQuery))
                    objRequest.Query = HttpUtility.ParseQueryString(If(intQuery < 0, "", strTarget.Substring(intQuery)), Encoding.UTF8)
                    Do
                        Dim strHeader As String = ReadLine(objStream)
                        If String.IsNullOrEmpty(strHeader) Then Exit Do
                        Dim intColon As Integer = strHeader.IndexOf(":"c)
                        If intColon > 0 Then objRequest.Headers.Add(strHeader.Substring(0, intColon).Trim, strHeader.Substring(intColon + 1).Trim)
                    Loop
                    If objRequest.Headers("Expect") IsNot Nothing AndAlso objRequest.Headers("Expect").ToLowerInvariant.Contains("100-continue") Then
                        Dim bytContinue As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                        objStream.Write(bytContinue, 0, bytContinue.Length)
                    End If
                    objRequest.Body = ReadBody(objStream, objRequest.Headers)

                    Dim objResponse As clsResponse = Dispatch(objRequest)

                    Dim blnClose As Boolean = (If(objRequest.Headers("Connection"), "") & If(objRequest.Headers("Proxy-Connection"), "")).ToLowerInvariant.Contains("close")
                    Dim objHead As New StringBuilder
                    ' Only 200 and 500 get their standard reason phrases, and every other status
                    ' goes out with the word Status. HTTP leaves the phrase to the server, and
                    ' clients act on the code alone.
                    objHead.Append("HTTP/1.1 " & objResponse.Status & " " & If(objResponse.Status = 200, "OK", If(objResponse.Status = 500, "Internal Server Error", "Status")) & vbCrLf)
                    objHead.Append("Content-Type: " & objResponse.ContentType & vbCrLf)
                    objHead.Append("Content-Length: " & objResponse.Body.Length & vbCrLf)
                    For Each strKey As String In objResponse.Headers.AllKeys
                        objHead.Append(strKey & ": " & objResponse.Headers(strKey) & vbCrLf)
                    Next
                    If blnClose Then objHead.Append("Connection: close" & vbCrLf)
                    objHead.Append(vbCrLf)
                    Dim bytHead As Byte() = Encoding.ASCII.GetBytes(objHead.ToString)
                    objStream.Write(bytHead, 0, bytHead.Length)
                    objStream.Write(objResponse.Body, 0, objResponse.Body.Length)
                    objStream.Flush()
                    If blnClose Then Exit Do
                Loop
            End Using
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString)
        End Try
    End Sub

    Private Function ReadLine(ByVal objStream As Stream) As String
        Dim objLine As New StringBuilder
        Do
            Dim intByte As Integer = objStream.ReadByte
            If intByte < 0 Then Return If(objLine.Length = 0, Nothing, objLine.ToString)
            If intByte = 10 Then Return objLine.ToString.TrimEnd(ChrW(13))
            objLine.Append(ChrW(intByte))
        Loop
    End Function

    Private Function ReadBody(ByVal objStream As Stream, ByVal objHeaders As NameValueCollection) As Byte()
        Using objBody As New MemoryStream
            If If(objHeaders("Transfer-Encoding"), "").ToLowerInvariant.Contains("chunked") Then
                Do
                    Dim intSize As Integer = Convert.ToInt32(ReadLine(objStream).Split(";"c)(0).Trim, 16)
                    If intSize = 0 Then
                        Do While Not String.IsNullOrEmpty(ReadLine(objStream))
                        Loop
                        Exit Do
                    End If
                    CopyBytes(objStream, objBody, intSize)
                    ReadLine(objStream)
                Loop
            ElseIf objHeaders("Content-Length") IsNot Nothing Then
                CopyBytes(objStream, objBody, CInt(objHeaders("Content-Length")))
            End If
            Return objBody.ToArray
        End Using
    End Function

    Private Sub CopyBytes(ByVal objFrom As Stream, ByVal objTo As Stream, ByVal intCount As Integer)
        Dim bytBuffer(8191) As Byte
        While intCount > 0
            Dim intRead As Integer = objFrom.Read(bytBuffer, 0, Math.Min(bytBuffer.Length, intCount))
            If intRead <= 0 Then Throw New IOException("connection closed")
            objTo.Write(bytBuffer, 0, intRead)
            intCount -= intRead
        End While
    End Sub

    ''' <summary>
    ''' Routes by path (the address each send control builds from the server URL), FogBugz by
    ''' its pg=pgSubmitScreenshot field. Unknown addresses get 404.
    ''' </summary>
    Public Function Dispatch(ByVal objRequest As clsRequest) As clsResponse
        Dim strPath As String = objRequest.Path.Replace("\", "/").ToLowerInvariant
        Console.WriteLine(objRequest.Method & " " & objRequest.Path)
        Try
            If strPath.EndsWith("/update") Then Return basUpdateFeed.Feed(objRequest)
            If strPath.Contains("/update/") Then Return basUpdateFeed.Download(objRequest)
            If strPath.EndsWith("/insert_bug.aspx") Then Return basBugTrackerNet.InsertBug(objRequest)
            If strPath.EndsWith("service.asmx") AndAlso (strPath.EndsWith("/defectservice.asmx") OrElse strPath.EndsWith("/featureservice.asmx") OrElse strPath.EndsWith("/taskservice.asmx") OrElse strPath.EndsWith("/incidentservice.asmx") OrElse strPath.EndsWith("/attachmentservice.asmx")) Then Return basOnTime.Handle(objRequest)
            If strPath.EndsWith("/api/v1/projects.asmx") OrElse strPath.EndsWith("/api/v1/workitems.asmx") Then Return basSharpForge.Handle(objRequest)
            If strPath.EndsWith("/api/soap/mantisconnect.php") Then Return basMantis.Handle(objRequest)
            If strPath.EndsWith("/api/donedone.asmx") Then Return basDoneDone.Handle(objRequest)
            If strPath.EndsWith("/rpc/soap/jirasoapservice-v2") Then Return basJira.Handle(objRequest)
            If strPath.EndsWith("/services/import.asmx") Then Return basSpiraTest.Handle(objRequest)
            If strPath.EndsWith("/webservices/bugtracking.asmx") Then Return basElementool.Handle(objRequest)
            If strPath.Contains("/webservices/gemini/") Then Return basGemini.Handle(objRequest)
            If basFogBugz.IsFogBugz(objRequest) Then Return basFogBugz.Handle(objRequest)
            Return New clsResponse(404, "text/plain", "not found: " & objRequest.Path)
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString)
            Return New clsResponse(500, "text/plain", ex.Message)
        End Try
    End Function

End Module
