Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class UsersInRoles
    Inherits UsersInRolesBase
End Class
End Namespace
