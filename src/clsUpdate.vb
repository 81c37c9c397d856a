' Checks online for a newer release. It requests an update document from a URL built by basGlobal,
' optionally through a proxy and credentials taken from clsSettings, then reads version, URL and
' file-name values from the children of the update element and compares that version with the
' running assembly's version. The outcome is packed into a clsUpdateState, and any exception along
' the way yields the Error state, keeping whatever strings were read before the failure.
Imports System.Net
Imports System.Xml

Public Class clsUpdate

    Enum enumUpdateCheckType
        OnlyCheck = 1
        ShowDialog = 2
        ShowDialogByNewUpdate = 3
    End Enum

    Public Shared Function GetUpdateState() As clsUpdateState

        Dim intUpdateState As clsUpdateState.enumUpdateState = clsUpdateState.enumUpdateState.None
        Dim strVersion As String = ""
        Dim strURL As String = ""
        Dim strFileName As String = ""

        Try

            Dim objHttpWebRequest As HttpWebRequest = WebRequest.Create(basGlobal.GetUpdateURL() & basGlobal.GetClientParameter())

            If clsSettings.UpdateUseProxy Then

                Dim objWebProxy As New WebProxy(clsSettings.UpdateProxyAddress, clsSettings.UpdateProxyPort)

                If clsSettings.UpdateUseProxyAuthentication Then
                    objWebProxy.Credentials = New NetworkCredential(clsSettings.UpdateProxyAuthenticationUser, clsSettings.UpdateProxyAuthenticationPassword)
                End If

                objHttpWebRequest.Proxy = objWebProxy

            End If


            Dim objXmlDocument As New XmlDocument
            objXmlDocument.XmlResolver = Nothing

            Using objWebResponse As WebResponse = objHttpWebRequest.GetResponse()
                Using objStreamReader As System.IO.StreamReader = New System.IO.StreamReader(objWebResponse.GetResponseStream)
                    objXmlDocument.LoadXml(objStreamReader.ReadToEnd)
                End Using
            End Using

            Dim objXmlNode As XmlNode
            ' Only the first update element is scanned, and child names match in any case through
            ' ToUpper; a missing update element or a child without a value attribute throws and
            ' ends in Error.
            For Each objXmlNode In objXmlDocument.SelectNodes("/update")(0).ChildNodes
                Select Case objXmlNode.Name.ToUpper
                    Case "VERSION" : strVersion = objXmlNode.Attributes("value").Value
                    Case "URL" : strURL = objXmlNode.Attributes("value").Value
                    Case "FILENAME" : strFileName = objXmlNode.Attributes("value").Value
                End Select
            Next

            Dim objSoftwareVersion As Version = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version
            Dim objOnlineVersion As New Version(strVersion)

            If objSoftwareVersion.CompareTo(objOnlineVersion) < 0 Then
                intUpdateState = clsUpdateState.enumUpdateState.UpdateAvailable
            Else
                intUpdateState = clsUpdateState.enumUpdateState.NoUpdateAvailable
            End If

        Catch objException As Exception

            intUpdateState = clsUpdateState.enumUpdateState.Error

        End Try

        Return New clsUpdateState(intUpdateState, strVersion, strURL, strFileName)

    End Function

End Class
