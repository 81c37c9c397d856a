Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Xml

''' <summary>
''' A tiny SOAP endpoint for proxy tests: an HttpListener on 127.0.0.1 at a free port. It answers
''' every request with the reply envelope the test gives and keeps the last request's body, path
''' and SOAPAction header for the test to check.
''' </summary>
Public Class SoapListener
    Implements IDisposable

    Private ReadOnly mobjListener As New HttpListener
    Private ReadOnly mobjThread As Thread
    Private ReadOnly mstrReply As String

    ''' <summary>Base address with a trailing slash, e.g. http://127.0.0.1:40123/</summary>
    Public ReadOnly Url As String
    Public RequestBody As String
    Public RequestPath As String
    Public SoapAction As String

    Public Sub New(ByVal strReply As String)
        mstrReply = strReply

        ' Port 0 lets the system pick a free port; it is released again for the HttpListener.
        Dim objProbe As New TcpListener(IPAddress.Loopback, 0)
        objProbe.Start()
        Dim intPort As Integer = CType(objProbe.LocalEndpoint, IPEndPoint).Port
        objProbe.Stop()

        Me.Url = "http://127.0.0.1:" & intPort & "/"
        mobjListener.Prefixes.Add(Me.Url)
        mobjListener.Start()

        mobjThread = New Thread(AddressOf Me.Serve)
        mobjThread.IsBackground = True
        mobjThread.Start()
    End Sub

    ''' <summary>The last request body loaded as XML.</summary>
    Public Function Request() As XmlDocument
        Dim objDocument As New XmlDocument
        objDocument.LoadXml(Me.RequestBody)
        Return objDocument
    End Function

    ''' <summary>The first element of the request body's soap:Body.</summary>
    Public Function Operation() As XmlElement
        Dim objBody As XmlElement = CType(Me.Request().GetElementsByTagName("Body", "http://schemas.xmlsoap.org/soap/envelope/")(0), XmlElement)
        Return objBody.ChildNodes.OfType(Of XmlElement)().First()
    End Function

    Private Sub Serve()
        Try
            Do
                Dim objContext As HttpListenerContext = mobjListener.GetContext()
                Using objReader As New StreamReader(objContext.Request.InputStream, Encoding.UTF8)
                    Me.RequestBody = objReader.ReadToEnd()
                End Using
                Me.RequestPath = objContext.Request.Url.AbsolutePath
                Me.SoapAction = objContext.Request.Headers("SOAPAction")

                Dim bytReply() As Byte = Encoding.UTF8.GetBytes(mstrReply)
                objContext.Response.StatusCode = 200
                objContext.Response.ContentType = "text/xml; charset=utf-8"
                objContext.Response.ContentLength64 = bytReply.Length
                objContext.Response.OutputStream.Write(bytReply, 0, bytReply.Length)
                objContext.Response.OutputStream.Close()
            Loop
        Catch
            ' The listener was stopped.
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mobjListener.Close()
    End Sub

End Class
