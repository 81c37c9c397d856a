' The concrete PersonalizationAllUsers type only supplies the public parameterless constructor
' that XmlSerializer requires to create instances, and that constructor just calls the base one.
Namespace SharpForge.Projects

    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class PersonalizationAllUsers
        Inherits PersonalizationAllUsersBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
