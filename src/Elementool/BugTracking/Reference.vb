' Client-side SOAP proxy for a remote bug-tracking web service, plus the plain data classes that
' travel in its messages. Each remote operation appears three times: a blocking method that calls
' Invoke, and a Begin/End pair that uses BeginInvoke and EndInvoke for the same operation. All
' three unpack the response the same way: element 0 of the result array is the return value, and
' any ByRef parameter is read from the elements after it. Issue objects and report field lists
' move in both directions. GetNewIssue and GetIssueByNum return BugTrackingIssue values that
' SaveIssue accepts, and the IssueField array from GetCustomReportQueryFields has the same type
' that ExecuteCustomReport takes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Imports Microsoft.Web.Services2

Namespace Elementool.BugTracking

    ''' <summary>
    ''' The binding name and namespace must match the service description, because every
    ''' SoapDocumentMethod below names its actions and elements in this same namespace.
    ''' DebuggerStepThrough makes the debugger step over these thin wrappers, and
    ''' DesignerCategory("code") opens the file in the code view instead of a designer surface.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="BugTrackingSoap", [Namespace]:="http://www.elementool.com/WebServices/BugTracking"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class BugTracking
        Inherits Microsoft.Web.Services2.WebServicesClientProtocol

        ''' <summary>
        ''' The base class is the Web Services Enhancements client protocol rather than the plain
        ''' SOAP client, so callers can attach extra SOAP context through it before a call.
        ''' Everything else is ordinary proxy behaviour.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This is only the default endpoint. Callers can set Url again after construction to
            ' point the same proxy at another host, and every later Invoke or BeginInvoke uses
            ' whatever Url holds at that moment.
            Me.Url = "http://www.elementool.com/WebServices/BugTracking.asmx"
        End Sub

        ''' <summary>
        ''' The SOAP action string, the request and response namespaces, and Literal/Wrapped style
        ''' together decide the XML on the wire. With Wrapped, the arguments go inside one element
        ''' named after the method, so renaming the VB method without keeping the string given to
        ''' Invoke breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/LoginCheck", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LoginCheck()
            ' New Object(-1) {} is a zero-length array, so the request carries the wrapper element
            ' with no children. The method returns nothing, and a SOAP fault from the server
            ' surfaces here as an exception thrown by Invoke, which is the only signal the caller
            ' gets.
            Me.Invoke("LoginCheck", New Object(-1) {})
        End Sub

        ''' <summary>
        ''' Starts the same request without blocking and returns the IAsyncResult that must later go
        ''' to EndLoginCheck. The callback and asyncState pass through untouched to the completion
        ''' notification.
        ''' </summary>
        Public Function BeginLoginCheck(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginCheck", New Object(-1) {}, callback, asyncState)
        End Function

        ''' <summary>
        ''' EndInvoke waits for completion if the call is still running and rethrows any fault
        ''' raised during the call. Skipping this call after a Begin means an error is never
        ''' observed.
        ''' </summary>
        Public Sub EndLoginCheck(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetNewIssue", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNewIssue() As BugTrackingIssue
            ' The operation name given to Invoke must equal the method carrying the
            ' SoapDocumentMethod attribute. The base class uses it to find that attribute and the
            ' parameter list it serializes.
            Dim results() As Object = Me.Invoke("GetNewIssue", New Object(-1) {})
            ' Element 0 holds the deserialized return value. If the response carries no issue
            ' element, the cast yields Nothing rather than failing.
            Return CType(results(0),BugTrackingIssue)
        End Function

        Public Function BeginGetNewIssue(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetNewIssue", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetNewIssue(ByVal asyncResult As System.IAsyncResult) As BugTrackingIssue
            ' EndInvoke returns the same result array layout as Invoke, so the unpacking here
            ' mirrors the blocking method exactly.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BugTrackingIssue)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetIssueByNum", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIssueByNum(ByVal IssueNumber As Integer) As BugTrackingIssue
            ' The argument array must follow the declared parameter order, because each position
            ' is serialized under the matching parameter name. A lone Integer argument is boxed
            ' into the array.
            Dim results() As Object = Me.Invoke("GetIssueByNum", New Object() {IssueNumber})
            Return CType(results(0),BugTrackingIssue)
        End Function

        Public Function BeginGetIssueByNum(ByVal IssueNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Arguments for the asynchronous form are captured when the call begins, so later
            ' changes to the caller's variables do not affect the request.
            Return Me.BeginInvoke("GetIssueByNum", New Object() {IssueNumber}, callback, asyncState)
        End Function

        Public Function EndGetIssueByNum(ByVal asyncResult As System.IAsyncResult) As BugTrackingIssue
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BugTrackingIssue)
        End Function

        ''' <summary>
        ''' The whole issue object, including its FieldsArray, is serialized into the request. The
        ''' service sends back an issue of its own, so callers should keep working with the returned
        ''' object rather than the one they passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/SaveIssue", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveIssue(ByVal Issue As BugTrackingIssue) As BugTrackingIssue
            ' Issue can be Nothing here. The proxy then sends whatever the serializer produces for
            ' a null element, and any rejection comes back as a fault raised from Invoke.
            Dim results() As Object = Me.Invoke("SaveIssue", New Object() {Issue})
            Return CType(results(0),BugTrackingIssue)
        End Function

        Public Function BeginSaveIssue(ByVal Issue As BugTrackingIssue, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveIssue", New Object() {Issue}, callback, asyncState)
        End Function

        Public Function EndSaveIssue(ByVal asyncResult As System.IAsyncResult) As BugTrackingIssue
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BugTrackingIssue)
        End Function

        ''' <summary>
        ''' Returns the report as a DataSet that the serializer rebuilds from the response XML. The
        ''' ReportID is an Integer, the same type as QuickReport.ID from GetQuickReportsList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/ExecuteQuickReport", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteQuickReport(ByVal ReportID As Integer) As DataSet
            Dim results() As Object = Me.Invoke("ExecuteQuickReport", New Object() {ReportID})
            Return CType(results(0),DataSet)
        End Function

        Public Function BeginExecuteQuickReport(ByVal ReportID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExecuteQuickReport", New Object() {ReportID}, callback, asyncState)
        End Function

        Public Function EndExecuteQuickReport(ByVal asyncResult As System.IAsyncResult) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' Same shape as GetIssueByNum: one Integer argument, with the DataSet unboxed from element
        ''' 0. An empty or missing DataSet arrives as Nothing, not as a DataSet with no tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetIssueHistory", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIssueHistory(ByVal IssueNumber As Integer) As DataSet
            Dim results() As Object = Me.Invoke("GetIssueHistory", New Object() {IssueNumber})
            Return CType(results(0),DataSet)
        End Function

        Public Function BeginGetIssueHistory(ByVal IssueNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetIssueHistory", New Object() {IssueNumber}, callback, asyncState)
        End Function

        Public Function EndGetIssueHistory(ByVal asyncResult As System.IAsyncResult) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' Follows the same request and unpacking pattern as GetIssueHistory. Only the operation
        ''' name in the attribute and the Invoke call differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetIssueRemarks", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIssueRemarks(ByVal IssueNumber As Integer) As DataSet
            Dim results() As Object = Me.Invoke("GetIssueRemarks", New Object() {IssueNumber})
            Return CType(results(0),DataSet)
        End Function

        Public Function BeginGetIssueRemarks(ByVal IssueNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetIssueRemarks", New Object() {IssueNumber}, callback, asyncState)
        End Function

        Public Function EndGetIssueRemarks(ByVal asyncResult As System.IAsyncResult) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' The response is an array of strings. A service reply with no entries can come back as
        ''' Nothing, so callers should test for it before looping.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetIssueAttachments", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIssueAttachments(ByVal IssueNumber As Integer) As String()
            Dim results() As Object = Me.Invoke("GetIssueAttachments", New Object() {IssueNumber})
            Return CType(results(0),String())
        End Function

        Public Function BeginGetIssueAttachments(ByVal IssueNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetIssueAttachments", New Object() {IssueNumber}, callback, asyncState)
        End Function

        Public Function EndGetIssueAttachments(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function

        ''' <summary>
        ''' Two arguments, IssueNumber and FileUrl, are serialized in that order. The reply carries
        ''' a number that is turned into the DeleteAttachmentResult enumeration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/DeleteAttachment", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteAttachment(ByVal IssueNumber As Integer, ByVal FileUrl As String) As DeleteAttachmentResult
            Dim results() As Object = Me.Invoke("DeleteAttachment", New Object() {IssueNumber, FileUrl})
            ' The boxed response value is first unboxed as Integer and then converted to the
            ' enumeration. The direct cast from Object would fail, because the boxed value is an
            ' Integer and not the enum type.
            Return CType(CType(results(0),Integer),DeleteAttachmentResult)
        End Function

        Public Function BeginDeleteAttachment(ByVal IssueNumber As Integer, ByVal FileUrl As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteAttachment", New Object() {IssueNumber, FileUrl}, callback, asyncState)
        End Function

        Public Function EndDeleteAttachment(ByVal asyncResult As System.IAsyncResult) As DeleteAttachmentResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same two-step unboxing as the blocking DeleteAttachment, so both paths
            ' return identical values for the same reply.
            Return CType(CType(results(0),Integer),DeleteAttachmentResult)
        End Function

        ''' <summary>
        ''' FileName is bracketed because it collides with an existing identifier. The brackets only
        ''' escape the name and do not change the XML element name the serializer writes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/AddAttachment", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAttachment(ByVal IssueNumber As Integer, ByVal [FileName] As String) As AddAttachmentResult
            Dim results() As Object = Me.Invoke("AddAttachment", New Object() {IssueNumber, [FileName]})
            ' The two-step unboxing matches DeleteAttachment. The reply is treated as an Integer
            ' before it becomes AddAttachmentResult.
            Return CType(CType(results(0),Integer),AddAttachmentResult)
        End Function

        Public Function BeginAddAttachment(ByVal IssueNumber As Integer, ByVal [FileName] As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddAttachment", New Object() {IssueNumber, [FileName]}, callback, asyncState)
        End Function

        Public Function EndAddAttachment(ByVal asyncResult As System.IAsyncResult) As AddAttachmentResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(CType(results(0),Integer),AddAttachmentResult)
        End Function

        ''' <summary>
        ''' The blocking form and its Begin/End pair both return a plain Integer. No unit is stated
        ''' anywhere in this code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetMaxAttachmentSize", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMaxAttachmentSize() As Integer
            Dim results() As Object = Me.Invoke("GetMaxAttachmentSize", New Object(-1) {})
            ' If element 0 is Nothing, the Visual Basic conversion to Integer yields 0 instead of
            ' throwing, so a zero result cannot be told apart from a missing value.
            Return CType(results(0),Integer)
        End Function

        Public Function BeginGetMaxAttachmentSize(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMaxAttachmentSize", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetMaxAttachmentSize(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function

        ''' <summary>
        ''' Takes no arguments and returns a DataSet. ExecuteWelcomeReport, by contrast, takes its
        ''' ReportID as a String rather than an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetWelcomeReports", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWelcomeReports() As DataSet
            Dim results() As Object = Me.Invoke("GetWelcomeReports", New Object(-1) {})
            Return CType(results(0),DataSet)
        End Function

        Public Function BeginGetWelcomeReports(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetWelcomeReports", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetWelcomeReports(ByVal asyncResult As System.IAsyncResult) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' The whole result is one String unboxed from element 0. Nothing is returned if the
        ''' response omits it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetDBBackup", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDBBackup() As String
            Dim results() As Object = Me.Invoke("GetDBBackup", New Object(-1) {})
            Return CType(results(0),String)
        End Function

        Public Function BeginGetDBBackup(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDBBackup", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetDBBackup(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Description is ByRef, so its current value is sent with the request and then overwritten
        ''' from the reply. The argument order in the array is ReportID first, then Description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/ExecuteWelcomeReport", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteWelcomeReport(ByVal ReportID As String, ByRef Description As String) As DataSet
            ' The result array holds the return value at index 0 and the out value of each ByRef
            ' parameter after it, in declaration order. That is why Description is read from index
            ' 1.
            Dim results() As Object = Me.Invoke("ExecuteWelcomeReport", New Object() {ReportID, Description})
            ' Assigning to the ByRef parameter before returning is what hands the server's
            ' Description back to the caller's variable.
            Description = CType(results(1),String)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' In the Begin form, Description is passed ByVal because nothing can be written back yet.
        ''' The updated value only becomes available through the ByRef parameter of
        ''' EndExecuteWelcomeReport.
        ''' </summary>
        Public Function BeginExecuteWelcomeReport(ByVal ReportID As String, ByVal Description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExecuteWelcomeReport", New Object() {ReportID, Description}, callback, asyncState)
        End Function

        Public Function EndExecuteWelcomeReport(ByVal asyncResult As System.IAsyncResult, ByRef Description As String) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result array from EndInvoke has the same layout as in the blocking form, so
            ' index 1 is again the returned Description.
            Description = CType(results(1),String)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' The Boolean is sent as the single wrapped argument. The IssueField array that comes back
        ''' has the same type that ExecuteCustomReport expects for QueryFields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetCustomReportQueryFields", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomReportQueryFields(ByVal UserDefinedFieldsOnly As Boolean) As IssueField()
            Dim results() As Object = Me.Invoke("GetCustomReportQueryFields", New Object() {UserDefinedFieldsOnly})
            Return CType(results(0),IssueField())
        End Function

        Public Function BeginGetCustomReportQueryFields(ByVal UserDefinedFieldsOnly As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCustomReportQueryFields", New Object() {UserDefinedFieldsOnly}, callback, asyncState)
        End Function

        Public Function EndGetCustomReportQueryFields(ByVal asyncResult As System.IAsyncResult) As IssueField()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),IssueField())
        End Function

        ''' <summary>
        ''' QueryFields is serialized as an array of IssueField elements, followed by Description.
        ''' Description is written back from index 1 just as in ExecuteWelcomeReport.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/ExecuteCustomReport", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteCustomReport(ByVal QueryFields() As IssueField, ByRef Description As String) As DataSet
            Dim results() As Object = Me.Invoke("ExecuteCustomReport", New Object() {QueryFields, Description})
            Description = CType(results(1),String)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' As with BeginExecuteWelcomeReport, Description is only passed in here.
        ''' EndExecuteCustomReport is where the caller receives the server's version.
        ''' </summary>
        Public Function BeginExecuteCustomReport(ByVal QueryFields() As IssueField, ByVal Description As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExecuteCustomReport", New Object() {QueryFields, Description}, callback, asyncState)
        End Function

        Public Function EndExecuteCustomReport(ByVal asyncResult As System.IAsyncResult, ByRef Description As String) As DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Description = CType(results(1),String)
            Return CType(results(0),DataSet)
        End Function

        ''' <summary>
        ''' Returns QuickReport objects whose ID field has the same Integer type that
        ''' ExecuteQuickReport takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetQuickReportsList", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQuickReportsList() As QuickReport()
            Dim results() As Object = Me.Invoke("GetQuickReportsList", New Object(-1) {})
            Return CType(results(0),QuickReport())
        End Function

        Public Function BeginGetQuickReportsList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetQuickReportsList", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetQuickReportsList(ByVal asyncResult As System.IAsyncResult) As QuickReport()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),QuickReport())
        End Function

        ''' <summary>
        ''' The format arrives as a String, which callers can use when reading the string forms of
        ''' dates such as BugTrackingIssue.SubmittedOn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetDateFormat", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDateFormat() As String
            Dim results() As Object = Me.Invoke("GetDateFormat", New Object(-1) {})
            Return CType(results(0),String)
        End Function

        Public Function BeginGetDateFormat(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDateFormat", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetDateFormat(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Like GetIssueAttachments, the string array can be Nothing when the reply has no entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.elementool.com/WebServices/BugTracking/GetAccountsList", RequestNamespace:="http://www.elementool.com/WebServices/BugTracking", ResponseNamespace:="http://www.elementool.com/WebServices/BugTracking", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccountsList() As String()
            Dim results() As Object = Me.Invoke("GetAccountsList", New Object(-1) {})
            Return CType(results(0),String())
        End Function

        Public Function BeginGetAccountsList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAccountsList", New Object(-1) {}, callback, asyncState)
        End Function

        Public Function EndGetAccountsList(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
    End Class

    ''' <summary>
    ''' A plain data class handled by XmlSerializer. Its public fields become child elements in this
    ''' namespace, in declaration order, so reordering or renaming fields changes the XML exchanged
    ''' with the service.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.elementool.com/WebServices/BugTracking")>  _
    Public Class BugTrackingIssue

        ''' <summary>
        ''' Serialized like every other field and sent back unchanged by SaveIssue. Nothing in this
        ''' proxy checks it before saving.
        ''' </summary>
        Public IsReadOnly As Boolean

        Public IssueNumber As Integer

        ''' <summary>
        ''' The submission time arrives both as this string and as SubmittedOnDateTime. The two are
        ''' deserialized independently, and no code here keeps them consistent.
        ''' </summary>
        Public SubmittedOn As String

        ''' <summary>
        ''' Date is a value type, so an omitted element leaves the default Date value instead of
        ''' Nothing.
        ''' </summary>
        Public SubmittedOnDateTime As Date

        ''' <summary>
        ''' The issue's actual content is carried as a list of IssueField entries rather than typed
        ''' properties. Each field's Value must be set inside this array before calling SaveIssue.
        ''' </summary>
        Public FieldsArray() As IssueField
    End Class

    ''' <summary>
    ''' Describes one issue or query field. The same type is used inside issues and as query input
    ''' to ExecuteCustomReport, so changes here affect both paths.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.elementool.com/WebServices/BugTracking")>  _
    Public Class IssueField

        ''' <summary>
        ''' A name that identifies the field in the exchanged XML, separate from the human-readable
        ''' Caption below.
        ''' </summary>
        Public SystemName As String

        ''' <summary>
        ''' Every field value is carried as a String whatever its kind. Any conversion to numbers or
        ''' dates is left to the caller.
        ''' </summary>
        Public Value As String

        Public Caption As String

        Public IsRequired As Boolean

        Public IsReadOnly As Boolean

        Public CanNotify As Boolean

        ''' <summary>
        ''' An optional list of strings; it stays Nothing when the element is absent from the reply.
        ''' </summary>
        Public ValueList() As String

        ''' <summary>
        ''' A nested reference object. It is Nothing when the reply carries no layout element, so
        ''' callers must check it before reading Position, FieldType or LinesNum.
        ''' </summary>
        Public Layout As FieldLayout

        ''' <summary>
        ''' A Boolean field that, like the others, is serialized into the request when the
        ''' containing issue is passed to SaveIssue.
        ''' </summary>
        Public SendNotification As Boolean
    End Class

    ''' <summary>
    ''' A nested layout record serialized under its IssueField. All three members are plain fields
    ''' without any checks.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.elementool.com/WebServices/BugTracking")>  _
    Public Class FieldLayout

        Public Position As String

        Public FieldType As String

        ''' <summary>
        ''' An Integer, so an absent element deserializes as 0.
        ''' </summary>
        Public LinesNum As Integer
    End Class

    ''' <summary>
    ''' A small record that lists one available report. Its ID is what ExecuteQuickReport takes, and
    ''' Name and Description are plain strings from the service.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.elementool.com/WebServices/BugTracking")>  _
    Public Class QuickReport

        Public ID As Integer

        Public Name As String

        Public Description As String
    End Class
End Namespace
