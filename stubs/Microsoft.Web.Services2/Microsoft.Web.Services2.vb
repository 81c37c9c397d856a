' A stand-in for Microsoft.Web.Services2 (WSE 2.0), not the real library. It has only the members
' the program calls, and puts the token and attachments on each request as SOAP headers:
'
' <soap:Header>
'   <wsse:Security xmlns:wsse="http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"
'                  xmlns:wsu="http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd">
'     <wsse:UsernameToken wsu:Id="SecurityToken-<guid>">
'       <wsse:Username>Account\User</wsse:Username>
'       <wsse:Password Type="...username-token-profile-1.0#PasswordDigest">Base64(SHA1(nonce + created + password))</wsse:Password>
'       <wsse:Nonce>Base64(16 random bytes)</wsse:Nonce>
'       <wsu:Created>yyyy-MM-ddTHH:mm:ssZ (UTC)</wsu:Created>
'     </wsse:UsernameToken>
'   </wsse:Security>
'   <att:Attachments xmlns:att="urn:wse2-stand-in:attachments">
'     <att:Attachment ContentType="none">Base64(the whole stream, from its start)</att:Attachment>
'   </att:Attachments>
' </soap:Header>
'
' The digest hashes the raw nonce bytes, then the UTF-8 Created text, then the UTF-8 password. Nonce
' and Created are new for every request. With SendPlainText the password goes as is (Type
' ...#PasswordText); SendNone leaves it out. A MessageSignature is kept but not written: the server
' checks the token's digest. Tokens and attachments stay on the context until the caller clears
' them. Each header is written only when it has something in it.

Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

