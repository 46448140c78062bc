' Holds plain data types that XmlSerializer maps to and from the XML messages of a web service's
' cart, transaction lookup and seller listing search operations, all in the one XML namespace set
' on each type. Each operation has an envelope class with four string settings, one Shared item
' and a repeated Request array. A matching response class pairs an OperationRequest with an array
' of result groups. Results nest downward: Cart holds CartItems and SavedForLaterItems,
' Transactions holds Transaction with its totals, shipments and packages, and SellerListings holds
' SellerListing. No type contains logic, since every property only reads or writes its backing
' field, so parsing, validation and call order are left to the serializer and its callers.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jp.co.amazon.webservices
    
    ''' <summary>
    ''' Envelope for reading a cart. AnonymousType:=true keeps the serializer from exposing it as a
    ''' named schema type, so it is matched only through the element that contains it, in the
    ''' namespace given here. There is no explicit constructor, and XmlSerializer relies on the
    ''' implicit public parameterless one. Adding a constructor with parameters therefore also
    ''' requires declaring a parameterless one, or serialization fails at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartGet
        
        ''' <summary>
        ''' All backing fields start as Nothing. A string property left at Nothing is omitted from
        ''' the output, while an empty string is still written as an empty element, so callers who
        ''' want an element suppressed must leave it Nothing rather than set it to an empty string.
        ''' </summary>
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Holds a single CartGetRequest, the same type as each entry of the Request array. Because
        ''' the serializer writes members in declaration order, it appears as one Shared element
        ''' before any Request element.
        ''' </summary>
        Private sharedField As CartGetRequest
        
        Private requestField() As CartGetRequest
        
        ''' <summary>
        ''' Properties without an XmlElement attribute serialize as child elements named after the
        ''' property, in the order declared in this class. Moving a property changes the element
        ''' order on the wire, which a receiver expecting a fixed sequence may reject.
        ''' </summary>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String rather than Boolean, so whatever text is set is written unchanged;
        ''' nothing here converts it or checks its value.
        ''' </summary>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the VB keyword Shared. The element name still comes out as
        ''' Shared, and the property is an ordinary instance member, not a static one.
        ''' </summary>
        Public Property [Shared]() As CartGetRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array flattens it, so an array of two items produces two sibling
        ''' Request elements with no wrapper. Nothing and an empty array both produce no Request
        ''' element, and reading that XML back yields Nothing. Code using this after a round trip
        ''' must therefore handle Nothing rather than expect a zero-length array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartGetRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response side of a cart read. The serializer fills OperationRequest and adds one Cart per
    ''' Cart element found. When no Cart element appears, Cart stays Nothing, so test it before
    ''' indexing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartGetResponse
        
        ''' <summary>
        ''' Filled from the OperationRequest element when present; otherwise it stays Nothing and
        ''' must be checked before its members are read.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like the request arrays: each Cart element becomes one entry in document
        ''' order, so index 0 is the first cart in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Cart state as returned by the cart operations. Identifiers, HMAC values and the purchase URL
    ''' are kept as plain strings exactly as read. Nothing here builds, encodes or checks them, so
    ''' code that reuses them should copy the stored text unchanged rather than rebuild it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Cart
        
        Private requestField As Request
        
        Private cartIdField As String
        
        ''' <summary>
        ''' HMAC and URLEncodedHMAC are separate fields with no link in code, so setting one leaves
        ''' the other untouched.
        ''' </summary>
        Private hMACField As String
        
        Private uRLEncodedHMACField As String
        
        ''' <summary>
        ''' Stored as String rather than Uri, so a malformed value passes through deserialization
        ''' without error and fails only where a caller parses it.
        ''' </summary>
        Private purchaseURLField As String
        
        ''' <summary>
        ''' Cart-level subtotal, held apart from the subtotals inside CartItems and
        ''' SavedForLaterItems. No code here sums item amounts or compares these three values.
        ''' </summary>
        Private subTotalField As Price
        
        ''' <summary>
        ''' CartItems and SavedForLaterItems are single wrapper objects, not arrays. If their
        ''' element is absent the field stays Nothing, so callers must test the wrapper before
        ''' reading the array inside it.
        ''' </summary>
        Private cartItemsField As CartItems
        
        Private savedForLaterItemsField As SavedForLaterItems
        
        Private similarProductsField() As SimilarProductsSimilarProduct
        
        ''' <summary>
        ''' Here Request is typed on the Request class, unlike the operation envelopes, whose
        ''' Request member is an array of operation-specific request items.
        ''' </summary>
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set
                Me.cartIdField = value
            End Set
        End Property
        
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set
                Me.hMACField = value
            End Set
        End Property
        
        Public Property URLEncodedHMAC() As String
            Get
                Return Me.uRLEncodedHMACField
            End Get
            Set
                Me.uRLEncodedHMACField = value
            End Set
        End Property
        
        Public Property PurchaseURL() As String
            Get
                Return Me.purchaseURLField
            End Get
            Set
                Me.purchaseURLField = value
            End Set
        End Property
        
        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        Public Property CartItems() As CartItems
            Get
                Return Me.cartItemsField
            End Get
            Set
                Me.cartItemsField = value
            End Set
        End Property
        
        Public Property SavedForLaterItems() As SavedForLaterItems
            Get
                Return Me.savedForLaterItemsField
            End Get
            Set
                Me.savedForLaterItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem produces a wrapper element named SimilarProducts with one SimilarProduct
        ''' child per entry. Nothing omits the wrapper entirely, while an empty array writes an
        ''' empty wrapper that reads back as a zero-length array. IsNullable:=false means a Nothing
        ''' entry inside the array is skipped rather than written with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=false)>  _
        Public Property SimilarProducts() As SimilarProductsSimilarProduct()
            Get
                Return Me.similarProductsField
            End Get
            Set
                Me.similarProductsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups a cart's active lines with a subtotal of their own. That Price is independent of each
    ''' CartItem's amounts and of Cart.SubTotal, and no code here recomputes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartItems
        
        Private subTotalField As Price
        
        Private cartItemField() As CartItem
        
        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated CartItem elements sit directly inside CartItems with no extra wrapper. SubTotal
        ''' is written before them because it is declared first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CartItem")>  _
        Public Property CartItem() As CartItem()
            Get
                Return Me.cartItemField
            End Get
            Set
                Me.cartItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as CartItems and reuses the CartItem type for its entries, so code that handles
    ''' cart lines can process saved items too. Only the element name tells the two lists apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SavedForLaterItems
        
        Private subTotalField As Price
        
        Private savedForLaterItemField() As CartItem
        
        Public Property SubTotal() As Price
            Get
                Return Me.subTotalField
            End Get
            Set
                Me.subTotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name SavedForLaterItem, not CartItem, identifies these entries in the XML.
        ''' If this attribute changed, the serializer would stop recognising them and the array
        ''' would stay Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SavedForLaterItem")>  _
        Public Property SavedForLaterItem() As CartItem()
            Get
                Return Me.savedForLaterItemField
            End Get
            Set
                Me.savedForLaterItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for adding to a cart, laid out like CartGet but typed on CartAddRequest for both
    ''' Shared and Request. Requests meant for one operation therefore cannot be placed in another
    ''' operation's envelope without a compile error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartAdd
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Holds one CartAddRequest, written before any Request element. When left Nothing, the
        ''' Shared element is omitted.
        ''' </summary>
        Private sharedField As CartAddRequest
        
        Private requestField() As CartAddRequest
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As CartAddRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each CartAddRequest entry becomes its own Request element, so an array of three yields
        ''' three siblings in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartAddRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same result shape as CartGetResponse. Any number of Cart elements in the reply are collected
    ''' into the Cart array in document order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartAddResponse
        
        Private operationRequestField As OperationRequest
        
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for creating a cart, with the same four strings, Shared item and flattened Request
    ''' array as the other cart envelopes, typed on CartCreateRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartCreate
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As CartCreateRequest
        
        ''' <summary>
        ''' The setter stores the array reference without copying it. Changes the caller makes to
        ''' that array after assignment are therefore still seen when the envelope is serialized.
        ''' </summary>
        Private requestField() As CartCreateRequest
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As CartCreateRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartCreateRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Result of creating a cart. The new cart's identifiers arrive inside Cart entries as strings,
    ''' and this class adds no check that at least one entry is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartCreateResponse
        
        Private operationRequestField As OperationRequest
        
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for changing cart contents, typed on CartModifyRequest. Its string settings are
    ''' written even when empty, and only Nothing suppresses them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartModify
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As CartModifyRequest
        
        Private requestField() As CartModifyRequest
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As CartModifyRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the element is not marked nullable, a Nothing entry in this array writes no
        ''' element. When the array has gaps, array positions do not map one-to-one to Request
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartModifyRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the other cart responses: OperationRequest first, then every Cart element
    ''' flattened into the Cart array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartModifyResponse
        
        Private operationRequestField As OperationRequest
        
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for emptying a cart, typed on CartClearRequest. Like the other envelopes, it
    ''' carries nothing beyond what callers set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartClear
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As CartClearRequest
        
        Private requestField() As CartClearRequest
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As CartClearRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CartClearRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the other cart responses. A caller checking whether the cart is now empty
    ''' must treat a Nothing CartItems wrapper and a Nothing CartItem array inside it as the same
    ''' case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CartClearResponse
        
        Private operationRequestField As OperationRequest
        
        Private cartField() As Cart
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
        Public Property Cart() As Cart()
            Get
                Return Me.cartField
            End Get
            Set
                Me.cartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for looking up transactions, with the cart envelopes' layout but typed on
    ''' TransactionLookupRequest for Shared and Request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class TransactionLookup
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As TransactionLookupRequest
        
        Private requestField() As TransactionLookupRequest
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As TransactionLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As TransactionLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs OperationRequest with an array of Transactions groups, one entry per Transactions
    ''' element in the reply, in document order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class TransactionLookupResponse
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Stays Nothing when the reply holds no Transactions element, which a caller must
        ''' distinguish from a group that is present but holds no Transaction entries.
        ''' </summary>
        Private transactionsField() As Transactions
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Transactions")>  _
        Public Property Transactions() As Transactions()
            Get
                Return Me.transactionsField
            End Get
            Set
                Me.transactionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A group of transaction results: a Request echo, two counters and the Transaction entries,
    ''' written in that declared order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Transactions
        
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private transactionField() As Transaction
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType nonNegativeInteger on a String property makes the serializer carry the number
        ''' as text without converting it to an integer. Callers must parse it, for example with
        ''' Integer.TryParse, and expect Nothing when the element is absent. TotalResults of 25 and
        ''' TotalPages of 3 stay as the strings 25 and 3, and nothing checks that the Transaction
        ''' array length relates to either.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of TotalResults; nothing here derives one from the other or keeps them
        ''' consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: each Transaction element directly inside Transactions becomes one entry, with
        ''' no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Transaction")>  _
        Public Property Transaction() As Transaction()
            Get
                Return Me.transactionField
            End Get
            Set
                Me.transactionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One transaction record. Every scalar, including both date forms and all identifiers, is a
    ''' String exactly as received. Comparing or sorting by date therefore means parsing
    ''' TransactionDate or TransactionDateEpoch first, and nothing keeps those two fields consistent
    ''' with each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Transaction
        
        Private transactionIdField As String
        
        Private sellerIdField As String
        
        Private conditionField As String
        
        Private transactionDateField As String
        
        Private transactionDateEpochField As String
        
        Private sellerNameField As String
        
        ''' <summary>
        ''' Paying and ordering customer identifiers are separate fields, and no code relates or
        ''' compares them.
        ''' </summary>
        Private payingCustomerIdField As String
        
        Private orderingCustomerIdField As String
        
        ''' <summary>
        ''' Single TransactionTotals object, left Nothing when the Totals element is absent.
        ''' </summary>
        Private totalsField As TransactionTotals
        
        Private transactionItemsField() As TransactionItem
        
        Private shipmentsField() As TransactionShipment
        
        Public Property TransactionId() As String
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
            End Set
        End Property
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property TransactionDate() As String
            Get
                Return Me.transactionDateField
            End Get
            Set
                Me.transactionDateField = value
            End Set
        End Property
        
        Public Property TransactionDateEpoch() As String
            Get
                Return Me.transactionDateEpochField
            End Get
            Set
                Me.transactionDateEpochField = value
            End Set
        End Property
        
        Public Property SellerName() As String
            Get
                Return Me.sellerNameField
            End Get
            Set
                Me.sellerNameField = value
            End Set
        End Property
        
        Public Property PayingCustomerId() As String
            Get
                Return Me.payingCustomerIdField
            End Get
            Set
                Me.payingCustomerIdField = value
            End Set
        End Property
        
        Public Property OrderingCustomerId() As String
            Get
                Return Me.orderingCustomerIdField
            End Get
            Set
                Me.orderingCustomerIdField = value
            End Set
        End Property
        
        Public Property Totals() As TransactionTotals
            Get
                Return Me.totalsField
            End Get
            Set
                Me.totalsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped array: a TransactionItems element containing TransactionItem children. It
        ''' follows the same Nothing-versus-empty rule as Cart.SimilarProducts, and Nothing entries
        ''' are skipped on output.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)>  _
        Public Property TransactionItems() As TransactionItem()
            Get
                Return Me.transactionItemsField
            End Get
            Set
                Me.transactionItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped array whose children are named Shipment, not TransactionShipment; the class name
        ''' plays no part in the XML element name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Shipment", IsNullable:=false)>  _
        Public Property Shipments() As TransactionShipment()
            Get
                Return Me.shipmentsField
            End Get
            Set
                Me.shipmentsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Five independent Price values. No code computes Total from the others: for a total of 120
    ''' with subtotal 100, tax 10 and shipping 10, the sum holds only if the received data says so.
    ''' Code that relies on that relation must check it itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class TransactionTotals
        
        Private totalField As Price
        
        Private subtotalField As Price
        
        Private taxField As Price
        
        Private shippingChargeField As Price
        
        ''' <summary>
        ''' Kept as received, like the other four values; nothing here adjusts Total or Subtotal
        ''' when it is set.
        ''' </summary>
        Private promotionField As Price
        
        Public Property Total() As Price
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        Public Property Subtotal() As Price
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        Public Property Tax() As Price
            Get
                Return Me.taxField
            End Get
            Set
                Me.taxField = value
            End Set
        End Property
        
        Public Property ShippingCharge() As Price
            Get
                Return Me.shippingChargeField
            End Get
            Set
                Me.shippingChargeField = value
            End Set
        End Property
        
        Public Property Promotion() As Price
            Get
                Return Me.promotionField
            End Get
            Set
                Me.promotionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One shipment within a transaction: condition and delivery method as text, the transaction
    ''' item ids it covers, and its packages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class TransactionShipment
        
        Private conditionField As String
        
        Private deliveryMethodField As String
        
        ''' <summary>
        ''' Declared as Object, so no element type is fixed for these entries at compile time.
        ''' </summary>
        Private shipmentItemsField() As Object
        
        Private packagesField() As TransactionShipmentPackage
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property DeliveryMethod() As String
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry appears as a TransactionItemId child of a ShipmentItems wrapper. Because the
        ''' array is typed Object, the serializer chooses each entry's runtime type from the XML
        ''' rather than from this declaration. Test entries with TypeOf before casting them.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItemId", IsNullable:=false)>  _
        Public Property ShipmentItems() As Object()
            Get
                Return Me.shipmentItemsField
            End Get
            Set
                Me.shipmentItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped as Packages with Package children. Nothing omits the wrapper, while an empty
        ''' array writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Package", IsNullable:=false)>  _
        Public Property Packages() As TransactionShipmentPackage()
            Get
                Return Me.packagesField
            End Get
            Set
                Me.packagesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Tracking number and carrier name for one package, both plain strings with no format
    ''' enforced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class TransactionShipmentPackage
        
        Private trackingNumberField As String
        
        Private carrierNameField As String
        
        Public Property TrackingNumber() As String
            Get
                Return Me.trackingNumberField
            End Get
            Set
                Me.trackingNumberField = value
            End Set
        End Property
        
        Public Property CarrierName() As String
            Get
                Return Me.carrierNameField
            End Get
            Set
                Me.carrierNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Envelope for a seller listing search, with the same layout as the cart and transaction
    ''' envelopes, typed on SellerListingSearchRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerListingSearch
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        Private sharedField As SellerListingSearchRequest
        
        Private requestField() As SellerListingSearchRequest
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
            End Set
        End Property
        
        Public Property [Shared]() As SellerListingSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerListingSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs OperationRequest with one SellerListings group per SellerListings element in the
    ''' reply. It stays Nothing if no such element appears.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerListingSearchResponse
        
        Private operationRequestField As OperationRequest
        
        Private sellerListingsField() As SellerListings
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("SellerListings")>  _
        Public Property SellerListings() As SellerListings()
            Get
                Return Me.sellerListingsField
            End Get
            Set
                Me.sellerListingsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same grouping pattern as Transactions: a Request echo, text-valued TotalResults and
    ''' TotalPages, then flattened SellerListing entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerListings
        
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private sellerListingField() As SellerListing
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Counts stay strings here as in Transactions. A TotalResults of 0 comes back as the text
        ''' 0 while SellerListing remains Nothing, so test the array, not the count, before
        ''' indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each SellerListing element becomes one array entry in document order; absent elements
        ''' leave the array Nothing rather than empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SellerListing")>  _
        Public Property SellerListing() As SellerListing()
            Get
                Return Me.sellerListingField
            End Get
            Set
                Me.sellerListingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One listing. All fields except Price and Seller are Strings, including Quantity,
    ''' QuantityAllocated, StartDate and EndDate, so arithmetic or date comparison needs explicit
    ''' parsing. No code checks that QuantityAllocated stays within Quantity or that EndDate follows
    ''' StartDate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerListing
        
        Private exchangeIdField As String
        
        Private listingIdField As String
        
        Private aSINField As String
        
        Private titleField As String
        
        Private priceField As Price
        
        Private startDateField As String
        
        Private endDateField As String
        
        Private statusField As String
        
        Private quantityField As String
        
        Private quantityAllocatedField As String
        
        ''' <summary>
        ''' Condition, SubCondition and ConditionNote are three free-text fields; nothing here
        ''' restricts them to a fixed set of values or links one to another.
        ''' </summary>
        Private conditionField As String
        
        Private subConditionField As String
        
        Private conditionNoteField As String
        
        Private availabilityField As String
        
        Private featuredCategoryField As String
        
        ''' <summary>
        ''' Seller object, left Nothing when the Seller element is absent, so check it before
        ''' reading its members.
        ''' </summary>
        Private sellerField As Seller
        
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
            End Set
        End Property
        
        Public Property ListingId() As String
            Get
                Return Me.listingIdField
            End Get
            Set
                Me.listingIdField = value
            End Set
        End Property
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        Public Property StartDate() As String
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        Public Property EndDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        Public Property QuantityAllocated() As String
            Get
                Return Me.quantityAllocatedField
            End Get
            Set
                Me.quantityAllocatedField = value
            End Set
        End Property
        
        Public Property Condition() As String
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property
        
        Public Property SubCondition() As String
            Get
                Return Me.subConditionField
            End Get
            Set
                Me.subConditionField = value
            End Set
        End Property
        
        Public Property ConditionNote() As String
            Get
                Return Me.conditionNoteField
            End Get
            Set
                Me.conditionNoteField = value
            End Set
        End Property
        
        Public Property Availability() As String
            Get
                Return Me.availabilityField
            End Get
            Set
                Me.availabilityField = value
            End Set
        End Property
        
        Public Property FeaturedCategory() As String
            Get
                Return Me.featuredCategoryField
            End Get
            Set
                Me.featuredCategoryField = value
            End Set
        End Property
        
        Public Property Seller() As Seller
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
    End Class
    
End Namespace
