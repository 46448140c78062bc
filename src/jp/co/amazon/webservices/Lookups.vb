' Describes, as plain data classes, the XML messages exchanged with a remote web service for item,
' browse node, list, customer content, similarity and seller operations. XmlSerializer reads and
' writes these objects, and no logic here runs during that process. Each operation has a request
' envelope and a response. The envelope holds four header strings, one Shared request and an array
' of Request entries. The response pairs an OperationRequest with repeated result containers. The
' Lists, Customers and Sellers containers add paging totals and nest detail records, and every
' accessor simply stores or returns its field without validation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jp.co.amazon.webservices
    
    ''' <summary>
    ''' PromotionalTag wraps a single text element. AnonymousType:=true tells XmlSerializer that the
    ''' class has no named schema type of its own. Every class here is bound to the same service
    ''' namespace URI, so on read, elements in any other namespace are skipped and the matching
    ''' properties stay Nothing. DebuggerStepThrough makes the debugger step over these trivial
    ''' accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class PromotionalTag
        
        ''' <summary>
        ''' When this is Nothing, no element is written, because XmlSerializer skips null reference
        ''' members that are not marked IsNullable.
        ''' </summary>
        Private promotionalTag1Field As String
        
        ''' <summary>
        ''' The property is named PromotionalTag1, but this attribute keeps the XML element name
        ''' PromotionalTag. Without the attribute, the serializer would expect and emit an element
        ''' named PromotionalTag1 instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PromotionalTag")>  _
        Public Property PromotionalTag1() As String
            Get
                Return Me.promotionalTag1Field
            End Get
            Set
                Me.promotionalTag1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ItemLookup is the envelope for item lookups. One message can carry a Shared
    ''' ItemLookupRequest plus any number of ItemLookupRequest entries. The same six-member shape
    ''' repeats in every envelope class below, so these comments apply to the others member for
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ItemLookup
        
        ''' <summary>
        ''' The value is stored and serialized as plain text with no format or emptiness check. An
        ''' empty string is written as an empty element, while Nothing omits the element entirely.
        ''' </summary>
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' Validate and XMLEscaping are free text rather than Boolean or enum values. Any string
        ''' assigned here passes through serialization unchanged, because nothing in this class
        ''' restricts them to particular words.
        ''' </summary>
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' Shared is a single request serialized under its own element name. This class never
        ''' copies or merges its values into the entries of the Request array, or the reverse.
        ''' </summary>
        Private sharedField As ItemLookupRequest
        
        Private requestField() As ItemLookupRequest
        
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
        ''' The brackets escape Shared, a Visual Basic keyword, so the property can carry the exact
        ''' element name Shared.
        ''' </summary>
        Public Property [Shared]() As ItemLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No wrapper element surrounds the array, so each entry becomes its own Request element
        ''' directly under ItemLookup. For example, an array of three requests writes three sibling
        ''' Request elements in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ItemLookupRequest()
            Get
                ' The getter returns the stored array itself, not a copy. Changing its entries
                ' after assignment therefore changes what is serialized next.
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ItemLookupResponse pairs an OperationRequest with the Items containers.
    ''' SimilarityLookupResponse below has the identical shape, so one helper can walk the results
    ''' of both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ItemLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private itemsField() As Items
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Items element in the response becomes one array entry, in document order. Guard
        ''' against Nothing before iterating, since the getter returns the field exactly as stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Items")>  _
        Public Property Items() As Items()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' BrowseNodeLookup repeats the envelope shape with BrowseNodeLookupRequest entries. Shared and
    ''' Request are typed alike, so a request object can be placed in either slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class BrowseNodeLookup
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' This is the single Shared request. It is serialized separately from the Request entries
        ''' that follow.
        ''' </summary>
        Private sharedField As BrowseNodeLookupRequest
        
        Private requestField() As BrowseNodeLookupRequest
        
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
        ''' The brackets are needed here for the same keyword reason as on ItemLookup; removing them
        ''' does not compile.
        ''' </summary>
        Public Property [Shared]() As BrowseNodeLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a batch of two browse node requests, the serializer writes two Request elements in
        ''' the order of this array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As BrowseNodeLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The response carries an OperationRequest plus repeated BrowseNodes containers, one per
    ''' element found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class BrowseNodeLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private browseNodesField() As BrowseNodes
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each BrowseNodes element becomes one entry, in the order it appeared. An array of length
        ''' zero or Nothing means that no such element was mapped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BrowseNodes")>  _
        Public Property BrowseNodes() As BrowseNodes()
            Get
                Return Me.browseNodesField
            End Get
            Set
                Me.browseNodesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ListSearch is the envelope for list searches. ListSearchResponse and ListLookupResponse both
    ''' return the same Lists container type, so code that reads list results can treat the two
    ''' operations alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ListSearch
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' This is the single Shared ListSearchRequest, kept apart from the batched entries below.
        ''' </summary>
        Private sharedField As ListSearchRequest
        
        Private requestField() As ListSearchRequest
        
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
        
        Public Property [Shared]() As ListSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each ListSearchRequest entry becomes one Request element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ListSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ListSearchResponse pairs an OperationRequest with repeated Lists containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ListSearchResponse
        
        Private operationRequestField As OperationRequest
        
        Private listsField() As Lists
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Lists element becomes one array entry; the getter returns the stored array by
        ''' reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Lists")>  _
        Public Property Lists() As Lists()
            Get
                Return Me.listsField
            End Get
            Set
                Me.listsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lists is a page-level container. It holds the Request it relates to, the overall result and
    ''' page totals, and the List records mapped from this message. Customers and Sellers below
    ''' follow the same pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Lists
        
        Private requestField As Request
        
        ''' <summary>
        ''' TotalResults and TotalPages use the schema type nonNegativeInteger but are held as
        ''' String, so the value stays text and the caller converts it. For example, a TotalResults
        ''' of "25" with a TotalPages of "3" must be parsed before any arithmetic, and a count too
        ''' large for Int32 is still kept here untouched.
        ''' </summary>
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private listField() As List
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType only names the schema type used on the XML side; the .NET property type remains
        ''' String.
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
        ''' Each List element becomes one entry here, in order, without a wrapping element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("List")>  _
        Public Property List() As List()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List describes one list record: its identity and names, type, counts, dates, people, an
    ''' Image, a rating, vote and read totals, and its ListItem entries. The string and array
    ''' members default to Nothing and are omitted on write until they are assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class List
        
        Private listIdField As String
        
        Private listURLField As String
        
        Private registryNumberField As String
        
        Private listNameField As String
        
        Private listTypeField As ListListType
        
        Private totalItemsField As String
        
        Private totalPagesField As String
        
        ''' <summary>
        ''' DateCreated and OccasionDate are kept as strings rather than DateTime. No date parsing
        ''' or time-zone conversion happens during deserialization, so the text arrives exactly as
        ''' sent.
        ''' </summary>
        Private dateCreatedField As String
        
        Private occasionDateField As String
        
        Private customerNameField As String
        
        Private partnerNameField As String
        
        Private additionalNameField As String
        
        Private commentField As String
        
        Private imageField As Image
        
        ''' <summary>
        ''' A Decimal cannot be Nothing. On its own, a missing rating and a rating of zero would
        ''' therefore look the same, which is why the flag below exists.
        ''' </summary>
        Private averageRatingField As Decimal
        
        ''' <summary>
        ''' This is the presence flag that XmlSerializer pairs with averageRatingField by the
        ''' Specified naming rule.
        ''' </summary>
        Private averageRatingFieldSpecified As Boolean
        
        Private totalVotesField As String
        
        Private totalTimesReadField As String
        
        Private listItemField() As ListItem
        
        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
            End Set
        End Property
        
        Public Property ListURL() As String
            Get
                Return Me.listURLField
            End Get
            Set
                Me.listURLField = value
            End Set
        End Property
        
        Public Property RegistryNumber() As String
            Get
                Return Me.registryNumberField
            End Get
            Set
                Me.registryNumberField = value
            End Set
        End Property
        
        Public Property ListName() As String
            Get
                Return Me.listNameField
            End Get
            Set
                Me.listNameField = value
            End Set
        End Property
        
        Public Property ListType() As ListListType
            Get
                Return Me.listTypeField
            End Get
            Set
                Me.listTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalItems() As String
            Get
                Return Me.totalItemsField
            End Get
            Set
                Me.totalItemsField = value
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
        
        Public Property DateCreated() As String
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        Public Property OccasionDate() As String
            Get
                Return Me.occasionDateField
            End Get
            Set
                Me.occasionDateField = value
            End Set
        End Property
        
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        Public Property PartnerName() As String
            Get
                Return Me.partnerNameField
            End Get
            Set
                Me.partnerNameField = value
            End Set
        End Property
        
        Public Property AdditionalName() As String
            Get
                Return Me.additionalNameField
            End Get
            Set
                Me.additionalNameField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        Public Property Image() As Image
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property does not change AverageRatingSpecified. Code that builds a List
        ''' must set both, or the rating is dropped on write.
        ''' </summary>
        Public Property AverageRating() As Decimal
            Get
                Return Me.averageRatingField
            End Get
            Set
                Me.averageRatingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean property named AverageRatingSpecified as the presence
        ''' flag for AverageRating. It writes the AverageRating element only when the flag is True,
        ''' and sets the flag True when it reads that element. For example, a rating of 4.5 with the
        ''' flag left False produces no AverageRating element. XmlIgnore keeps the flag itself out
        ''' of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageRatingSpecified() As Boolean
            Get
                Return Me.averageRatingFieldSpecified
            End Get
            Set
                Me.averageRatingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalVotes and TotalTimesRead are nonNegativeInteger text, like TotalItems and
        ''' TotalPages above. Parse them before comparing, because ordinal string comparison puts
        ''' "10" before "9".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVotes() As String
            Get
                Return Me.totalVotesField
            End Get
            Set
                Me.totalVotesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalTimesRead() As String
            Get
                Return Me.totalTimesReadField
            End Get
            Set
                Me.totalTimesReadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each ListItem element becomes one entry, in document order. Modifying the returned array
        ''' alters the List in place.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ListItem")>  _
        Public Property [ListItem]() As ListItem()
            Get
                Return Me.listItemField
            End Get
            Set
                Me.listItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ListItem is one entry within a list. It ties list-specific data such as dates, comments and
    ''' quantities to a nested Item record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ListItem
        
        Private listItemIdField As String
        
        Private dateAddedField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' QuantityDesired and QuantityReceived have no DataType, so they map to plain strings.
        ''' Deriving an outstanding count, such as "3" desired minus "1" received giving 2, requires
        ''' the caller to parse both and to handle Nothing or non-numeric text.
        ''' </summary>
        Private quantityDesiredField As String
        
        Private quantityReceivedField As String
        
        ''' <summary>
        ''' Item holds the nested item record. It stays Nothing when the entry's XML contains no
        ''' Item element.
        ''' </summary>
        Private itemField As Item
        
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set
                Me.listItemIdField = value
            End Set
        End Property
        
        Public Property DateAdded() As String
            Get
                Return Me.dateAddedField
            End Get
            Set
                Me.dateAddedField = value
            End Set
        End Property
        
        Public Property Comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        Public Property QuantityDesired() As String
            Get
                Return Me.quantityDesiredField
            End Get
            Set
                Me.quantityDesiredField = value
            End Set
        End Property
        
        Public Property QuantityReceived() As String
            Get
                Return Me.quantityReceivedField
            End Get
            Set
                Me.quantityReceivedField = value
            End Set
        End Property
        
        Public Property Item() As Item
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ListLookup is the envelope for fetching specific lists, with the usual four header strings,
    ''' a Shared request and a Request batch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ListLookup
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' This is the single Shared ListLookupRequest; it is never merged with the entries below.
        ''' </summary>
        Private sharedField As ListLookupRequest
        
        Private requestField() As ListLookupRequest
        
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
        
        Public Property [Shared]() As ListLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each ListLookupRequest entry becomes one sibling Request element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ListLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ListLookupResponse returns the same Lists container as ListSearchResponse, paired with an
    ''' OperationRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ListLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private listsField() As Lists
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Lists element becomes one array entry, in the order it appeared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Lists")>  _
        Public Property Lists() As Lists()
            Get
                Return Me.listsField
            End Get
            Set
                Me.listsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CustomerContentSearch is the envelope for searching customer content. Its results arrive as
    ''' Customers containers in CustomerContentSearchResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CustomerContentSearch
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' This is the single Shared CustomerContentSearchRequest, serialized under the element
        ''' name Shared.
        ''' </summary>
        Private sharedField As CustomerContentSearchRequest
        
        Private requestField() As CustomerContentSearchRequest
        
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
        
        Public Property [Shared]() As CustomerContentSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each CustomerContentSearchRequest entry is written as its own Request element, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CustomerContentSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The response has the same shape as CustomerContentLookupResponse: an OperationRequest and
    ''' repeated Customers containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CustomerContentSearchResponse
        
        Private operationRequestField As OperationRequest
        
        Private customersField() As Customers
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Customers element becomes one entry; guard against Nothing before iterating.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Customers")>  _
        Public Property Customers() As Customers()
            Get
                Return Me.customersField
            End Get
            Set
                Me.customersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Customers is a paging container shaped like Lists and Sellers. It holds the Request, two
    ''' textual totals and repeated Customer records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Customers
        
        Private requestField As Request
        
        ''' <summary>
        ''' Like the other totals, TotalResults and TotalPages are nonNegativeInteger text that the
        ''' caller must parse. For example, "0" results still arrives as a string, not as the number
        ''' zero.
        ''' </summary>
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private customerField() As Customer
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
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
        ''' Each Customer element becomes one entry, in order, with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Customer")>  _
        Public Property Customer() As Customer()
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Customer is one customer profile: identifiers, nickname, birthday, a nested CustomerLocation
    ''' and repeated CustomerReviews containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Customer
        
        Private customerIdField As String
        
        Private nicknameField As String
        
        ''' <summary>
        ''' Birthday is kept as text, not as a date type, so its format is whatever the XML carried.
        ''' </summary>
        Private birthdayField As String
        
        Private wishListIdField As String
        
        ''' <summary>
        ''' Location stays Nothing when the XML has no Location element. Check it before reading
        ''' City, State or Country.
        ''' </summary>
        Private locationField As CustomerLocation
        
        Private customerReviewsField() As CustomerReviews
        
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
        
        Public Property Nickname() As String
            Get
                Return Me.nicknameField
            End Get
            Set
                Me.nicknameField = value
            End Set
        End Property
        
        Public Property Birthday() As String
            Get
                Return Me.birthdayField
            End Get
            Set
                Me.birthdayField = value
            End Set
        End Property
        
        Public Property WishListId() As String
            Get
                Return Me.wishListIdField
            End Get
            Set
                Me.wishListIdField = value
            End Set
        End Property
        
        Public Property Location() As CustomerLocation
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustomerReviews elements repeat directly under Customer and fill this array in document
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CustomerReviews")>  _
        Public Property CustomerReviews() As CustomerReviews()
            Get
                Return Me.customerReviewsField
            End Get
            Set
                Me.customerReviewsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CustomerLocation holds three independent strings. This class requires none of them, so any
    ''' subset may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CustomerLocation
        
        Private cityField As String
        
        Private stateField As String
        
        Private countryField As String
        
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        Public Property State() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CustomerContentLookup is the envelope for looking up specific customers, with the standard
    ''' header strings, a Shared request and a Request batch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CustomerContentLookup
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' This is the single Shared CustomerContentLookupRequest, kept separate from the batched
        ''' entries.
        ''' </summary>
        Private sharedField As CustomerContentLookupRequest
        
        Private requestField() As CustomerContentLookupRequest
        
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
        
        Public Property [Shared]() As CustomerContentLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each CustomerContentLookupRequest entry becomes one sibling Request element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As CustomerContentLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CustomerContentLookupResponse reuses the Customers container, so search and lookup results
    ''' can be read by the same code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class CustomerContentLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private customersField() As Customers
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Customers")>  _
        Public Property Customers() As Customers()
            Get
                Return Me.customersField
            End Get
            Set
                Me.customersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SimilarityLookup is the envelope for similarity lookups. Its response reuses the Items
    ''' container that ItemLookupResponse also returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SimilarityLookup
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' This is the single Shared SimilarityLookupRequest, serialized under the element name
        ''' Shared.
        ''' </summary>
        Private sharedField As SimilarityLookupRequest
        
        Private requestField() As SimilarityLookupRequest
        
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
        
        Public Property [Shared]() As SimilarityLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each SimilarityLookupRequest entry becomes its own Request element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SimilarityLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SimilarityLookupResponse pairs an OperationRequest with Items containers, exactly like
    ''' ItemLookupResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SimilarityLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private itemsField() As Items
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Items element becomes one entry, in document order; the array is returned by
        ''' reference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Items")>  _
        Public Property Items() As Items()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SellerLookup is the last envelope of the same shape. It batches SellerLookupRequest entries
    ''' beside a Shared one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerLookup
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        Private validateField As String
        
        Private xMLEscapingField As String
        
        ''' <summary>
        ''' This is the single Shared SellerLookupRequest; this class never combines it with the
        ''' Request array.
        ''' </summary>
        Private sharedField As SellerLookupRequest
        
        Private requestField() As SellerLookupRequest
        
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
        
        Public Property [Shared]() As SellerLookupRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each SellerLookupRequest entry is written as one sibling Request element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As SellerLookupRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' SellerLookupResponse pairs an OperationRequest with repeated Sellers containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SellerLookupResponse
        
        Private operationRequestField As OperationRequest
        
        Private sellersField() As Sellers
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Sellers element becomes one array entry, in the order it appeared.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Sellers")>  _
        Public Property Sellers() As Sellers()
            Get
                Return Me.sellersField
            End Get
            Set
                Me.sellersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sellers is a paging container shaped like Lists and Customers. It holds the Request, textual
    ''' totals and the Seller records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Sellers
        
        Private requestField As Request
        
        ''' <summary>
        ''' TotalResults and TotalPages are nonNegativeInteger text. For example, "40" results at
        ''' ten per page would show TotalPages "4", but both must be parsed by the caller.
        ''' </summary>
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private sellerField() As Seller
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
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
        ''' Each Seller element becomes one entry, in document order, with no wrapping element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Seller")>  _
        Public Property Seller() As Seller()
            Get
                Return Me.sellerField
            End Get
            Set
                Me.sellerField = value
            End Set
        End Property
    End Class
    
End Namespace