Namespace Microsoft.Web.Services2

    ''' <summary>
    ''' SOAP client whose requests carry the headers of RequestSoapContext.
    ''' </summary>
    Public Class WebServicesClientProtocol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Private mobjRequestSoapContext As New SoapContext

        Public ReadOnly Property RequestSoapContext() As SoapContext
            Get
                Return mobjRequestSoapContext
            End Get
        End Property

        ''' <summary>
        ''' The request stream is buffered, so the finished envelope can get the headers before it
        ''' goes out. Works the same on .NET and Mono, which both ask this method for the request.
        ''' </summary>
        Protected Overrides Function GetWebRequest(ByVal uri As Uri) As WebRequest
            Return New SoapContextWebRequest(MyBase.GetWebRequest(uri), mobjRequestSoapContext)
        End Function

    End Class

    ''' <summary>
    ''' What goes on a request besides the body: security tokens and attachments.
    ''' </summary>
    Public Class SoapContext

        Private mobjSecurity As New Global.Microsoft.Web.Services2.Security.Security
        Private mobjAttachments As New Global.Microsoft.Web.Services2.Attachments.AttachmentCollection

        Public ReadOnly Property Security() As Global.Microsoft.Web.Services2.Security.Security
            Get
                Return mobjSecurity
            End Get
        End Property

        Public ReadOnly Property Attachments() As Global.Microsoft.Web.Services2.Attachments.AttachmentCollection
            Get
                Return mobjAttachments
            End Get
        End Property

        ''' <summary>
        ''' Puts the headers into the envelope, making a soap:Header before the body if there is none.
        ''' </summary>
        Friend Sub AddHeaders(ByVal objDoc As XmlDocument)
            If mobjSecurity.Tokens.Count = 0 AndAlso mobjAttachments.Count = 0 Then Exit Sub

            Dim objEnvelope As XmlElement = objDoc.DocumentElement
            Dim strSoapNS As String = objEnvelope.NamespaceURI
            Dim objHeader As XmlElement = Nothing
            For Each objNode As XmlNode In objEnvelope.ChildNodes
                If objNode.NodeType = XmlNodeType.Element AndAlso objNode.LocalName = "Header" AndAlso objNode.NamespaceURI = strSoapNS Then
                    objHeader = CType(objNode, XmlElement)
                End If
            Next
            If objHeader Is Nothing Then
                objHeader = objDoc.CreateElement(objEnvelope.Prefix, "Header", strSoapNS)
                objEnvelope.PrependChild(objHeader)
            End If

            If mobjSecurity.Tokens.Count > 0 Then objHeader.AppendChild(mobjSecurity.GetXml(objDoc))
            ' Attachments go into the SOAP header here as Base64 text, whereas WSE 2.0 sends them
            ' as DIME records outside the envelope.
            If mobjAttachments.Count > 0 Then objHeader.AppendChild(mobjAttachments.GetXml(objDoc))
        End Sub

    End Class

    ''' <summary>
    ''' Hands out a buffer as the request stream; closing it writes the envelope with the headers
    ''' to the real request. Everything else goes to the real request.
    ''' </summary>
    Friend Class SoapContextWebRequest
        Inherits WebRequest

        Private mobjRequest As WebRequest
        Private mobjContext As SoapContext

        Public Sub New(ByVal objRequest As WebRequest, ByVal objContext As SoapContext)
            mobjRequest = objRequest
            mobjContext = objContext
        End Sub

        Public Overrides Property Method() As String
            Get
                Return mobjRequest.Method
            End Get
            Set(ByVal value As String)
                mobjRequest.Method = value
            End Set
        End Property

        Public Overrides ReadOnly Property RequestUri() As Uri
            Get
                Return mobjRequest.RequestUri
            End Get
        End Property

        Public Overrides Property Headers() As WebHeaderCollection
            Get
                Return mobjRequest.Headers
            End Get
            Set(ByVal value As WebHeaderCollection)
                mobjRequest.Headers = value
            End Set
        End Property

        Public Overrides Property ContentType() As String
            Get
                Return mobjRequest.ContentType
            End Get
            Set(ByVal value As String)
                mobjRequest.ContentType = value
            End Set
        End Property

        Public Overrides Property Credentials() As ICredentials
            Get
                Return mobjRequest.Credentials
            End Get
            Set(ByVal value As ICredentials)
                mobjRequest.Credentials = value
            End Set
        End Property

        Public Overrides Property UseDefaultCredentials() As Boolean
            Get
                Return mobjRequest.UseDefaultCredentials
            End Get
            Set(ByVal value As Boolean)
                mobjRequest.UseDefaultCredentials = value
            End Set
        End Property

        Public Overrides Property Proxy() As IWebProxy
            Get
                Return mobjRequest.Proxy
            End Get
            Set(ByVal value As IWebProxy)
                mobjRequest.Proxy = value
            End Set
        End Property

        Public Overrides Property PreAuthenticate() As Boolean
            Get
                Return mobjRequest.PreAuthenticate
            End Get
            Set(ByVal value As Boolean)
                mobjRequest.PreAuthenticate = value
            End Set
        End Property

        Public Overrides Property Timeout() As Integer
            Get
                Return mobjRequest.Timeout
            End Get
            Set(ByVal value As Integer)
                mobjRequest.Timeout = value
            End Set
        End Property

        Public Overrides Property ConnectionGroupName() As String
            Get
                Return mobjRequest.ConnectionGroupName
            End Get
            Set(ByVal value As String)
                mobjRequest.ConnectionGroupName = value
            End Set
        End Property

        Public Overrides Function GetRequestStream() As Stream
            Return New EnvelopeStream(Me)
        End Function

        Public Overrides Function GetResponse() As WebResponse
            Return mobjRequest.GetResponse()
        End Function

        Public Overrides Function BeginGetResponse(ByVal callback As AsyncCallback, ByVal state As Object) As IAsyncResult
            Return mobjRequest.BeginGetResponse(callback, state)
        End Function

        Public Overrides Function EndGetResponse(ByVal asyncResult As IAsyncResult) As WebResponse
            Return mobjRequest.EndGetResponse(asyncResult)
        End Function

        Public Overrides Sub Abort()
            mobjRequest.Abort()
        End Sub

        ''' <summary>
        ''' Adds the headers to the buffered envelope and sends it on the real request.
        ''' </summary>
        Private Sub WriteEnvelope(ByVal bytEnvelope As Byte())
            Dim objDoc As New XmlDocument
            objDoc.PreserveWhitespace = True
            objDoc.Load(New MemoryStream(bytEnvelope))
            mobjContext.AddHeaders(objDoc)

            Dim objSettings As New XmlWriterSettings
            objSettings.Encoding = New UTF8Encoding(False)
            Using objStream As Stream = mobjRequest.GetRequestStream()
                Using objWriter As XmlWriter = XmlWriter.Create(objStream, objSettings)
                    objDoc.Save(objWriter)
                End Using
            End Using
        End Sub

        Private Class EnvelopeStream
            Inherits MemoryStream

            Private mobjOwner As SoapContextWebRequest
            Private mblnWritten As Boolean

            Public Sub New(ByVal objOwner As SoapContextWebRequest)
                mobjOwner = objOwner
            End Sub

            Protected Overrides Sub Dispose(ByVal disposing As Boolean)
                If disposing AndAlso Not mblnWritten Then
                    mblnWritten = True
                    mobjOwner.WriteEnvelope(Me.ToArray())
                End If
                MyBase.Dispose(disposing)
            End Sub
        End Class

    End Class

