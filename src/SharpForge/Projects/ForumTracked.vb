Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ForumTracked
    Inherits ForumTrackedBase
End Class
End Namespace
