Option Explicit On
Option Strict On

Imports RallaLin.SharpForge.Projects

Namespace SharpForge.Projects
Partial Public Class WorkItemClassificationTypesForGroups
    Inherits WorkItemClassificationTypesForGroupsBase
End Class
End Namespace
