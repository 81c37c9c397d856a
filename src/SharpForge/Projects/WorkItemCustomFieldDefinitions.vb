' The concrete WorkItemCustomFieldDefinitions type supplies the public parameterless constructor
' that XmlSerializer requires and otherwise inherits every member from its base.
Namespace SharpForge.Projects

    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class WorkItemCustomFieldDefinitions
        Inherits WorkItemCustomFieldDefinitionsBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
