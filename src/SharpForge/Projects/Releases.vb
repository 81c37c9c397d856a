Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class Releases
    Inherits ReleasesBase
End Class
End Namespace
