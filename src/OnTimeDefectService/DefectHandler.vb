Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace OnTimeDefectService
    
    ''' <summary>
    ''' SOAP client for the defect service, document/literal over HTTP. Only the lookup the
    ''' OnTime control makes is here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1434"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DefectHandlerSoap", [Namespace]:="http://axosoft.com/ontime/webservices/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DefectHandler
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Reads the endpoint from the application settings; callers set Url afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.RallaLin_OnTimeDefectService_DefectHandler
        End Sub
        
        ''' <summary>
        ''' Returns Nothing when the reply has no GetByDefectIdResult, which is how the service
        ''' says that no defect has this id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://axosoft.com/ontime/webservices/GetByDefectId", RequestNamespace:="http://axosoft.com/ontime/webservices/", ResponseNamespace:="http://axosoft.com/ontime/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetByDefectId(ByVal securityToken As System.Guid, ByVal defectId As Integer) As Defect
            Dim results() As Object = Me.Invoke("GetByDefectId", New Object() {securityToken, defectId})
            Return CType(results(0),Defect)
        End Function
    End Class
    
End Namespace
