Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jp.co.amazon.webservices
    
    ''' <summary>
    ''' The proxy of the service's SOAP binding, with the operations that the program calls. Each
    ''' call posts one document-literal SOAP message to Url and reads the reply into the response
    ''' classes of this namespace. Requests go through the system's proxy, when one is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AWSECommerceServiceBinding", [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class AWSECommerceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Every instance starts on the .co.jp SOAP endpoint over http; setting Url on an
            ' instance before a call sends it elsewhere.
            Me.Url = "http://soap.amazon.co.jp/onca/soap?Service=AWSECommerceService"
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soap.amazon.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ItemSearch(<System.Xml.Serialization.XmlElementAttribute("ItemSearch", [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")> ByVal ItemSearch1 As ItemSearch) As <System.Xml.Serialization.XmlElementAttribute("ItemSearchResponse", [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")> ItemSearchResponse
            ' Invoke serializes ItemSearch1 as the SOAP body's only element and posts it with the
            ' SOAPAction given in the method attribute. It blocks until the reply is read and
            ' throws SoapException when the service answers with a fault.
            Dim results() As Object = Me.Invoke("ItemSearch", New Object() {ItemSearch1})
            ' results(0) is the deserialized body element of the reply; with Option Strict Off
            ' this CType is checked only at run time.
            Return CType(results(0),ItemSearchResponse)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soap.amazon.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ItemLookup(<System.Xml.Serialization.XmlElementAttribute("ItemLookup", [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")> ByVal ItemLookup1 As ItemLookup) As <System.Xml.Serialization.XmlElementAttribute("ItemLookupResponse", [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")> ItemLookupResponse
            ' Same path as ItemSearch: the request goes in as the ItemLookup body element, and the
            ' reply is read as ItemLookupResponse.
            Dim results() As Object = Me.Invoke("ItemLookup", New Object() {ItemLookup1})
            ' Network failures and timeouts reach the caller as WebException from Invoke; nothing
            ' in this proxy catches them.
            Return CType(results(0),ItemLookupResponse)
        End Function
    End Class
End Namespace
