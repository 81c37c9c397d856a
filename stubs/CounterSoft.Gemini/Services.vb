' A stand-in for the CounterSoft.Gemini.Services client, not the real library: only the members
' the program uses (src/uctlGeminiServerControl.vb). Each call is a plain HTTP POST of a small XML
' document to <service URL>/gemini/<operation>, answered by the replacement server:
'
'   request:  <GeminiRequest UserName=".." Password=".."><IssueID>3</IssueID>...</GeminiRequest>
'   reply:    200 <GeminiResponse><UserID>1</UserID>...</GeminiResponse>
'             401 (wrong user name or password): thrown as SoapHeaderException, as the real
'             services report a failed authentication header.
'
' Byte arrays travel as Base64 text. The user name and password set with
' SetAuthenticationTokenOnAllServices go with every call.

Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Web.Services.Protocols
Imports CounterSoft.Gemini.Commons

Namespace CounterSoft.Gemini.Services

    Public Class ServiceManager

        Private mstrURL As String
        Private mobjProxy As IWebProxy
        Private mintUserID As Integer
        Private mstrUserName As String = ""
        Private mstrPassword As String = ""
        Private mobjAuthorisationServices As AuthorisationServices
        Private mobjIssueServices As IssueServices

        ''' <summary>
        ''' strURL is the Gemini address followed by "/webservices".
        ''' </summary>
        Public Sub New(ByVal strURL As String)
            mstrURL = strURL.TrimEnd("/"c)
            mobjAuthorisationServices = New AuthorisationServices(Me)
            mobjIssueServices = New IssueServices(Me)
        End Sub

        ''' <summary>
        ''' "address:port" of an HTTP proxy for every call.
        ''' </summary>
        Public Sub SetProxyServer(ByVal strProxyServer As String)
            mobjProxy = New WebProxy("http://" & strProxyServer)
        End Sub

        ''' <summary>
        ''' The signed-in user; 0 until the caller sets it after LogIn.
        ''' </summary>
        Public Property UserID() As Integer
            Get
                Return mintUserID
            End Get
            Set(ByVal value As Integer)
                mintUserID = value
            End Set
        End Property

        ''' <summary>
        ''' Keeps the credentials for all later calls. Nothing is sent yet, so it always succeeds.
        ''' </summary>
        Public Function SetAuthenticationTokenOnAllServices(ByVal strUserName As String, ByVal strPassword As String) As Boolean
            mstrUserName = If(strUserName, "")
            mstrPassword = If(strPassword, "")
            Return True
        End Function

        Public ReadOnly Property AuthorisationServices() As AuthorisationServices
            Get
                Return mobjAuthorisationServices
            End Get
        End Property

        Public ReadOnly Property IssueServices() As IssueServices
            Get
                Return mobjIssueServices
            End Get
        End Property

        ''' <summary>
        ''' Posts one operation with its values and returns the reply's root element.
        ''' </summary>
        Friend Function Send(ByVal strOperation As String, ByVal objValues As Dictionary(Of String, Object)) As XmlElement
            Dim objRequestDoc As New XmlDocument
            Dim objRoot As XmlElement = objRequestDoc.AppendChild(objRequestDoc.CreateElement("GeminiRequest"))
            objRoot.SetAttribute("UserName", mstrUserName)
            objRoot.SetAttribute("Password", mstrPassword)
            For Each objPair As KeyValuePair(Of String, Object) In objValues
                Dim objValue As XmlElement = objRoot.AppendChild(objRequestDoc.CreateElement(objPair.Key))
                If TypeOf objPair.Value Is Byte() Then
                    objValue.InnerText = Convert.ToBase64String(DirectCast(objPair.Value, Byte()))
                ElseIf objPair.Value IsNot Nothing Then
                    objValue.InnerText = objPair.Value.ToString
                End If
            Next
            Dim bytBody As Byte() = Encoding.UTF8.GetBytes(objRequestDoc.OuterXml)

            Dim objRequest As HttpWebRequest = WebRequest.Create(mstrURL & "/gemini/" & strOperation)
            objRequest.Method = "POST"
            objRequest.ContentType = "text/xml; charset=utf-8"
            If mobjProxy IsNot Nothing Then objRequest.Proxy = mobjProxy
            objRequest.ContentLength = bytBody.Length
            Using objStream As Stream = objRequest.GetRequestStream
                objStream.Write(bytBody, 0, bytBody.Length)
            End Using

            Try
                Using objResponse As WebResponse = objRequest.GetResponse
                    Dim objReplyDoc As New XmlDocument
                    objReplyDoc.Load(objResponse.GetResponseStream)
                    Return objReplyDoc.DocumentElement
                End Using
            Catch ex As WebException When ex.Response IsNot Nothing AndAlso DirectCast(ex.Response, HttpWebResponse).StatusCode = HttpStatusCode.Unauthorized
                Dim strMessage As String
                Using objReader As New StreamReader(ex.Response.GetResponseStream)
                    strMessage = objReader.ReadToEnd
                End Using
                Throw New SoapHeaderException(strMessage, SoapException.ClientFaultCode)
            End Try
        End Function

        Friend Shared Function GetInt(ByVal objReply As XmlElement, ByVal strName As String) As Integer
            Dim objNode As XmlNode = objReply.SelectSingleNode(strName)
            If objNode Is Nothing OrElse objNode.InnerText = "" Then Return 0
            Return CInt(objNode.InnerText)
        End Function

    End Class

    Public Class AuthorisationServices

        Private mobjManager As ServiceManager

        Friend Sub New(ByVal objManager As ServiceManager)
            mobjManager = objManager
        End Sub

        ''' <summary>
        ''' The user with these credentials; wrong ones throw SoapHeaderException.
        ''' </summary>
        Public Function LogIn(ByVal strUserName As String, ByVal strPassword As String) As UserEN
            Dim objValues As New Dictionary(Of String, Object)
            objValues("UserName") = strUserName
            objValues("Password") = strPassword
            Dim objUser As New UserEN
            objUser.UserID = ServiceManager.GetInt(mobjManager.Send("LogIn", objValues), "UserID")
            Return objUser
        End Function

    End Class

    Public Class IssueServices

        Private mobjManager As ServiceManager

        Friend Sub New(ByVal objManager As ServiceManager)
            mobjManager = objManager
        End Sub

        ''' <summary>
        ''' The issue with this ID (a project ID of 0 means any project). A missing issue comes
        ''' back with IssueID 0.
        ''' </summary>
        Public Function GetIssue(ByVal intProjectID As Integer, ByVal intIssueID As Integer) As IssueEN
            Dim objValues As New Dictionary(Of String, Object)
            objValues("ProjectID") = intProjectID
            objValues("IssueID") = intIssueID
            Dim objReply As XmlElement = mobjManager.Send("GetIssue", objValues)
            Dim objIssue As New IssueEN
            objIssue.IssueID = ServiceManager.GetInt(objReply, "IssueID")
            objIssue.ProjectID = ServiceManager.GetInt(objReply, "ProjectID")
            Return objIssue
        End Function

        ''' <summary>
        ''' Stores the comment and its attachment on the issue; returns the comment as stored.
        ''' </summary>
        Public Function CreateComment(ByVal objComment As IssueCommentEN) As IssueCommentEN
            Dim objValues As New Dictionary(Of String, Object)
            objValues("IssueID") = objComment.IssueID
            objValues("ProjectID") = objComment.ProjectID
            objValues("UserID") = objComment.UserID
            objValues("State") = objComment.State.ToString
            objValues("Comment") = objComment.Comment
            If objComment.Attachment IsNot Nothing Then
                objValues("FileName") = objComment.Attachment.FileName
                objValues("ContentType") = objComment.Attachment.ContentType
                objValues("ContentLength") = objComment.Attachment.ContentLength
                objValues("FileData") = objComment.Attachment.FileData
            End If
            mobjManager.Send("CreateComment", objValues)
            Return objComment
        End Function

    End Class

End Namespace
