' Part of the replacement server (a stand-in for the trackers' servers): Elementool's
' WebServices/BugTracking.asmx (document/literal, NS http://www.elementool.com/WebServices/BugTracking),
' reached through the Elementool server's proxy setting. Every call must carry the WSE stand-in's
' wsse:Security UsernameToken ("Account\User", PasswordDigest = Base64(SHA1(nonce + created +
' password)), see stubs/Microsoft.Web.Services2); a wrong account, user or password is a SOAP fault,
' as the WSE service answers. AddAttachment takes the file from the stand-in's att:Attachments
' header. The account and the size limit come from the data file; issues are created here.

Imports System.Security.Cryptography

Public Module basElementool

    Private Const NS As String = "http://www.elementool.com/WebServices/BugTracking"
    Private Const PASSWORD_TEXT As String = "#PasswordText"

    Public Function Handle(ByVal objRequest As clsRequest) As clsResponse
        Dim objDocument As XmlDocument = basSoap.LoadEnvelope(objRequest)
        Dim objOperation As XmlElement = basSoap.GetOperation(objDocument)
        Dim strOperation As String = objOperation.LocalName

        Dim objUser As clsUser = CheckToken(basSoap.GetHeader(objDocument, "Security"))
        If objUser Is Nothing Then Return basSoap.Fault("The security token could not be authenticated or authorized.", False, "soap:Client")

        Select Case strOperation
            Case "LoginCheck"
                Return basSoap.LiteralResponse(NS, strOperation, "")
            Case "GetMaxAttachmentSize"
                Return basSoap.LiteralResponse(NS, strOperation, "<GetMaxAttachmentSizeResult>" & basState.ElementoolMaxAttachmentSize & "</GetMaxAttachmentSizeResult>")
            Case "GetNewIssue"
                Return basSoap.LiteralResponse(NS, strOperation, "<GetNewIssueResult>" & IssueXml(0, "", Date.MinValue, "", "", "") & "</GetNewIssueResult>")
            Case "SaveIssue"
                Dim objFields As New Dictionary(Of String, String)
                For Each objField As XmlElement In Items(Child(Child(objOperation, "Issue"), "FieldsArray"))
                    objFields(ChildText(objField, "SystemName")) = ChildText(objField, "Value")
                Next
                Dim strDescription As String = If(objFields.ContainsKey("description"), objFields("description"), "")
                Dim objIssue As clsIssue = basState.NewIssue("Elementool", 0, strDescription, strDescription, objUser.Name)
                Return basSoap.LiteralResponse(NS, strOperation, "<SaveIssueResult>" & IssueXml(objIssue.ID, strDescription, Date.Now,
                    If(objFields.ContainsKey("priority"), objFields("priority"), ""), If(objFields.ContainsKey("severity"), objFields("severity"), ""), objUser.Name) & "</SaveIssueResult>")
            Case "AddAttachment"
                Dim objIssue As clsIssue = basState.FindIssue("Elementool", ChildInt(objOperation, "IssueNumber"))
                Dim objAttachment As XmlElement = Child(basSoap.GetHeader(objDocument, "Attachments"), "Attachment")
                Dim strResult As String = "OK"
                If objIssue Is Nothing Then
                    strResult = "IssueNotFound"
                ElseIf objAttachment Is Nothing Then
                    strResult = "NoAttachment"
                Else
                    Dim bytData As Byte() = Convert.FromBase64String(objAttachment.InnerText.Trim)
                    If bytData.Length > basState.ElementoolMaxAttachmentSize Then
                        strResult = "FileTooLarge"
                    Else
                        basState.AttachFile(objIssue, ChildText(objOperation, "FileName"), bytData)
                    End If
                End If
                Return basSoap.LiteralResponse(NS, strOperation, "<AddAttachmentResult>" & strResult & "</AddAttachmentResult>")
        End Select
        Return basSoap.Fault("Unknown operation " & strOperation)
    End Function

    ''' <summary>
    ''' The user of a valid UsernameToken of the data file's account, else Nothing.
    ''' </summary>
    Private Function CheckToken(ByVal objSecurity As XmlElement) As clsUser
        Dim objToken As XmlElement = Child(objSecurity, "UsernameToken")
        If objToken Is Nothing Then Return Nothing
        Dim strName As String = If(ChildText(objToken, "Username"), "")
        Dim intSlash As Integer = strName.IndexOf("\"c)
        If intSlash < 0 OrElse Not String.Equals(strName.Substring(0, intSlash), basState.ElementoolAccount, StringComparison.OrdinalIgnoreCase) Then Return Nothing
        Dim objUser As clsUser = basState.FindUser(strName.Substring(intSlash + 1))
        If objUser Is Nothing Then Return Nothing

        Dim objPassword As XmlElement = Child(objToken, "Password")
        If objPassword Is Nothing Then Return Nothing
        If objPassword.GetAttribute("Type").EndsWith(PASSWORD_TEXT) Then
            Return If(objPassword.InnerText = objUser.Password, objUser, Nothing)
        End If
        Dim bytNonce As Byte() = Convert.FromBase64String(If(ChildText(objToken, "Nonce"), ""))
        Dim bytRest As Byte() = Encoding.UTF8.GetBytes(If(ChildText(objToken, "Created"), "") & objUser.Password)
        Dim bytAll As Byte() = bytNonce.Concat(bytRest).ToArray
        Using objSHA1 As New SHA1Managed
            If Convert.ToBase64String(objSHA1.ComputeHash(bytAll)) = objPassword.InnerText.Trim Then Return objUser
        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' A BugTrackingIssue; the description field comes first, as the program fills field 0.
    ''' </summary>
    Private Function IssueXml(ByVal intNumber As Integer, ByVal strDescription As String, ByVal datSubmitted As Date, ByVal strPriority As String, ByVal strSeverity As String, ByVal strUser As String) As String
        Dim strPriorities As String
        Dim strSeverities As String
        SyncLock basState.Lock
            strPriorities = String.Join("", basState.Priorities.Select(Function(p) "<string>" & X(p.Name) & "</string>"))
            strSeverities = String.Join("", basState.Severities.Select(Function(p) "<string>" & X(p.Name) & "</string>"))
        End SyncLock
        Return "<IsReadOnly>false</IsReadOnly><IssueNumber>" & intNumber & "</IssueNumber>" &
            "<SubmittedOn>" & If(intNumber = 0, "", datSubmitted.ToString("yyyy-MM-dd HH:mm")) & "</SubmittedOn>" &
            "<SubmittedOnDateTime>" & datSubmitted.ToString("yyyy-MM-ddTHH:mm:ss") & "</SubmittedOnDateTime><FieldsArray>" &
            FieldXml("description", "Description", strDescription, True, "") &
            FieldXml("priority", "Priority", strPriority, False, strPriorities) &
            FieldXml("severity", "Severity", strSeverity, False, strSeverities) &
            FieldXml("submitted_by", "Submitted by", strUser, False, "") &
            "</FieldsArray>"
    End Function

    Private Function FieldXml(ByVal strSystemName As String, ByVal strCaption As String, ByVal strValue As String, ByVal blnRequired As Boolean, ByVal strValueList As String) As String
        Return "<IssueField><SystemName>" & strSystemName & "</SystemName><Value>" & X(strValue) & "</Value><Caption>" & X(strCaption) & "</Caption>" &
            "<IsRequired>" & blnRequired.ToString.ToLowerInvariant & "</IsRequired><IsReadOnly>false</IsReadOnly><CanNotify>false</CanNotify>" &
            If(strValueList = "", "", "<ValueList>" & strValueList & "</ValueList>") &
            "<SendNotification>false</SendNotification></IssueField>"
    End Function

End Module
