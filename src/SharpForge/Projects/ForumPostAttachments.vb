Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ForumPostAttachments
    Inherits ForumPostAttachmentsBase
End Class
End Namespace
