' The concrete Profile type gives ProfileBase the public parameterless constructor that
' XmlSerializer uses to create instances, and adds no other members.
Namespace SharpForge.Projects

    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThrough()> _
    Public Class Profile
        Inherits ProfileBase

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
