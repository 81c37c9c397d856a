Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ReleaseFiles
    Inherits ReleaseFilesBase
End Class
End Namespace
