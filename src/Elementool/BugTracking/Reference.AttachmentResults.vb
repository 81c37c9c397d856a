Imports System.Xml.Serialization

Namespace Elementool.BugTracking

    ''' <summary>
    ''' Outcome of AddAttachment, sent by member name. Only OK means the file was stored.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.elementool.com/WebServices/BugTracking")>  _
    Public Enum AddAttachmentResult

        OK

        IssueNotFound

        NoAttachment

        FileTooLarge

        StorageFull

        Failed
    End Enum

    ''' <summary>
    ''' Outcome of DeleteAttachment, sent by member name.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.elementool.com/WebServices/BugTracking")>  _
    Public Enum DeleteAttachmentResult

        OK

        IssueNotFound

        FileNotFound

        Failed
    End Enum

End Namespace
