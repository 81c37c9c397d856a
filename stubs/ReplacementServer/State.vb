' Part of the replacement server (a stand-in for the trackers' servers): the data file, the items
' received in memory, the files folder and the journal.

Public Class clsUser
    Public ID As Integer
    Public Name As String
    Public Password As String
    Public FullName As String
    Public Email As String
    Public Company As String
End Class

Public Class clsProject
    Public ID As Integer
    Public Key As String
    Public Name As String
    Public Description As String
    Public Categories As New List(Of String)
End Class

Public Class clsNamedItem
    Public ID As Integer
    Public Name As String
End Class

''' <summary>
''' A tracker item: a bug, issue, case, work item, defect, incident... Kind tells OnTime and
''' SpiraTest items apart (Defect, Task, Incident...); Number is the OnTime incident number.
''' </summary>
Public Class clsIssue
    Public Tracker As String
    Public Kind As String = ""
    Public ID As Integer
    Public Number As String = ""
    Public ProjectID As Integer
    Public Title As String = ""
    Public Description As String = ""
    Public Reporter As String = ""
    Public Comments As New List(Of String)
    Public Files As New List(Of String)
End Class

Public Module basState

    Public ReadOnly Lock As New Object
    Public Users As New List(Of clsUser)
    Public Projects As New List(Of clsProject)
    Public IssueTypes As New List(Of clsNamedItem)
    Public Priorities As New List(Of clsNamedItem)
    Public Severities As New List(Of clsNamedItem)
    Public Issues As New List(Of clsIssue)
    ''' <summary>Cookie or token -> user name (DoneDone, SpiraTest, Jira).</summary>
    Public Sessions As New Dictionary(Of String, String)
    ''' <summary>SpiraTest cookie -> connected project.</summary>
    Public SessionProjects As New Dictionary(Of String, Integer)

    Public OnTimeSecurityToken As Guid
    Public ElementoolAccount As String = ""
    Public ElementoolMaxAttachmentSize As Integer = 2097152
    Public UpdateVersion As String = "2.1.0.0"
    Public UpdateFileName As String = "RallaLin-Setup.exe"

    Public FilesFolder As String

    Public Sub Load(ByVal strDataFile As String, ByVal strFilesFolder As String)
        Dim objDocument As New XmlDocument
        objDocument.Load(strDataFile)

        For Each objNode As XmlElement In objDocument.SelectNodes("/data/users/user")
            Users.Add(New clsUser With {.ID = CInt(objNode.GetAttribute("id")), .Name = objNode.GetAttribute("name"),
                .Password = objNode.GetAttribute("password"), .FullName = objNode.GetAttribute("fullName"),
                .Email = objNode.GetAttribute("email"), .Company = objNode.GetAttribute("company")})
        Next
        For Each objNode As XmlElement In objDocument.SelectNodes("/data/projects/project")
            Dim objProject As New clsProject With {.ID = CInt(objNode.GetAttribute("id")), .Key = objNode.GetAttribute("key"),
                .Name = objNode.GetAttribute("name"), .Description = objNode.GetAttribute("description")}
            For Each objCategory As XmlElement In objNode.SelectNodes("category")
                objProject.Categories.Add(objCategory.InnerText)
            Next
            Projects.Add(objProject)
        Next
        LoadNamed(objDocument, "/data/issueTypes/issueType", IssueTypes)
        LoadNamed(objDocument, "/data/priorities/priority", Priorities)
        LoadNamed(objDocument, "/data/severities/severity", Severities)
        For Each objNode As XmlElement In objDocument.SelectNodes("/data/items/item")
            Issues.Add(New clsIssue With {.Tracker = objNode.GetAttribute("tracker"), .Kind = objNode.GetAttribute("kind"),
                .ID = CInt(objNode.GetAttribute("id")), .Number = objNode.GetAttribute("number"),
                .ProjectID = CInt("0" & objNode.GetAttribute("project")), .Title = objNode.GetAttribute("title")})
        Next

        Dim objElement As XmlElement = objDocument.SelectSingleNode("/data/ontime")
        If objElement IsNot Nothing Then OnTimeSecurityToken = New Guid(objElement.GetAttribute("securityToken"))
        objElement = objDocument.SelectSingleNode("/data/elementool")
        If objElement IsNot Nothing Then
            ElementoolAccount = objElement.GetAttribute("account")
            If objElement.HasAttribute("maxAttachmentSize") Then ElementoolMaxAttachmentSize = CInt(objElement.GetAttribute("maxAttachmentSize"))
        End If
        objElement = objDocument.SelectSingleNode("/data/update")
        If objElement IsNot Nothing Then
            UpdateVersion = objElement.GetAttribute("version")
            UpdateFileName = objElement.GetAttribute("fileName")
        End If

        FilesFolder = Path.GetFullPath(strFilesFolder)
        Directory.CreateDirectory(FilesFolder)
    End Sub

    Private Sub LoadNamed(ByVal objDocument As XmlDocument, ByVal strXPath As String, ByVal objList As List(Of clsNamedItem))
        For Each objNode As XmlElement In objDocument.SelectNodes(strXPath)
            objList.Add(New clsNamedItem With {.ID = CInt(objNode.GetAttribute("id")), .Name = objNode.GetAttribute("name")})
        Next
    End Sub

    ''' <summary>
    ''' The user with this name and password, else Nothing. Names match without case, passwords
    ''' exactly.
    ''' </summary>
    Public Function CheckUser(ByVal strName As String, ByVal strPassword As String) As clsUser
        SyncLock Lock
            Return Users.FirstOrDefault(Function(u) String.Equals(u.Name, strName, StringComparison.OrdinalIgnoreCase) AndAlso u.Password = strPassword)
        End SyncLock
    End Function

    Public Function FindUser(ByVal strName As String) As clsUser
        SyncLock Lock
            Return Users.FirstOrDefault(Function(u) String.Equals(u.Name, strName, StringComparison.OrdinalIgnoreCase))
        End SyncLock
    End Function

    Public Function FindProject(ByVal intID As Integer) As clsProject
        SyncLock Lock
            Return Projects.FirstOrDefault(Function(p) p.ID = intID)
        End SyncLock
    End Function

    Public Function FindProjectByKey(ByVal strKey As String) As clsProject
        SyncLock Lock
            Return Projects.FirstOrDefault(Function(p) String.Equals(p.Key, strKey, StringComparison.OrdinalIgnoreCase))
        End SyncLock
    End Function

    ''' <summary>
    ''' The item of this tracker with this number; a kind of "" matches any kind.
    ''' </summary>
    Public Function FindIssue(ByVal strTracker As String, ByVal intID As Integer, Optional ByVal strKind As String = "") As clsIssue
        SyncLock Lock
            Return Issues.FirstOrDefault(Function(x) x.Tracker = strTracker AndAlso x.ID = intID AndAlso (strKind = "" OrElse String.Equals(x.Kind, strKind, StringComparison.OrdinalIgnoreCase)))
        End SyncLock
    End Function

    ''' <summary>
    ''' Stores a new item under the next free number of its tracker and journals it.
    ''' </summary>
    Public Function NewIssue(ByVal strTracker As String, ByVal intProjectID As Integer, ByVal strTitle As String, ByVal strDescription As String, ByVal strReporter As String) As clsIssue
        Dim objIssue As New clsIssue With {.Tracker = strTracker, .ProjectID = intProjectID, .Title = If(strTitle, ""),
            .Description = If(strDescription, ""), .Reporter = If(strReporter, "")}
        SyncLock Lock
            ' Item numbers are counted per tracker, not per project, so all Jira projects share
            ' one sequence: with items 1 to 3 already loaded for a tracker, the next item gets 4
            ' whatever its project, giving keys such as A-4 and then B-5. Jira itself counts each
            ' project's issues separately. The first item of a tracker that has none gets 1.
            objIssue.ID = 1 + Issues.Where(Function(x) x.Tracker = strTracker).Select(Function(x) x.ID).DefaultIfEmpty(0).Max
            ' The new item is kept only in this in-memory list, plus its journal line and any
            ' stored files, and is never written back to the data file. When the server stops, the
            ' item is gone, whereas the real trackers keep what they receive.
            Issues.Add(objIssue)
        End SyncLock
        Journal(strTracker, "new", IssueName(objIssue), "")
        Return objIssue
    End Function

    ''' <summary>
    ''' The issue as the program names it: Jira keys, OnTime and SpiraTest kind and number, else
    ''' the number.
    ''' </summary>
    Public Function IssueName(ByVal objIssue As clsIssue) As String
        If objIssue.Tracker = "Jira" Then Return FindProject(objIssue.ProjectID).Key & "-" & objIssue.ID
        If objIssue.Kind <> "" Then Return objIssue.Kind & "-" & objIssue.ID
        Return objIssue.ID.ToString
    End Function

    Public Sub AddComment(ByVal objIssue As clsIssue, ByVal strComment As String)
        SyncLock Lock
            objIssue.Comments.Add(If(strComment, ""))
        End SyncLock
        Journal(objIssue.Tracker, "comment", IssueName(objIssue), "")
    End Sub

    ''' <summary>
    ''' Writes a received file as FILES/&lt;tracker&gt;_&lt;issue&gt;_&lt;file name&gt; (a
    ''' counter is added before the extension when that name is taken), journals it and returns
    ''' the name written.
    ''' </summary>
    Public Function StoreFile(ByVal strTracker As String, ByVal strIssue As String, ByVal strFileName As String, ByVal bytData As Byte(), Optional ByVal strOperation As String = "attachment") As String
        Dim strName As String
        SyncLock Lock
            Dim strBase As String = strTracker & "_" & strIssue & "_" & Path.GetFileName(If(strFileName, "").Replace("\", "/"))
            For Each chrInvalid As Char In Path.GetInvalidFileNameChars
                strBase = strBase.Replace(chrInvalid, "_"c)
            Next
            strName = strBase
            Dim intCount As Integer = 1
            While File.Exists(Path.Combine(FilesFolder, strName))
                intCount += 1
                strName = Path.GetFileNameWithoutExtension(strBase) & "(" & intCount & ")" & Path.GetExtension(strBase)
            End While
            File.WriteAllBytes(Path.Combine(FilesFolder, strName), If(bytData, New Byte() {}))
        End SyncLock
        Journal(strTracker, strOperation, strIssue, strName)
        Return strName
    End Function

    Public Sub AttachFile(ByVal objIssue As clsIssue, ByVal strFileName As String, ByVal bytData As Byte())
        Dim strName As String = StoreFile(objIssue.Tracker, IssueName(objIssue), strFileName, bytData)
        SyncLock Lock
            objIssue.Files.Add(strName)
        End SyncLock
    End Sub

    ''' <summary>
    ''' One line per stored item in FILES/journal.txt: tracker, operation (new, comment,
    ''' attachment, screenshot), issue, file name, separated by tabs.
    ''' </summary>
    Public Sub Journal(ByVal strTracker As String, ByVal strOperation As String, ByVal strIssue As String, ByVal strFileName As String)
        SyncLock Lock
            File.AppendAllText(Path.Combine(FilesFolder, "journal.txt"), strTracker & vbTab & strOperation & vbTab & strIssue & vbTab & strFileName & vbLf)
        End SyncLock
        Console.WriteLine("  stored: " & strTracker & " " & strOperation & " " & strIssue & " " & strFileName)
    End Sub

End Module
