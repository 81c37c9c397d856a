' The concrete PortalSettings type inherits all of its data from PortalSettingsBase. It adds only
' the public parameterless constructor that XmlSerializer needs, which runs the base constructor.
Imports System.Xml.Serialization

Namespace SharpForge.Projects
	
	
	<Serializable()>  _
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1434"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Diagnostics.DebuggerStepThrough()>  _
	Public Class PortalSettings
		Inherits PortalSettingsBase
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
		End Sub
	End Class
End Namespace
