Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ForumThreadTracked
    Inherits ForumThreadTrackedBase
End Class
End Namespace
