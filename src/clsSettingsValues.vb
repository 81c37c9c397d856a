Imports System.Xml

''' <summary>
''' Settings grouped as sections of named string values, saved as a RallaLin root element with
''' one child per section and one grandchild per setting. Section and name keys are case-sensitive.
''' </summary>
Public Class clsSettingsValues

    Private mobjSections As New Dictionary(Of String, Dictionary(Of String, String))

    Public Shared Function FromFile(ByVal strFile As String) As clsSettingsValues

        Dim objSettings As New clsSettingsValues

        ' Check if settings-file exists
        If System.IO.File.Exists(strFile) Then

            ' Read settings from file

            Dim objXmlDocument As New XmlDocument
            ' With no resolver, the file cannot pull in external DTDs or entities.
            objXmlDocument.XmlResolver = Nothing
            objXmlDocument.Load(strFile)

            Dim objXmlNode1 As XmlNode
            Dim objXmlNode2 As XmlNode

            ' Only the first RallaLin element is read; if there is none, Item(0) is Nothing and
            ' loading throws. A name repeated in a section keeps its last value.
            For Each objXmlNode1 In objXmlDocument.GetElementsByTagName("RallaLin").Item(0).ChildNodes

                For Each objXmlNode2 In objXmlNode1.ChildNodes

                    objSettings.SetSetting(objXmlNode1.Name, objXmlNode2.Name, objXmlNode2.InnerText)

                Next

            Next


        End If

        ' A missing file gives empty settings, so every GetSetting returns its default.
        Return objSettings

    End Function

    Public Sub Save(ByVal strFile As String)

        ' Create directory if it not exists
        If System.IO.Path.GetDirectoryName(strFile) <> "" AndAlso Not System.IO.Directory.Exists(System.IO.Path.GetDirectoryName(strFile)) Then
            System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(strFile))
        End If

        ' Overwrites the whole file. Section and setting names must be valid XML element names or
        ' writing throws.
        Dim objXmlTextWriter As New XmlTextWriter(strFile, System.Text.Encoding.UTF8)
        Try

            objXmlTextWriter.WriteStartDocument()

            objXmlTextWriter.WriteStartElement("RallaLin")
            ' FromFile never reads this attribute back.
            objXmlTextWriter.WriteAttributeString("version", clsHelper.GetAppVersion)

            ' Write all sectionsettings

            Dim strSection As String
            Dim strName As String

            For Each strSection In mobjSections.Keys

                objXmlTextWriter.WriteStartElement(strSection)

                ' Write all settings in this section
                For Each strName In mobjSections(strSection).Keys
                    objXmlTextWriter.WriteElementString(strName, mobjSections(strSection)(strName))
                Next

                objXmlTextWriter.WriteEndElement()

            Next

            objXmlTextWriter.WriteEndElement()
            objXmlTextWriter.WriteEndDocument()

        Finally
            objXmlTextWriter.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The default is used only when the section or name is absent; a stored empty string is
    ''' returned as is.
    ''' </summary>
    Public Function GetSetting(ByVal strSection As String, ByVal strName As String, ByVal strDefaultValue As String) As String

        If SettingExists(strSection, strName) Then
            Return mobjSections(strSection)(strName)
        Else
            Return strDefaultValue
        End If

    End Function

    Public Sub SetSetting(ByVal strSection As String, ByVal strName As String, ByVal strValue As String)

        ' Section not exist ? Add blank section
        If Not mobjSections.ContainsKey(strSection) Then
            mobjSections.Add(strSection, New Dictionary(Of String, String))
        End If

        ' Name exist ? Remove Name from section
        If mobjSections(strSection).ContainsKey(strName) Then
            mobjSections(strSection).Remove(strName)
        End If

        ' Add name to section
        mobjSections(strSection).Add(strName, strValue)

    End Sub

    Public Function SettingExists(ByVal strSection As String, ByVal strName As String) As Boolean

        ' Section exist ?
        If Not mobjSections.ContainsKey(strSection) Then
            Return False
        End If

        ' Name exist in section ?
        If Not mobjSections(strSection).ContainsKey(strName) Then
            Return False
        End If

        Return True

    End Function

End Class
