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
    ''' The request part of ItemLookup: which items, named how, and which response groups.
    ''' IdType has no Specified flag, so it is always written; ASIN is its zero value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ItemLookupRequest
        
        ''' <summary>
        ''' Being a value type, this field never holds Nothing. A request built without setting
        ''' IdType always sends the zero member, so lookups by any other kind of id depend on the
        ''' caller assigning it.
        ''' </summary>
        Private idTypeField As ItemLookupRequestIdType
        
        ''' <summary>
        ''' Each string in this array becomes one ItemId element. Nothing or an empty array sends no
        ''' ItemId at all, and nothing here checks how many ids are given.
        ''' </summary>
        Private itemIdField As String()
        
        ''' <summary>
        ''' Response groups for a lookup; as with ItemId, Nothing leaves the element out of the
        ''' request.
        ''' </summary>
        Private responseGroupField As String()
        
        '''<remarks/>
        Public Property IdType() As ItemLookupRequestIdType
            Get
                ' Returns the stored member as is; XmlSerializer, not this getter, maps members to
                ' their XML text by name.
                Return Me.idTypeField
            End Get
            Set
                ' There is no range check. An integer cast to this enum that matches no member is
                ' stored, and XmlSerializer then throws InvalidOperationException while writing
                ' the request.
                Me.idTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array property makes the entries repeat flat under the request. Without
        ''' it, XmlSerializer would nest them inside one ItemId wrapper with string children, which
        ''' changes the message shape.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ItemId")>  _
        Public Property ItemId() As String()
            Get
                ' Returns the stored array itself, not a copy, so a caller that edits the returned
                ' array changes the request.
                Return Me.itemIdField
            End Get
            Set
                ' Stores the caller's array reference, so changes made to that array before Invoke
                ' runs are what gets serialized.
                Me.itemIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flat layout as ItemId: the one-element array {"Small"} that ItemList builds is
        ''' written as a single ResponseGroup element holding Small.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                ' Shares the array reference, as with ItemId. There is no de-duplication, so a
                ' group listed twice is sent twice.
                Return Me.responseGroupField
            End Get
            Set
                ' Plain assignment with no check on the group names; an unknown name reaches the
                ' service unchanged.
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The request part of ItemSearch: the words to look for, in which search index.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ItemSearchRequest
        
        ''' <summary>
        ''' Search words as one string. XmlSerializer leaves the Keywords element out when this is
        ''' Nothing, but writes an empty element for an empty string.
        ''' </summary>
        Private keywordsField As String
        
        ''' <summary>
        ''' Separate from ItemLookupRequest's field of the same name; ItemList fills it with a
        ''' one-element array.
        ''' </summary>
        Private responseGroupField As String()
        
        ''' <summary>
        ''' A free string rather than an enum, so a mistyped index name is not caught locally and is
        ''' sent as typed; ItemList uses Blended.
        ''' </summary>
        Private searchIndexField As String
        
        '''<remarks/>
        Public Property Keywords() As String
            Get
                ' Returns the text as stored, with no trimming; ItemList assigns TextBox1.Text
                ' untrimmed, so its spaces travel too.
                Return Me.keywordsField
            End Get
            Set
                ' No length or emptiness check happens here, so an empty search still produces a
                ' request.
                Me.keywordsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized flat like the other ResponseGroup arrays; the order in the array is the order
        ''' of the elements in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                ' Returns the same array instance that was assigned.
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SearchIndex() As String
            Get
                ' Returns the index name exactly as set, with its casing unchanged.
                Return Me.searchIndexField
            End Get
            Set
                ' Stored without validation, as with Keywords.
                Me.searchIndexField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ItemAttributes
        
        ''' <summary>
        ''' Holds the Title text of the reply. When the reply has no Title element this stays
        ''' Nothing, which ItemList adds to the grid as an empty cell.
        ''' </summary>
        Private titleField As String
        
        '''<remarks/>
        Public Property Title() As String
            Get
                ' Read by ItemList for the grid's second column.
                Return Me.titleField
            End Get
            Set
                ' Written by XmlSerializer while it reads a reply.
                Me.titleField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class OperationRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Request
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class HelpResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ErrorsError
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class BrowseNode
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class TracksDiscTrack
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class SellerLocation
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class TransactionItem
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Price
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class DecimalWithUnits
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Address
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ListSearchRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ListLookupRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class CustomerContentSearchRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class BrowseNodeLookupRequest
    End Class
    
    ''' <summary>
    ''' These enums carry no XmlEnum attributes, so each member name is the exact text written and
    ''' read in XML. Renaming a member changes the wire value, and a reply holding a name not listed
    ''' makes deserialization throw. Intersection is the zero member here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum SimilarityLookupRequestSimilarityType
        
        '''<remarks/>
        Intersection
        
        '''<remarks/>
        Random
    End Enum
    
    ''' <summary>
    ''' ShipTo is the zero member, which any unassigned field of this type holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum SellerListingSearchRequestShipOption
        
        '''<remarks/>
        ShipTo
        
        '''<remarks/>
        ShipFrom
    End Enum
    
    ''' <summary>
    ''' Open is the zero member; the text Open or Closed is what appears in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum SellerListingSearchRequestOfferStatus
        
        '''<remarks/>
        Open
        
        '''<remarks/>
        Closed
    End Enum
    
    ''' <summary>
    ''' Exchange is the zero member, so it is the value an unset field of this type sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum SellerListingLookupRequestIdType
        
        '''<remarks/>
        Exchange
        
        '''<remarks/>
        Listing
    End Enum
    
    ''' <summary>
    ''' Operation is the zero member. The member ResponseGroup here is unrelated to the
    ''' ResponseGroup array properties above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum HelpRequestHelpType
        
        '''<remarks/>
        Operation
        
        '''<remarks/>
        ResponseGroup
    End Enum
End Namespace
