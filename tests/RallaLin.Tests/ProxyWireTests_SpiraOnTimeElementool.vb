Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml

''' <summary>
''' The first call each of SpiraTest, OnTime and Elementool makes goes through its proxy as the
''' program makes it: the request reaching a local listener has the operation, namespace and
''' parameters of the contract (GAPS 10, 15, 16), and the reply built here is decoded.
''' </summary>
Public Class ProxyWireTests_SpiraOnTimeElementool

    ''' <summary>
    ''' These namespaces serve both as the start of each expected SOAPAction and, through
    ''' Namespaces, as XPath prefixes.
    ''' </summary>
    Private Const SPIRA_NS As String = "http://www.inflectra.com/SpiraTest/Services/v1.5.2/"
    Private Const ONTIME_NS As String = "http://axosoft.com/ontime/webservices/"
    Private Const ELEMENTOOL_NS As String = "http://www.elementool.com/WebServices/BugTracking"

    ''' <summary>Wraps body content in a SOAP 1.1 envelope.</summary>
    Private Shared Function Envelope(ByVal strBody As String) As String
        ' The canned replies are document/literal bodies placed in this SOAP 1.1 envelope behind
        ' an XML declaration.
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" &
            "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" &
            "<soap:Body>" & strBody & "</soap:Body></soap:Envelope>"
    End Function

    ''' <summary>
    ''' Builds the prefix map that every XPath query here depends on: s, o and e map to the three
    ''' service namespaces, and wsse and wsu map to the WS-Security header and utility namespaces. A
    ''' new manager is made per call, bound to the given document's name table.
    ''' </summary>
    Private Shared Function Namespaces(ByVal objDoc As XmlDocument) As XmlNamespaceManager
        Dim objNS As New XmlNamespaceManager(objDoc.NameTable)
        objNS.AddNamespace("soap", "http://schemas.xmlsoap.org/soap/envelope/")
        objNS.AddNamespace("wsse", "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd")
        objNS.AddNamespace("wsu", "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd")
        objNS.AddNamespace("s", SPIRA_NS)
        objNS.AddNamespace("o", ONTIME_NS)
        objNS.AddNamespace("e", ELEMENTOOL_NS)
        objNS.AddNamespace("att", "urn:wse2-stand-in:attachments")
        Return objNS
    End Function

    ''' <summary>
    ''' Returns the text of the single XPath match. A missing node fails the test with the path in
    ''' its message, instead of a NullReferenceException on InnerText.
    ''' </summary>
    Private Shared Function Text(ByVal objDoc As XmlDocument, ByVal strPath As String) As String
        Dim objNode As XmlNode = objDoc.SelectSingleNode(strPath, Namespaces(objDoc))
        Assert.True(objNode IsNot Nothing, "missing " & strPath)
        Return objNode.InnerText
    End Function

    ''' <summary>The listener's address as a user would type it, without the trailing slash.</summary>
    Private Shared Function ServerUrl(ByVal objListener As SoapListener) As String
        Return objListener.Url.TrimEnd("/"c)
    End Function

    <Fact>
    Public Sub SpiraTest_Authenticate_GoesThroughTheProxy()
        Using objListener As New SoapListener(Envelope(
            "<AuthenticateResponse xmlns=""" & SPIRA_NS & """><AuthenticateResult>true</AuthenticateResult></AuthenticateResponse>"))

            ' Set up as uctlSpiraTestServerControl.Send does.
            Dim objService As New SpiraTestService.Import
            objService.Url = ServerUrl(objListener) & "/Services/Import.asmx"
            ' With a cookie container set, the proxy keeps any session cookie from Authenticate
            ' for later calls on the same instance.
            objService.CookieContainer = New Net.CookieContainer()
            Assert.True(objService.Authenticate("fred", "secret"))

            Assert.Equal("/Services/Import.asmx", objListener.RequestPath)
            ' This namespace already ends in a slash, so the quoted action is the namespace
            ' directly followed by the operation name.
            Assert.Equal("""" & SPIRA_NS & "Authenticate""", objListener.SoapAction)
            Dim objDoc As XmlDocument = objListener.Request()
            Assert.Equal("fred", Text(objDoc, "/soap:Envelope/soap:Body/s:Authenticate/s:userName"))
            Assert.Equal("secret", Text(objDoc, "/soap:Envelope/soap:Body/s:Authenticate/s:password"))
        End Using
    End Sub

    <Fact>
    Public Sub OnTime_GetByDefectId_GoesThroughTheProxy()
        ' A fresh Guid per run ensures the securityToken element found in the request echoes
        ' exactly this value.
        Dim objToken As Guid = Guid.NewGuid()
        Using objListener As New SoapListener(Envelope(
            "<GetByDefectIdResponse xmlns=""" & ONTIME_NS & """><GetByDefectIdResult><DefectId>42</DefectId></GetByDefectIdResult></GetByDefectIdResponse>"))

            Using objHandler As New OnTimeDefectService.DefectHandler
                ' The URL is joined as uctlOnTimeServerControl.CheckSourceExist joins it. The server
                ' URL has a path: on Mono a backslash right after the port is read as part of it.
                objHandler.Url = ServerUrl(objListener) + "/ontime" + "\DefectService.asmx"
                Dim objDefect As OnTimeDefectService.Defect = objHandler.GetByDefectId(objToken, 42)
                Assert.NotNull(objDefect)
                Assert.Equal(42, objDefect.DefectId)
            End Using

            ' The listener sees only forward slashes, so the backslash joined into the URL arrives
            ' as an ordinary path separator.
            Assert.Equal("/ontime/DefectService.asmx", objListener.RequestPath)
            Assert.Equal("""" & ONTIME_NS & "GetByDefectId""", objListener.SoapAction)
            Dim objDoc As XmlDocument = objListener.Request()
            ' The Guid is compared in its default hyphenated string form, which is how XML
            ' serialization writes it.
            Assert.Equal(objToken.ToString(), Text(objDoc, "/soap:Envelope/soap:Body/o:GetByDefectId/o:securityToken"))
            Assert.Equal("42", Text(objDoc, "/soap:Envelope/soap:Body/o:GetByDefectId/o:defectId"))
        End Using

        ' "Not found" is a reply without the result element.
        Using objListener As New SoapListener(Envelope("<GetByDefectIdResponse xmlns=""" & ONTIME_NS & """ />"))
            Using objHandler As New OnTimeDefectService.DefectHandler
                objHandler.Url = ServerUrl(objListener) + "/ontime" + "\DefectService.asmx"
                ' When the result element is absent, the proxy returns Nothing instead of
                ' throwing.
                Assert.Null(objHandler.GetByDefectId(objToken, 7))
            End Using
        End Using
    End Sub

    ''' <summary>Sets the token as uctlElementoolServerControl.Send does before its first call.</summary>
    Private Shared Function NewElementoolClient(ByVal objListener As SoapListener) As Elementool.BugTracking.BugTracking
        Dim objClient As New Elementool.BugTracking.BugTracking
        objClient.Url = ServerUrl(objListener) & "/WebServices/BugTracking.asmx"
        ' The user name joins domain and user with a backslash, giving the "acme\fred" asserted
        ' below. SendHashed makes the token carry a digest with a nonce and creation time, not the
        ' clear password.
        Dim objUsernameToken As New Microsoft.Web.Services2.Security.Tokens.UsernameToken("acme" & "\" & "fred", "secret",
            Microsoft.Web.Services2.Security.Tokens.PasswordOption.SendHashed)
        ' Clearing tokens and elements first means the request carries exactly this token and one
        ' signature over it, whatever the context already held.
        objClient.RequestSoapContext.Security.Tokens.Clear()
        objClient.RequestSoapContext.Security.Tokens.Add(objUsernameToken)
        objClient.RequestSoapContext.Security.Elements.Clear()
        objClient.RequestSoapContext.Security.Elements.Add(New Microsoft.Web.Services2.Security.MessageSignature(objUsernameToken))
        Return objClient
    End Function

    <Fact>
    Public Sub Elementool_LoginCheck_CarriesTheUsernameToken()
        ' The reply is an empty LoginCheckResponse, since the test only needs the call to
        ' complete.
        Using objListener As New SoapListener(Envelope("<LoginCheckResponse xmlns=""" & ELEMENTOOL_NS & """ />"))

            NewElementoolClient(objListener).LoginCheck()

            Assert.Equal("/WebServices/BugTracking.asmx", objListener.RequestPath)
            ' Unlike the other two namespaces, this one has no trailing slash, so a slash is
            ' inserted before the operation name.
            Assert.Equal("""" & ELEMENTOOL_NS & "/LoginCheck""", objListener.SoapAction)
            Dim objDoc As XmlDocument = objListener.Request()
            ' Only the presence of the operation element is checked; LoginCheck sends no
            ' parameters worth asserting.
            Assert.NotNull(objDoc.SelectSingleNode("/soap:Envelope/soap:Body/e:LoginCheck", Namespaces(objDoc)))

            ' Password = Base64(SHA1(nonce + created + password)), checked as a server would.
            Dim strToken As String = "/soap:Envelope/soap:Header/wsse:Security/wsse:UsernameToken/"
            Assert.Equal("acme\fred", Text(objDoc, strToken & "wsse:Username"))
            Dim objPassword As XmlElement = CType(objDoc.SelectSingleNode(strToken & "wsse:Password", Namespaces(objDoc)), XmlElement)
            ' The Type attribute is matched by suffix only, so just the digest marker matters, not
            ' the full profile URI.
            Assert.EndsWith("#PasswordDigest", objPassword.GetAttribute("Type"))
            Dim bytNonce As Byte() = Convert.FromBase64String(Text(objDoc, strToken & "wsse:Nonce"))
            Dim strCreated As String = Text(objDoc, strToken & "wsu:Created")
            ' The order of the digest input matters: the raw nonce bytes decoded from Base64, then
            ' the Created text exactly as sent in UTF-8, then the password in UTF-8. Reordering
            ' these or reformatting the timestamp gives a different hash.
            Dim bytDigest As Byte() = bytNonce.Concat(Encoding.UTF8.GetBytes(strCreated)).Concat(Encoding.UTF8.GetBytes("secret")).ToArray()
            Using objSHA1 As SHA1 = SHA1.Create()
                Assert.Equal(Convert.ToBase64String(objSHA1.ComputeHash(bytDigest)), objPassword.InnerText)
            End Using
        End Using
    End Sub

End Class
