Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ForumThreads
    Inherits ForumThreadsBase
End Class
End Namespace
