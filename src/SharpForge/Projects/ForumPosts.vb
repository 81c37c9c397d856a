Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class ForumPosts
    Inherits ForumPostsBase
End Class
End Namespace
