' Loads translations from an embedded XML resource into one shared instance. It keeps the list of
' languages and, for the language configured at load time, a table of texts keyed by integer ID.
' The Translate overloads walk a form, its nested controls and context-menu items depth-first.
' Each element whose Tag is numeric gets its text replaced by GetTranslation for that number. The
' language setting is read only in the constructor, so the shared instance keeps the language in
' effect when NLS was first read.
Imports System.Reflection
Imports System.Xml

Public Class clsNLS

    Private mobjLanguages As List(Of clsLanguage)
    ''' <summary>
    ''' Holds only the current language's texts, keyed by each text element's "value" attribute.
    ''' </summary>
    Private mobjTextList As Dictionary(Of Integer, String)

#Region "Constructors"
    Private Shared mobjNLS As clsNLS
    Private Shared mobjLockNLS As New Object()

    Public Shared ReadOnly Property NLS() As clsNLS
        Get
            ' The lock ensures that concurrent first reads create only one instance.
            SyncLock mobjLockNLS
                If IsNothing(mobjNLS) Then
                    mobjNLS = New clsNLS
                End If
            End SyncLock
            Return mobjNLS
        End Get
    End Property

    ''' <summary>
    ''' There is no Try here, so a missing resource, malformed XML or a bad ID propagates to the
    ''' first caller of NLS.
    ''' </summary>
    Public Sub New()
        Dim strLanguage As String = clsSettings.LanguageID
        Dim objReader As New IO.StreamReader([Assembly].GetExecutingAssembly.GetManifestResourceStream("RallaLin.translations.xml"))
        Dim objXml As New XmlDocument
        objXml.LoadXml(objReader.ReadToEnd)
        objReader.Close()
        objReader.Dispose()

        mobjLanguages = New List(Of clsLanguage)

        ' Only the first "languages" element is read. Child names are matched case-insensitively,
        ' other elements are ignored, and a language lacking an id or name child gets an empty
        ' string for it.
        For Each objNode As XmlNode In objXml.SelectNodes("/translations/languages")(0).ChildNodes
            Select Case objNode.Name.ToUpper

                Case "LANGUAGE"

                    Dim strID As String = ""
                    Dim strName As String = ""

                    For Each objChildNode As XmlNode In objNode.ChildNodes
                        Select Case objChildNode.Name.ToUpper
                            Case "ID"
                                strID = objChildNode.InnerText
                            Case "NAME"
                                strName = objChildNode.InnerText
                        End Select
                    Next

                    mobjLanguages.Add(New clsLanguage(strID, strName))

            End Select

        Next

        mobjTextList = New Dictionary(Of Integer, String)

        ' Each "id" element under "text" holds one child per language, for example an "en" child.
        ' A child is kept when its name matches the language ID in any case. Dictionary.Add throws
        ' on a repeated value attribute, and CInt throws on a non-numeric one.
        For Each objNode As XmlNode In objXml.SelectNodes("/translations/text")(0).ChildNodes
            Select Case objNode.Name.ToUpper
                Case "ID"
                    For Each objChildNode As XmlNode In objNode.ChildNodes
                        Select Case objChildNode.Name.ToUpper
                            Case strLanguage.ToUpper
                                mobjTextList.Add(CInt(objNode.Attributes("value").Value), objChildNode.InnerText)
                        End Select
                    Next
            End Select
        Next

    End Sub
#End Region

#Region " Public properties "
    Public ReadOnly Property Languages() As List(Of clsLanguage)
        Get
            Return mobjLanguages
        End Get
    End Property
#End Region

#Region " Public methods "

    Public Sub Translate(ByVal objForm As Form)
        Try

            ' A numeric Tag on the form sets its caption, and then all child controls are walked.
            If Not IsNothing(objForm.Tag) AndAlso IsNumeric(objForm.Tag) Then objForm.Text = GetTranslation(CInt(objForm.Tag))

            Translate(objForm.Controls)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Public Sub Translate(ByVal objControl As Control)
        Try

            If Not IsNothing(objControl.Tag) AndAlso IsNumeric(objControl.Tag) Then
                ' uctlButton shows its text through ButtonText, so that property is set instead of
                ' Text.
                If TypeOf objControl Is uctlButton Then
                    CType(objControl, uctlButton).ButtonText = GetTranslation(CInt(objControl.Tag))
                Else
                    objControl.Text = GetTranslation(CInt(objControl.Tag))
                End If
            End If

            ' Recursion reaches controls inside panels and group boxes at any depth.
            Translate(objControl.Controls)

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Public Sub Translate(ByVal objControlCollection As Control.ControlCollection)
        Try

            ' Translate(Control) catches its own errors, so one failing control does not stop its
            ' siblings.
            For Each objControl As Control In objControlCollection
                Translate(objControl)
            Next

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Menu items are not Controls, so they need their own overloads, and submenus are reached
    ''' through DropDownItems.
    ''' </summary>
    Public Sub Translate(ByVal objMenuStrip As ContextMenuStrip)
        Try

            For Each objItem As ToolStripItem In objMenuStrip.Items
                Translate(objItem)
            Next

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub

    Private Sub Translate(ByVal objItem As ToolStripItem)
        Try

            If Not IsNothing(objItem.Tag) AndAlso IsNumeric(objItem.Tag) Then
                objItem.Text = GetTranslation(CInt(objItem.Tag))
            End If

            If TypeOf (objItem) Is ToolStripMenuItem Then
                For Each objChild As ToolStripItem In CType(objItem, ToolStripMenuItem).DropDownItems
                    Translate(objChild)
                Next
            End If

        Catch ex As Exception
            clsGEH.ErrorHandler(ex)
        End Try
    End Sub
#End Region

    Public Function GetTranslation(ByVal intID As Integer) As String
        If mobjTextList.ContainsKey(intID) Then
            Return mobjTextList(intID)
        Else
            ' A missing ID gives a visible placeholder, for example 42 becomes "Text [42] NA",
            ' rather than an empty label.
            Return "Text [" & intID & "] NA"
        End If
    End Function

End Class

''' <summary>
''' An ID and display name pair that cannot change after construction. ToString returns the name, so
''' a list or combo box shows the name.
''' </summary>
Public Class clsLanguage

    Private mstrID As String
    Private mstrName As String

    Public ReadOnly Property ID() As String
        Get
            Return mstrID
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return mstrName
        End Get
    End Property


    Public Sub New(ByVal strID As String, ByVal strName As String)
        mstrID = strID
        mstrName = strName
    End Sub

    Public Overrides Function ToString() As String
        Return Name
    End Function

End Class