End Namespace

Namespace Microsoft.Web.Services2.Security

    Public Class Security

        Friend Const WSSE_NS As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"
        Friend Const WSU_NS As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd"

        Private mobjTokens As New Global.Microsoft.Web.Services2.Security.Tokens.SecurityTokenCollection
        Private mobjElements As New SecurityElementCollection

        Public ReadOnly Property Tokens() As Global.Microsoft.Web.Services2.Security.Tokens.SecurityTokenCollection
            Get
                Return mobjTokens
            End Get
        End Property

        Public ReadOnly Property Elements() As SecurityElementCollection
            Get
                Return mobjElements
            End Get
        End Property

        Friend Function GetXml(ByVal objDoc As XmlDocument) As XmlElement
            Dim objSecurity As XmlElement = objDoc.CreateElement("wsse", "Security", WSSE_NS)
            objSecurity.SetAttribute("xmlns:wsu", WSU_NS)
            For Each objToken As Global.Microsoft.Web.Services2.Security.Tokens.SecurityToken In mobjTokens
                objSecurity.AppendChild(objToken.GetXml(objDoc))
            Next
            Return objSecurity
        End Function

    End Class

    ''' <summary>
    ''' Signs the message with a token's key in WSE; here it is only kept (see the top comment).
    ''' </summary>
    Public Class MessageSignature

        Private mobjToken As Global.Microsoft.Web.Services2.Security.Tokens.SecurityToken

        Public Sub New(ByVal objToken As Global.Microsoft.Web.Services2.Security.Tokens.SecurityToken)
            mobjToken = objToken
        End Sub

    End Class

    Public Class SecurityElementCollection
        Inherits System.Collections.ObjectModel.Collection(Of MessageSignature)
    End Class

End Namespace

Namespace Microsoft.Web.Services2.Security.Tokens

    Public Enum PasswordOption
        SendNone
        SendHashed
        SendPlainText
    End Enum

    Public MustInherit Class SecurityToken

        Friend MustOverride Function GetXml(ByVal objDoc As XmlDocument) As XmlElement

    End Class

    Public Class SecurityTokenCollection
        Inherits System.Collections.ObjectModel.Collection(Of SecurityToken)
    End Class

    Public Class UsernameToken
        Inherits SecurityToken

        Private Const PASSWORD_DIGEST As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-username-token-profile-1.0#PasswordDigest"
        Private Const PASSWORD_TEXT As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-username-token-profile-1.0#PasswordText"

        Private mstrUsername As String
        Private mstrPassword As String
        Private mintPasswordOption As PasswordOption
        Private mstrId As String = "SecurityToken-" & Guid.NewGuid().ToString()

        Public Sub New(ByVal username As String, ByVal password As String, ByVal options As PasswordOption)
            mstrUsername = username
            mstrPassword = password
            mintPasswordOption = options
        End Sub

        Friend Overrides Function GetXml(ByVal objDoc As XmlDocument) As XmlElement
            Dim strWSSE As String = Global.Microsoft.Web.Services2.Security.Security.WSSE_NS
            Dim strWSU As String = Global.Microsoft.Web.Services2.Security.Security.WSU_NS

            Dim bytNonce(15) As Byte
            Using objRandom As New System.Security.Cryptography.RNGCryptoServiceProvider
                objRandom.GetBytes(bytNonce)
            End Using
            Dim strCreated As String = DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ", Globalization.CultureInfo.InvariantCulture)

            Dim objToken As XmlElement = objDoc.CreateElement("wsse", "UsernameToken", strWSSE)
            objToken.Attributes.Append(objDoc.CreateAttribute("wsu", "Id", strWSU)).Value = mstrId
            objToken.AppendChild(objDoc.CreateElement("wsse", "Username", strWSSE)).InnerText = mstrUsername

            If mintPasswordOption <> PasswordOption.SendNone Then
                Dim objPassword As XmlElement = objDoc.CreateElement("wsse", "Password", strWSSE)
                If mintPasswordOption = PasswordOption.SendHashed Then
                    objPassword.SetAttribute("Type", PASSWORD_DIGEST)
                    objPassword.InnerText = GetPasswordDigest(bytNonce, strCreated, mstrPassword)
                Else
                    objPassword.SetAttribute("Type", PASSWORD_TEXT)
                    objPassword.InnerText = mstrPassword
                End If
                objToken.AppendChild(objPassword)
            End If

            objToken.AppendChild(objDoc.CreateElement("wsse", "Nonce", strWSSE)).InnerText = Convert.ToBase64String(bytNonce)
            objToken.AppendChild(objDoc.CreateElement("wsu", "Created", strWSU)).InnerText = strCreated
            Return objToken
        End Function

        ''' <summary>
        ''' Base64(SHA1(nonce bytes + UTF-8 created + UTF-8 password)).
        ''' </summary>
        Private Shared Function GetPasswordDigest(ByVal bytNonce As Byte(), ByVal strCreated As String, ByVal strPassword As String) As String
            Dim bytCreated As Byte() = Encoding.UTF8.GetBytes(strCreated)
            Dim bytPassword As Byte() = Encoding.UTF8.GetBytes(If(strPassword, ""))
            Dim bytAll(bytNonce.Length + bytCreated.Length + bytPassword.Length - 1) As Byte
            bytNonce.CopyTo(bytAll, 0)
            bytCreated.CopyTo(bytAll, bytNonce.Length)
            bytPassword.CopyTo(bytAll, bytNonce.Length + bytCreated.Length)
            Using objSHA1 As New System.Security.Cryptography.SHA1Managed
                Return Convert.ToBase64String(objSHA1.ComputeHash(bytAll))
            End Using
        End Function

    End Class

