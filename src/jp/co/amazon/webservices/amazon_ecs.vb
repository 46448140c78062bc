' Defines the XML shapes for seller-listing lookups and for batched multi-operation calls. It also
' holds the completion arguments that asynchronous calls hand back, and several enumerations of
' fixed XML text. Request objects are filled in by the caller and written out by XmlSerializer:
' each public property becomes an element under the service namespace, and members left as Nothing
' are omitted. Replies are read back into the mirror-image response classes. MultiOperation
' carries at most one request object of each kind and MultiOperationResponse carries the matching
' replies, so one round trip can hold several operations. Each CompletedEventArgs class keeps the
' raw results array of an asynchronous call and exposes its first element, typed, only after
' rethrowing any stored error or cancellation.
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
    ''' Request envelope for a seller-listing lookup. The four string members appear once per
    ''' message, Shared holds one request object, and Request holds any number of further requests
    ''' of the same type. AnonymousType tells XmlSerializer the class has no named schema type of
    ''' its own. DebuggerStepThrough makes the debugger step over these accessors, which only store
    ''' and return fields and do no checking.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerListingLookup
        Inherits Object
        
        ''' <summary>
        ''' Strings are sent exactly as assigned; when left as Nothing, XmlSerializer writes no
        ''' SubscriptionId element at all.
        ''' </summary>
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' Validate is a String, not a Boolean, so any text assigned is serialized verbatim;
        ''' nothing in this class limits it to particular words.
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' XMLEscaping follows the same free-text rule as Validate.
        ''' </summary>
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Same type as each Request item. The object is stored by reference, so edits made to it
        ''' after assignment still show up when the lookup is serialized.
        ''' </summary>
        Private sharedField As SellerListingLookupRequest
        
        ''' <summary>
        ''' Backing array for Request; Nothing until a caller or the deserializer assigns one.
        ''' </summary>
        Private requestField() As SellerListingLookupRequest
        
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
        
        ''' <summary>
        ''' Square brackets let the VB keyword Shared serve as a property name; XmlSerializer still
        ''' names the element Shared.
        ''' </summary>
        Public Property [Shared]() As SellerListingLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array property writes each item as a sibling Request element
        ''' with no wrapping list element, so an array of two requests yields two adjacent Request
        ''' elements. The getter returns the stored array itself, so changing an element of it
        ''' changes what gets serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerListingLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply shape that XmlSerializer fills when reading a seller-listing lookup response; each
    ''' property maps to a child element of the same name under the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerListingLookupResponse
        Inherits Object
        
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Each SellerListings element found at this level becomes one array entry, in document
        ''' order, because the property is marked as a flat element list.
        ''' </summary>
        Private sellerListingsField() As SellerListings
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter is what lets XmlSerializer assign the array it builds while reading; the
        ''' array is stored without copying.
        ''' </summary>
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
    ''' Batch request with one optional slot per operation. Only slots holding an object are
    ''' written, so setting just ItemSearch and CartGet yields a message with exactly those two
    ''' child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class MultiOperation
        Inherits Object
        
        ''' <summary>
        ''' Each slot holds a single object, not an array, so the batch carries at most one request
        ''' object per operation kind; repetition has to live inside that object, as with
        ''' SellerListingLookup's Request array.
        ''' </summary>
        Private helpField As Help
        
        Private itemSearchField As ItemSearch
        
        Private itemLookupField As ItemLookup
        
        Private listSearchField As ListSearch
        
        Private listLookupField As ListLookup
        
        Private customerContentSearchField As CustomerContentSearch
        
        Private customerContentLookupField As CustomerContentLookup
        
        Private similarityLookupField As SimilarityLookup
        
        Private sellerLookupField As SellerLookup
        
        Private cartGetField As CartGet
        
        Private cartAddField As CartAdd
        
        Private cartCreateField As CartCreate
        
        Private cartModifyField As CartModify
        
        Private cartClearField As CartClear
        
        Private transactionLookupField As TransactionLookup
        
        Private sellerListingSearchField As SellerListingSearch
        
        Private sellerListingLookupField As SellerListingLookup
        
        Private browseNodeLookupField As BrowseNodeLookup
        
        ''' <summary>
        ''' None of these properties carries an XmlElementAttribute, so each element takes its
        ''' property's name, for example Help.
        ''' </summary>
        Public Property Help() As Help
            Get
                Return Me.helpField
            End Get
            Set
                Me.helpField = value
            End Set
        End Property
        
        Public Property ItemSearch() As ItemSearch
            Get
                Return Me.itemSearchField
            End Get
            Set
                Me.itemSearchField = value
            End Set
        End Property
        
        Public Property ItemLookup() As ItemLookup
            Get
                Return Me.itemLookupField
            End Get
            Set
                Me.itemLookupField = value
            End Set
        End Property
        
        Public Property ListSearch() As ListSearch
            Get
                Return Me.listSearchField
            End Get
            Set
                Me.listSearchField = value
            End Set
        End Property
        
        Public Property ListLookup() As ListLookup
            Get
                Return Me.listLookupField
            End Get
            Set
                Me.listLookupField = value
            End Set
        End Property
        
        Public Property CustomerContentSearch() As CustomerContentSearch
            Get
                Return Me.customerContentSearchField
            End Get
            Set
                Me.customerContentSearchField = value
            End Set
        End Property
        
        Public Property CustomerContentLookup() As CustomerContentLookup
            Get
                Return Me.customerContentLookupField
            End Get
            Set
                Me.customerContentLookupField = value
            End Set
        End Property
        
        Public Property SimilarityLookup() As SimilarityLookup
            Get
                Return Me.similarityLookupField
            End Get
            Set
                Me.similarityLookupField = value
            End Set
        End Property
        
        Public Property SellerLookup() As SellerLookup
            Get
                Return Me.sellerLookupField
            End Get
            Set
                Me.sellerLookupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cart slots are independent of one another; nothing here orders, checks or excludes
        ''' them, so several cart operations can be set in the same batch.
        ''' </summary>
        Public Property CartGet() As CartGet
            Get
                Return Me.cartGetField
            End Get
            Set
                Me.cartGetField = value
            End Set
        End Property
        
        Public Property CartAdd() As CartAdd
            Get
                Return Me.cartAddField
            End Get
            Set
                Me.cartAddField = value
            End Set
        End Property
        
        Public Property CartCreate() As CartCreate
            Get
                Return Me.cartCreateField
            End Get
            Set
                Me.cartCreateField = value
            End Set
        End Property
        
        Public Property CartModify() As CartModify
            Get
                Return Me.cartModifyField
            End Get
            Set
                Me.cartModifyField = value
            End Set
        End Property
        
        Public Property CartClear() As CartClear
            Get
                Return Me.cartClearField
            End Get
            Set
                Me.cartClearField = value
            End Set
        End Property
        
        Public Property TransactionLookup() As TransactionLookup
            Get
                Return Me.transactionLookupField
            End Get
            Set
                Me.transactionLookupField = value
            End Set
        End Property
        
        Public Property SellerListingSearch() As SellerListingSearch
            Get
                Return Me.sellerListingSearchField
            End Get
            Set
                Me.sellerListingSearchField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Takes the SellerListingLookup class defined above, so a lookup with its Shared and
        ''' Request members can travel inside the batch.
        ''' </summary>
        Public Property SellerListingLookup() As SellerListingLookup
            Get
                Return Me.sellerListingLookupField
            End Get
            Set
                Me.sellerListingLookupField = value
            End Set
        End Property
        
        Public Property BrowseNodeLookup() As BrowseNodeLookup
            Get
                Return Me.browseNodeLookupField
            End Get
            Set
                Me.browseNodeLookupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply counterpart of MultiOperation. Slots for operations absent from the reply are never
    ''' assigned and stay Nothing, so each one must be tested before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class MultiOperationResponse
        Inherits Object
        
        ''' <summary>
        ''' OperationRequest sits at batch level here, just as it does in
        ''' SellerListingLookupResponse.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private helpResponseField As HelpResponse
        
        Private itemSearchResponseField As ItemSearchResponse
        
        Private itemLookupResponseField As ItemLookupResponse
        
        Private listSearchResponseField As ListSearchResponse
        
        Private listLookupResponseField As ListLookupResponse
        
        Private customerContentSearchResponseField As CustomerContentSearchResponse
        
        Private customerContentLookupResponseField As CustomerContentLookupResponse
        
        Private similarityLookupResponseField As SimilarityLookupResponse
        
        Private sellerLookupResponseField As SellerLookupResponse
        
        Private cartGetResponseField As CartGetResponse
        
        Private cartAddResponseField As CartAddResponse
        
        Private cartCreateResponseField As CartCreateResponse
        
        Private cartModifyResponseField As CartModifyResponse
        
        Private cartClearResponseField As CartClearResponse
        
        Private transactionLookupResponseField As TransactionLookupResponse
        
        Private sellerListingSearchResponseField As SellerListingSearchResponse
        
        Private sellerListingLookupResponseField As SellerListingLookupResponse
        
        Private browseNodeLookupResponseField As BrowseNodeLookupResponse
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        Public Property HelpResponse() As HelpResponse
            Get
                Return Me.helpResponseField
            End Get
            Set
                Me.helpResponseField = value
            End Set
        End Property
        
        Public Property ItemSearchResponse() As ItemSearchResponse
            Get
                Return Me.itemSearchResponseField
            End Get
            Set
                Me.itemSearchResponseField = value
            End Set
        End Property
        
        Public Property ItemLookupResponse() As ItemLookupResponse
            Get
                Return Me.itemLookupResponseField
            End Get
            Set
                Me.itemLookupResponseField = value
            End Set
        End Property
        
        Public Property ListSearchResponse() As ListSearchResponse
            Get
                Return Me.listSearchResponseField
            End Get
            Set
                Me.listSearchResponseField = value
            End Set
        End Property
        
        Public Property ListLookupResponse() As ListLookupResponse
            Get
                Return Me.listLookupResponseField
            End Get
            Set
                Me.listLookupResponseField = value
            End Set
        End Property
        
        Public Property CustomerContentSearchResponse() As CustomerContentSearchResponse
            Get
                Return Me.customerContentSearchResponseField
            End Get
            Set
                Me.customerContentSearchResponseField = value
            End Set
        End Property
        
        Public Property CustomerContentLookupResponse() As CustomerContentLookupResponse
            Get
                Return Me.customerContentLookupResponseField
            End Get
            Set
                Me.customerContentLookupResponseField = value
            End Set
        End Property
        
        Public Property SimilarityLookupResponse() As SimilarityLookupResponse
            Get
                Return Me.similarityLookupResponseField
            End Get
            Set
                Me.similarityLookupResponseField = value
            End Set
        End Property
        
        Public Property SellerLookupResponse() As SellerLookupResponse
            Get
                Return Me.sellerLookupResponseField
            End Get
            Set
                Me.sellerLookupResponseField = value
            End Set
        End Property
        
        Public Property CartGetResponse() As CartGetResponse
            Get
                Return Me.cartGetResponseField
            End Get
            Set
                Me.cartGetResponseField = value
            End Set
        End Property
        
        Public Property CartAddResponse() As CartAddResponse
            Get
                Return Me.cartAddResponseField
            End Get
            Set
                Me.cartAddResponseField = value
            End Set
        End Property
        
        Public Property CartCreateResponse() As CartCreateResponse
            Get
                Return Me.cartCreateResponseField
            End Get
            Set
                Me.cartCreateResponseField = value
            End Set
        End Property
        
        Public Property CartModifyResponse() As CartModifyResponse
            Get
                Return Me.cartModifyResponseField
            End Get
            Set
                Me.cartModifyResponseField = value
            End Set
        End Property
        
        Public Property CartClearResponse() As CartClearResponse
            Get
                Return Me.cartClearResponseField
            End Get
            Set
                Me.cartClearResponseField = value
            End Set
        End Property
        
        Public Property TransactionLookupResponse() As TransactionLookupResponse
            Get
                Return Me.transactionLookupResponseField
            End Get
            Set
                Me.transactionLookupResponseField = value
            End Set
        End Property
        
        Public Property SellerListingSearchResponse() As SellerListingSearchResponse
            Get
                Return Me.sellerListingSearchResponseField
            End Get
            Set
                Me.sellerListingSearchResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the SellerListingLookupResponse class above; its SellerListings array is reached
        ''' through this property.
        ''' </summary>
        Public Property SellerListingLookupResponse() As SellerListingLookupResponse
            Get
                Return Me.sellerListingLookupResponseField
            End Get
            Set
                Me.sellerListingLookupResponseField = value
            End Set
        End Property
        
        Public Property BrowseNodeLookupResponse() As BrowseNodeLookupResponse
            Get
                Return Me.browseNodeLookupResponseField
            End Get
            Set
                Me.browseNodeLookupResponseField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for an asynchronous Help call. The base class keeps the error, the
    ''' cancellation flag and the user state, and this class adds only the typed result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results array from the finished call; only its first element is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. The results array
        ''' is kept by reference, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As HelpResponse
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException when the call was
                ' cancelled, and TargetInvocationException wrapping Error when it failed. In
                ' either case the array is never reached.
                Me.RaiseExceptionIfNecessary
                ' CType returns Nothing for a Nothing element and throws InvalidCastException for
                ' any other type. An empty array throws IndexOutOfRangeException, and a Nothing
                ' array throws NullReferenceException.
                Return CType(Me.results(0),HelpResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ItemSearch; same pattern as HelpCompletedEventArgs, with Result
    ''' cast to ItemSearchResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ItemSearchResponse
            Get
                ' Runs before indexing, so a failed or cancelled search surfaces its exception
                ' instead of returning an unset result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ItemSearchResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ItemLookup; the first results entry must be an ItemLookupResponse
    ''' or Nothing, or the cast throws.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ItemLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ItemLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ItemLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for BrowseNodeLookup, whose Result yields a BrowseNodeLookupResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BrowseNodeLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BrowseNodeLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BrowseNodeLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ListSearch; Result casts the first results entry to
    ''' ListSearchResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListSearchResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for ListLookup; reading Result on a cancelled call throws rather than
    ''' returning Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ListLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CustomerContentSearch, typed to CustomerContentSearchResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerContentSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CustomerContentSearchResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CustomerContentLookup, typed to CustomerContentLookupResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CustomerContentLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CustomerContentLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SimilarityLookup; an error stored in the base class is rethrown on
    ''' every read of Result, not just the first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SimilarityLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SimilarityLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SimilarityLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SellerLookup, typed to SellerLookupResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SellerLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SellerLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CartGet; Result yields a CartGetResponse after the error and
    ''' cancellation checks.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartGetResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CartGetResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CartAdd, typed to CartAddResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartAddResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CartAddResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CartCreate, typed to CartCreateResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartCreateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartCreateResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CartCreateResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CartModify, typed to CartModifyResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartModifyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartModifyResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CartModifyResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for CartClear, typed to CartClearResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CartClearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartClearResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CartClearResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for TransactionLookup, typed to TransactionLookupResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TransactionLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TransactionLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SellerListingSearch, typed to SellerListingSearchResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SellerListingSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerListingSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SellerListingSearchResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for SellerListingLookup. Result gives the SellerListingLookupResponse
    ''' defined above, whose SellerListings array may then be walked.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SellerListingLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerListingLookupResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SellerListingLookupResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for a batched call. Result returns the whole MultiOperationResponse,
    ''' and each operation's reply is then read from its own property, any of which may be Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MultiOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MultiOperationResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MultiOperationResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Rating values exchanged as XML text. XmlEnumAttribute supplies the text wherever a VB member
    ''' name cannot match it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum AudienceRating
        
        G
        
        PG
        
        ''' <summary>
        ''' Hyphens are not allowed in identifiers, so PG13 is written and read as PG-13; NC17
        ''' likewise maps to NC-17.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("PG-13")>  _
        PG13
        
        R
        
        <System.Xml.Serialization.XmlEnumAttribute("NC-17")>  _
        NC17
        
        NR
        
        Unrated
        
        ''' <summary>
        ''' Names cannot start with a digit, so Item6 maps to the text 6. Its integer value is 7 by
        ''' position (G is 0 and each later member adds one), so CType(6, AudienceRating) gives
        ''' Unrated, not Item6.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("6")>  _
        Item6
        
        <System.Xml.Serialization.XmlEnumAttribute("12")>  _
        Item12
        
        <System.Xml.Serialization.XmlEnumAttribute("16")>  _
        Item16
        
        <System.Xml.Serialization.XmlEnumAttribute("18")>  _
        Item18
        
        ''' <summary>
        ''' Text that matches none of these members makes XmlSerializer throw
        ''' InvalidOperationException while reading, so any new rating text in a reply stops
        ''' deserialization until a member is added here.
        ''' </summary>
        FamilyViewing
    End Enum
    
    ''' <summary>
    ''' Action for a cart item being modified. MoveToCart is 0, so it is also the value of an
    ''' unassigned variable of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum CartModifyRequestItemAction
        
        MoveToCart
        
        SaveForLater
    End Enum
    
    ''' <summary>
    ''' Item condition values; All is 0 and therefore the default for an unassigned Condition
    ''' variable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum Condition
        
        All
        
        ''' <summary>
        ''' Square brackets let the keyword New serve as a member name; the XML text is still New.
        ''' </summary>
        [New]
        
        Used
        
        Collectible
        
        Refurbished
    End Enum
    
    ''' <summary>
    ''' Two delivery choices, Ship (0) and ISPU (1).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum DeliveryMethod
        
        Ship
        
        ISPU
    End Enum
    
    ''' <summary>
    ''' Kind of identifier a lookup supplies; ASIN is 0 and so is the default value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum ItemLookupRequestIdType
        
        ASIN
        
        UPC
        
        SKU
        
        EAN
    End Enum
    
    ''' <summary>
    ''' List kinds by position: WishList 0, WeddingRegistry 1, BabyRegistry 2, Listmania 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum ListListType
        
        WishList
        
        WeddingRegistry
        
        BabyRegistry
        
        Listmania
    End Enum
    
    ''' <summary>
    ''' Orders its members differently from ListListType and has no BabyRegistry, so convert between
    ''' the two by name, not by integer. WeddingRegistry is 2 here but 1 there, and casting 2 across
    ''' would give BabyRegistry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Enum ListLookupRequestListType
        
        WishList
        
        Listmania
        
        WeddingRegistry
    End Enum
    
End Namespace
