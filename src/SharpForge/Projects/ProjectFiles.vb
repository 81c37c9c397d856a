Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ProjectFiles
    Inherits ProjectFilesBase
End Class
End Namespace
