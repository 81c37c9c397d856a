Imports System.Xml

''' <summary>
''' The first call each tracker's send makes, through its web-service proxy to a local listener and
''' back: the request must carry the operation, namespace and parameters the tracker expects, and the
''' proxy must decode the reply value (GAPS 11-14).
''' </summary>
Public Class ProxyWireTests_JiraMantisDoneDoneSharpForge

    ''' <summary>
    ''' Envelope namespace spliced into each canned reply below, so every reply shares the same SOAP
    ''' 1.1 envelope URI.
    ''' </summary>
    Private Const SoapEnvelope As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>
    ''' The listener answers with an RPC/encoded login response whose typed string the proxy must
    ''' return as the token; the asserts then read what the listener captured from the request.
    ''' </summary>
    <Fact>
    Public Sub JiraLoginSendsCredentialsAndReadsToken()
        Using objListener As New SoapListener(
            "<soapenv:Envelope xmlns:soapenv=""" & SoapEnvelope & """ xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"">" &
            "<soapenv:Body><ns1:loginResponse soapenv:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/"" xmlns:ns1=""http://localhost:8080/rpc/soap/jirasoapservice-v2"">" &
            "<loginReturn xsi:type=""xsd:string"">tok-4711</loginReturn></ns1:loginResponse></soapenv:Body></soapenv:Envelope>")

            Dim objJiraService As New RallaLin.JiraService.JiraSoapServiceService
            ' The listener's Url ends with a slash, so the service path is appended without one,
            ' which yields the "/rpc/soap/jirasoapservice-v2" path asserted below.
            objJiraService.Url = objListener.Url & "rpc/soap/jirasoapservice-v2"
            Dim strToken As String = objJiraService.login("alice", "secret")

            Assert.Equal("tok-4711", strToken)
            Assert.Equal("/rpc/soap/jirasoapservice-v2", objListener.RequestPath)
            ' The expected SOAPAction is just two quote characters, an empty quoted action for
            ' this RPC operation.
            Assert.Equal("""""", objListener.SoapAction)
            Dim objOperation As XmlElement = objListener.Operation()
            Assert.Equal("login", objOperation.LocalName)
            ' The request's operation namespace differs from the namespace used in the canned
            ' reply; this checks what the proxy writes, not what it reads.
            Assert.Equal("http://soap.rpc.jira.atlassian.com", objOperation.NamespaceURI)
            ' The RPC parameters are positional (in0, in1) and unqualified, so they are looked up
            ' by local name alone.
            Assert.Equal("alice", objOperation("in0").InnerText)
            Assert.Equal("secret", objOperation("in1").InnerText)
        End Using
    End Sub

    ''' <summary>
    ''' The reply is a SOAP-encoded array with one ProjectData item, so the proxy must decode both
    ''' the array wrapper and the item's typed fields.
    ''' </summary>
    <Fact>
    Public Sub MantisProjectsGetUserAccessibleSendsCredentialsAndReadsProjects()
        Using objListener As New SoapListener(
            "<SOAP-ENV:Envelope SOAP-ENV:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/"" xmlns:SOAP-ENV=""" & SoapEnvelope & """ xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:SOAP-ENC=""http://schemas.xmlsoap.org/soap/encoding/"" xmlns:tns=""http://futureware.biz/mantisconnect"">" &
            "<SOAP-ENV:Body><ns1:mc_projects_get_user_accessibleResponse xmlns:ns1=""http://futureware.biz/mantisconnect"">" &
            "<return xsi:type=""SOAP-ENC:Array"" SOAP-ENC:arrayType=""tns:ProjectData[1]""><item xsi:type=""tns:ProjectData""><id xsi:type=""xsd:integer"">7</id><name xsi:type=""xsd:string"">Demo</name></item></return>" &
            "</ns1:mc_projects_get_user_accessibleResponse></SOAP-ENV:Body></SOAP-ENV:Envelope>")

            Dim objMantisConnect As New RallaLin.Mantis.MantisConnect.MantisConnect
            objMantisConnect.Url = objListener.Url & "api/soap/mantisconnect.php"
            Dim objProjects() As RallaLin.Mantis.MantisConnect.ProjectData = objMantisConnect.mc_projects_get_user_accessible("alice", "secret")

            ' Assert.Single fails unless exactly one project was decoded and then returns it; the
            ' id is compared as the text "7".
            Assert.Equal("7", Assert.Single(objProjects).id)
            Assert.Equal("Demo", objProjects(0).name)
            Assert.Equal("/api/soap/mantisconnect.php", objListener.RequestPath)
            ' The action keeps the host from the service description plus the operation name,
            ' although the request went to the listener: setting Url moves the endpoint, not the
            ' action.
            Assert.Equal("""http://www.mantisbt.org/demo/api/soap/mantisconnect.php/mc_projects_get_user_accessible""", objListener.SoapAction)
            Dim objOperation As XmlElement = objListener.Operation()
            Assert.Equal("mc_projects_get_user_accessible", objOperation.LocalName)
            Assert.Equal("http://futureware.biz/mantisconnect", objOperation.NamespaceURI)
            ' These parameters are named, not positional, and unqualified, so a plain local-name
            ' lookup finds them.
            Assert.Equal("alice", objOperation("username").InnerText)
            Assert.Equal("secret", objOperation("password").InnerText)
        End Using
    End Sub

    ''' <summary>
    ''' Document/literal style: the reply's LoginResult text "true" must come back as a Boolean.
    ''' </summary>
    <Fact>
    Public Sub DoneDoneLoginSendsCredentialsAndReadsResult()
        Using objListener As New SoapListener(
            "<soap:Envelope xmlns:soap=""" & SoapEnvelope & """><soap:Body>" &
            "<LoginResponse xmlns=""http://www.donedone.com/""><LoginResult>true</LoginResult></LoginResponse>" &
            "</soap:Body></soap:Envelope>")

            Dim objDoneDone As New RallaLin.DoneDoneService.DoneDone
            objDoneDone.Url = objListener.Url & "api/DoneDone.asmx"
            Assert.True(objDoneDone.Login("alice", "secret"))

            Assert.Equal("/api/DoneDone.asmx", objListener.RequestPath)
            Assert.Equal("""http://www.donedone.com/Login""", objListener.SoapAction)
            Dim objOperation As XmlElement = objListener.Operation()
            Assert.Equal("Login", objOperation.LocalName)
            Assert.Equal("http://www.donedone.com/", objOperation.NamespaceURI)
            ' The parameters are qualified by the service namespace, so they are looked up with
            ' that namespace as well as the local name.
            Assert.Equal("alice", objOperation("username_or_email", "http://www.donedone.com/").InnerText)
            Assert.Equal("secret", objOperation("password", "http://www.donedone.com/").InnerText)
        End Using
    End Sub

    <Fact>
    Public Sub SharpForgeValidateUserSendsAccessHeaderAndReadsResult()
        Using objListener As New SoapListener(
            "<soap:Envelope xmlns:soap=""" & SoapEnvelope & """><soap:Body>" &
            "<ValidateUserResponse xmlns=""http://tempuri.org/""><ValidateUserResult>true</ValidateUserResult></ValidateUserResponse>" &
            "</soap:Body></soap:Envelope>")

            ' The proxy is disposed before the asserts; by then the listener has already recorded
            ' the request.
            Using objProjectsServiceV1 As New RallaLin.SharpForge.Projects.V1Projects
                Dim objAccess As New RallaLin.SharpForge.Projects.Access
                objAccess.username = "alice"
                objAccess.password = "secret"
                ' The credentials go in a SOAP header set through AccessValue, not as operation
                ' parameters, which is why ValidateUser takes no arguments.
                objProjectsServiceV1.AccessValue = objAccess
                objProjectsServiceV1.Url = objListener.Url & "api/v1/Projects.asmx"
                Assert.True(objProjectsServiceV1.ValidateUser())
            End Using

            Assert.Equal("/api/v1/Projects.asmx", objListener.RequestPath)
            Assert.Equal("""http://tempuri.org/ValidateUser""", objListener.SoapAction)
            Dim objOperation As XmlElement = objListener.Operation()
            Assert.Equal("ValidateUser", objOperation.LocalName)
            Assert.Equal("http://tempuri.org/", objOperation.NamespaceURI)
            ' The Access header is found anywhere in the request by name and namespace, and its
            ' username and password children are read with the same namespace.
            Dim objHeader As XmlElement = CType(objListener.Request().GetElementsByTagName("Access", "http://tempuri.org/")(0), XmlElement)
            Assert.Equal("alice", objHeader("username", "http://tempuri.org/").InnerText)
            Assert.Equal("secret", objHeader("password", "http://tempuri.org/").InnerText)
        End Using
    End Sub

End Class