End Namespace

Namespace Microsoft.Web.Services2.Attachments

    ''' <summary>
    ''' A file sent with the request. The stream is read when the request is written, from its
    ''' start if it can seek, so it must still be open then.
    ''' </summary>
    Public Class Attachment

        Private mstrContentType As String
        Private mobjStream As Stream

        Public Sub New(ByVal contentType As String, ByVal stream As Stream)
            mstrContentType = contentType
            mobjStream = stream
        End Sub

        Friend Function GetXml(ByVal objDoc As XmlDocument) As XmlElement
            Dim objAttachment As XmlElement = objDoc.CreateElement("att", "Attachment", AttachmentCollection.ATTACHMENTS_NS)
            objAttachment.SetAttribute("ContentType", mstrContentType)
            Using objBuffer As New MemoryStream
                If mobjStream.CanSeek Then mobjStream.Position = 0
                mobjStream.CopyTo(objBuffer)
                objAttachment.InnerText = Convert.ToBase64String(objBuffer.ToArray())
            End Using
            Return objAttachment
        End Function

    End Class

    Public Class AttachmentCollection
        Inherits System.Collections.ObjectModel.Collection(Of Attachment)

        Friend Const ATTACHMENTS_NS As String = "urn:wse2-stand-in:attachments"

        Friend Function GetXml(ByVal objDoc As XmlDocument) As XmlElement
            Dim objAttachments As XmlElement = objDoc.CreateElement("att", "Attachments", ATTACHMENTS_NS)
            For Each objAttachment As Attachment In Me
                objAttachments.AppendChild(objAttachment.GetXml(objDoc))
            Next
            Return objAttachments
        End Function

    End Class

End Namespace
