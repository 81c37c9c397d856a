' Part of the replacement server (a stand-in for the trackers' servers): minimal SOAP 1.1 envelope
' helpers. Requests are read with XmlDocument, matching elements by local name and following
' href="#id" references to their multiRef elements (rpc/encoded). Replies are written as text.

Imports System.Security

Public Module basSoap

    Public Const NS_SOAP As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Public Const NS_SOAPENC As String = "http://schemas.xmlsoap.org/soap/encoding/"
    Public Const NS_XSI As String = "http://www.w3.org/2001/XMLSchema-instance"
    Public Const NS_XSD As String = "http://www.w3.org/2001/XMLSchema"

    Public Function LoadEnvelope(ByVal objRequest As clsRequest) As XmlDocument
        Dim objDocument As New XmlDocument
        objDocument.PreserveWhitespace = True
        objDocument.LoadXml(objRequest.BodyText)
        Return objDocument
    End Function

    ''' <summary>
    ''' The operation element: the first element in the Body (multiRefs follow it).
    ''' </summary>
    Public Function GetOperation(ByVal objDocument As XmlDocument) As XmlElement
        For Each objNode As XmlNode In Body(objDocument).ChildNodes
            If TypeOf objNode Is XmlElement Then Return objNode
        Next
        Return Nothing
    End Function

    Public Function Body(ByVal objDocument As XmlDocument) As XmlElement
        Return objDocument.DocumentElement.ChildNodes.OfType(Of XmlElement).First(Function(e) e.LocalName = "Body")
    End Function

    ''' <summary>
    ''' A header element by local name, or Nothing.
    ''' </summary>
    Public Function GetHeader(ByVal objDocument As XmlDocument, ByVal strLocalName As String) As XmlElement
        Dim objHeader As XmlElement = objDocument.DocumentElement.ChildNodes.OfType(Of XmlElement).FirstOrDefault(Function(e) e.LocalName = "Header")
        If objHeader Is Nothing Then Return Nothing
        Return objHeader.ChildNodes.OfType(Of XmlElement).FirstOrDefault(Function(e) e.LocalName = strLocalName)
    End Function

    ''' <summary>
    ''' Follows href="#id" to the element with that id; other elements come back as they are.
    ''' </summary>
    Public Function Resolve(ByVal objElement As XmlElement) As XmlElement
        If objElement Is Nothing Then Return Nothing
        Dim strHref As String = objElement.GetAttribute("href")
        If strHref.StartsWith("#") Then
            Dim strID As String = strHref.Substring(1)
            For Each objCandidate As XmlElement In objElement.OwnerDocument.GetElementsByTagName("*")
                If objCandidate.GetAttribute("id") = strID Then Return objCandidate
            Next
        End If
        Return objElement
    End Function

    ''' <summary>
    ''' The (resolved) child element with this local name, or Nothing.
    ''' </summary>
    Public Function Child(ByVal objElement As XmlElement, ByVal strLocalName As String) As XmlElement
        If objElement Is Nothing Then Return Nothing
        Return Resolve(objElement.ChildNodes.OfType(Of XmlElement).FirstOrDefault(Function(e) e.LocalName = strLocalName))
    End Function

    ''' <summary>
    ''' The text of a child element, Nothing when it is missing or xsi:nil.
    ''' </summary>
    Public Function ChildText(ByVal objElement As XmlElement, ByVal strLocalName As String) As String
        Dim objChild As XmlElement = Child(objElement, strLocalName)
        If objChild Is Nothing OrElse objChild.GetAttribute("nil", NS_XSI) = "true" Then Return Nothing
        Return objChild.InnerText
    End Function

    Public Function ChildInt(ByVal objElement As XmlElement, ByVal strLocalName As String) As Integer
        Dim strText As String = ChildText(objElement, strLocalName)
        If String.IsNullOrEmpty(strText) Then Return 0
        Return CInt(strText.Trim)
    End Function

    Public Function ChildBytes(ByVal objElement As XmlElement, ByVal strLocalName As String) As Byte()
        Dim strText As String = ChildText(objElement, strLocalName)
        If strText Is Nothing Then Return New Byte() {}
        Return Convert.FromBase64String(strText.Trim)
    End Function

    ''' <summary>
    ''' The (resolved) items of an array element.
    ''' </summary>
    Public Function Items(ByVal objArray As XmlElement) As List(Of XmlElement)
        Dim objItems As New List(Of XmlElement)
        If objArray Is Nothing Then Return objItems
        For Each objItem As XmlElement In objArray.ChildNodes.OfType(Of XmlElement)
            objItems.Add(Resolve(objItem))
        Next
        Return objItems
    End Function

    ''' <summary>
    ''' Escapes text for element content and attribute values.
    ''' </summary>
    Public Function X(ByVal strText As String) As String
        If strText Is Nothing Then Return ""
        Return SecurityElement.Escape(strText)
    End Function

    ''' <summary>
    ''' Wraps the body content in a SOAP 1.1 envelope (xsi, xsd and soapenc declared).
    ''' </summary>
    Public Function Envelope(ByVal strBodyContent As String, Optional ByVal blnEncoded As Boolean = False) As clsResponse
        Dim strEnvelope As String = "<?xml version=""1.0"" encoding=""utf-8""?>" &
            "<soap:Envelope xmlns:soap=""" & NS_SOAP & """ xmlns:xsi=""" & NS_XSI & """ xmlns:xsd=""" & NS_XSD & """ xmlns:soapenc=""" & NS_SOAPENC & """>" &
            "<soap:Body" & If(blnEncoded, " soap:encodingStyle=""" & NS_SOAPENC & """", "") & ">" & strBodyContent & "</soap:Body></soap:Envelope>"
        Return New clsResponse(200, "text/xml; charset=utf-8", strEnvelope)
    End Function

    ''' <summary>
    ''' A document/literal wrapped reply: &lt;OpResponse xmlns=ns&gt;content&lt;/OpResponse&gt;.
    ''' </summary>
    Public Function LiteralResponse(ByVal strNamespace As String, ByVal strOperation As String, ByVal strContent As String) As clsResponse
        Return Envelope("<" & strOperation & "Response xmlns=""" & strNamespace & """>" & strContent & "</" & strOperation & "Response>")
    End Function

    ''' <summary>
    ''' An rpc/encoded reply: &lt;ns:OpResponse&gt;content&lt;/ns:OpResponse&gt;, where the
    ''' content may use the prefix ns for the response namespace and tns for the types' namespace.
    ''' </summary>
    Public Function EncodedResponse(ByVal strNamespace As String, ByVal strTypesNamespace As String, ByVal strOperation As String, ByVal strContent As String) As clsResponse
        Return Envelope("<ns:" & strOperation & "Response xmlns:ns=""" & strNamespace & """ xmlns:tns=""" & strTypesNamespace & """>" & strContent & "</ns:" & strOperation & "Response>", True)
    End Function

    ''' <summary>
    ''' A SOAP fault (status 500). Without a detail element a .NET client reads it as a header
    ''' fault (SoapHeaderException), as the trackers' login faults are read.
    ''' </summary>
    Public Function Fault(ByVal strMessage As String, Optional ByVal blnDetail As Boolean = True, Optional ByVal strCode As String = "soap:Server") As clsResponse
        Dim objResponse As clsResponse = Envelope("<soap:Fault><faultcode>" & strCode & "</faultcode><faultstring>" & X(strMessage) & "</faultstring>" &
            If(blnDetail, "<detail />", "") & "</soap:Fault>")
        objResponse.Status = 500
        Return objResponse
    End Function

    ''' <summary>
    ''' A DataSet as an .asmx writes it inside a result element: its schema, then a diffgram.
    ''' </summary>
    Public Function DataSetXml(ByVal objDataSet As DataSet) As String
        Dim objSettings As New XmlWriterSettings With {.OmitXmlDeclaration = True}
        Dim objSchema As New StringWriter
        Using objWriter As XmlWriter = XmlWriter.Create(objSchema, objSettings)
            objDataSet.WriteXmlSchema(objWriter)
        End Using
        Dim objData As New StringWriter
        Using objWriter As XmlWriter = XmlWriter.Create(objData, objSettings)
            objDataSet.WriteXml(objWriter, XmlWriteMode.DiffGram)
        End Using
        Dim strData As String = objData.ToString
        If objDataSet.Namespace = "" Then
            ' Inside the reply the data would take the wrapper's default namespace, so it is set
            ' back to none, as an .asmx writes it.
            Dim strRoot As String = "<" & objDataSet.DataSetName & ">"
            Dim intRoot As Integer = strData.IndexOf(strRoot)
            If intRoot >= 0 Then strData = strData.Substring(0, intRoot) & "<" & objDataSet.DataSetName & " xmlns="""">" & strData.Substring(intRoot + strRoot.Length)
        End If
        Return objSchema.ToString & strData
    End Function

End Module
