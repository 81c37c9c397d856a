Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ReleaseTracked
    Inherits ReleaseTrackedBase
End Class
End Namespace
