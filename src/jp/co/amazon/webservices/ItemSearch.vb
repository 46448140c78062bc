' Declares the XML shapes that XmlSerializer maps to and from a catalog web service's operation
' metadata, item-search request and item-search response. Each class is a plain holder of private
' fields behind public get/set properties, with no logic, validation or defaults, so any property
' not found in the XML stays Nothing. Attributes alone decide element names, array wrapping and
' XSD types. A search goes out as an ItemSearch carrying ItemSearchRequest values and comes back
' as an ItemSearchResponse whose Items groups hold Item records and per-index result maps. Option
' Strict Off allows implicit narrowing and late binding anywhere in this file.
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
    ''' Describes one service operation: its name and text, which request parameters it requires or
    ''' accepts, and which response groups it returns by default or can return. The attribute block
    ''' is repeated on every class here. AnonymousType means the shape matches an element whose
    ''' complex type is declared inline, not by name. The namespace string must match incoming
    ''' documents exactly, or XmlSerializer treats their elements as unknown and leaves the
    ''' properties Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class OperationInformation
        
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Kept apart from availableParametersField. Nothing here checks that required names also
        ''' appear in the available list, or removes duplicates from either list.
        ''' </summary>
        Private requiredParametersField() As String
        
        Private availableParametersField() As String
        
        Private defaultResponseGroupsField() As String
        
        Private availableResponseGroupsField() As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a RequiredParameters wrapper holding one Parameter child per string. Because
        ''' IsNullable is false, a Nothing entry produces no element instead of an xsi:nil one. A
        ''' Nothing array omits the wrapper, while an empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=false)>  _
        Public Property RequiredParameters() As String()
            Get
                Return Me.requiredParametersField
            End Get
            Set
                Me.requiredParametersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same wrapper-and-Parameter layout as RequiredParameters. The two lists still
        ''' read back into separate arrays because their wrapper elements have different names.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=false)>  _
        Public Property AvailableParameters() As String()
            Get
                Return Me.availableParametersField
            End Get
            Set
                Me.availableParametersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Children here are named ResponseGroup rather than Parameter. The wrapper takes the
        ''' property name DefaultResponseGroups.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=false)>  _
        Public Property DefaultResponseGroups() As String()
            Get
                Return Me.defaultResponseGroupsField
            End Get
            Set
                Me.defaultResponseGroupsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same ResponseGroup child name as DefaultResponseGroups, under its own
        ''' AvailableResponseGroups wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=false)>  _
        Public Property AvailableResponseGroups() As String()
            Get
                Return Me.availableResponseGroupsField
            End Get
            Set
                Me.availableResponseGroupsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one response group: its name, when it was created, which operations accept it and
    ''' which elements it adds to a reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ResponseGroupInformation
        
        Private nameField As String
        
        ''' <summary>
        ''' Stored as raw text with no date type or parsing, so any format check is left to the
        ''' caller.
        ''' </summary>
        Private creationDateField As String
        
        Private validOperationsField() As String
        
        Private elementsField() As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property CreationDate() As String
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is an Operation child inside a ValidOperations wrapper. The names can be
        ''' matched against OperationInformation.Name, but nothing here links the two classes.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Operation", IsNullable:=false)>  _
        Public Property ValidOperations() As String()
            Get
                Return Me.validOperationsField
            End Get
            Set
                Me.validOperationsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element children inside an Elements wrapper. A Nothing entry is skipped when writing
        ''' because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Element", IsNullable:=false)>  _
        Public Property Elements() As String()
            Get
                Return Me.elementsField
            End Get
            Set
                Me.elementsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outgoing search envelope. The account fields and flags apply to the whole call, while search
    ''' criteria sit in one Shared request and zero or more individual Request entries. The class
    ''' only carries these values: it does not merge Shared into each Request or check that any
    ''' request is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ItemSearch
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' XMLEscaping and Validate are plain strings, so any text is accepted and goes out as is.
        ''' No Boolean or enumeration conversion happens here.
        ''' </summary>
        Private xMLEscapingField As String
        
        Private validateField As String
        
        Private sharedField As ItemSearchRequest
        
        Private requestField() As ItemSearchRequest
        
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
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = value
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
        
        ''' <summary>
        ''' The brackets escape the VB keyword Shared so it can serve as a property name. The
        ''' serialized element is still called Shared because no attribute renames it.
        ''' </summary>
        Public Property [Shared]() As ItemSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No wrapper element is used. Each array entry becomes its own sibling Request element
        ''' directly under ItemSearch, so two entries give two Request elements in array order.
        ''' Reading rebuilds the array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ItemSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top-level reply to a search. OperationRequest holds details about the call, and Items holds
    ''' the result groups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class ItemSearchResponse
        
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
        ''' Flat layout: each group is a direct Items child of the response, with no wrapper, in
        ''' array order.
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
    ''' One result group: the request it answers, its overall counts, a per-index breakdown and the
    ''' matching item records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Items
        
        Private requestField As Request
        
        Private totalResultsField As String
        
        Private totalPagesField As String
        
        Private searchResultsMapField() As SearchResultsMapSearchIndex
        
        Private itemField() As Item
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed in the schema as nonNegativeInteger, which has no upper bound, so XmlSerializer
        ''' keeps it as a String instead of a fixed-width number. Parse with care: 3000000000 fits
        ''' here as text but overflows Integer.Parse, so Long or Decimal is needed for large totals.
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
        ''' Same unbounded integer typing as TotalResults. Nothing here checks that TotalPages
        ''' agrees with TotalResults or with the length of the Item array.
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
        ''' Wrapped layout: a SearchResultsMap element holding SearchIndex children. This differs
        ''' from Item below, whose elements repeat without a wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchIndex", IsNullable:=false)>  _
        Public Property SearchResultsMap() As SearchResultsMapSearchIndex()
            Get
                Return Me.searchResultsMapField
            End Get
            Set
                Me.searchResultsMapField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Item element is a direct child of Items. Nothing in this class ties the array
        ''' length to TotalResults or TotalPages.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Item")>  _
        Public Property Item() As Item()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One per-index entry of a search-results map: the index name, hit and page counts, a rank,
    ''' and the ASINs found in that index.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class SearchResultsMapSearchIndex
        
        Private indexNameField As String
        
        Private resultsField As String
        
        Private pagesField As String
        
        Private relevanceRankField As String
        
        Private aSINField() As String
        
        Public Property IndexName() As String
            Get
                Return Me.indexNameField
            End Get
            Set
                Me.indexNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger in the schema, so 0 is a legal value. It is held as text, and this
        ''' class performs no range check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Results() As String
            Get
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Pages() As String
            Get
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type positiveInteger means 1 or more. The property is a String, so this class
        ''' does not reject a 0 or a non-numeric value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property RelevanceRank() As String
            Get
                Return Me.relevanceRankField
            End Get
            Set
                Me.relevanceRankField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeats as flat ASIN elements directly under SearchIndex, one per array entry, with no
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ASIN")>  _
        Public Property ASIN() As String()
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One catalog record keyed by ASIN. Which nested parts arrive depends on the reply; any
    ''' element missing from the XML leaves its property Nothing, so readers must test each one
    ''' before use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Public Class Item
        
        Private aSINField As String
        
        ''' <summary>
        ''' Errors tied to this single item, wrapped as Errors with Error children. Nothing here
        ''' makes errors and the other filled fields mutually exclusive.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        Private detailPageURLField As String
        
        ''' <summary>
        ''' SalesRank has no DataType attribute, unlike the counts in Items, so it is plain text
        ''' with no integer typing at all.
        ''' </summary>
        Private salesRankField As String
        
        ''' <summary>
        ''' The three image fields hold separate instances of the same type. The size each one
        ''' represents is given only by which property holds it.
        ''' </summary>
        Private smallImageField As Image
        
        Private mediumImageField As Image
        
        Private largeImageField As Image
        
        Private itemAttributesField As ItemAttributes
        
        ''' <summary>
        ''' The summary and the full Offers object are independent fields. Either may be present
        ''' without the other, and no code keeps them consistent.
        ''' </summary>
        Private offerSummaryField As OfferSummary
        
        Private offersField As Offers
        
        ''' <summary>
        ''' Variation summary and detail are likewise separate fields, with nothing here keeping
        ''' them in step.
        ''' </summary>
        Private variationSummaryField As VariationSummary
        
        Private variationsField As Variations
        
        Private customerReviewsField As CustomerReviews
        
        ''' <summary>
        ''' Arrays from here on use wrapped layouts: a container element named after the property,
        ''' holding singular children such as EditorialReview.
        ''' </summary>
        Private editorialReviewsField() As EditorialReview
        
        Private similarProductsField() As SimilarProductsSimilarProduct
        
        Private accessoriesField() As AccessoriesAccessory
        
        Private tracksField() As TracksDisc
        
        Private browseNodesField As BrowseNodes
        
        Private listmaniaListsField() As ListmaniaListsListmaniaList
        
        Private searchInsideField As SearchInside
        
        Private promotionalTagField As PromotionalTag
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)>  _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
        
        Public Property DetailPageURL() As String
            Get
                Return Me.detailPageURLField
            End Get
            Set
                Me.detailPageURLField = value
            End Set
        End Property
        
        Public Property SalesRank() As String
            Get
                Return Me.salesRankField
            End Get
            Set
                Me.salesRankField = value
            End Set
        End Property
        
        Public Property SmallImage() As Image
            Get
                Return Me.smallImageField
            End Get
            Set
                Me.smallImageField = value
            End Set
        End Property
        
        Public Property MediumImage() As Image
            Get
                Return Me.mediumImageField
            End Get
            Set
                Me.mediumImageField = value
            End Set
        End Property
        
        Public Property LargeImage() As Image
            Get
                Return Me.largeImageField
            End Get
            Set
                Me.largeImageField = value
            End Set
        End Property
        
        Public Property ItemAttributes() As ItemAttributes
            Get
                Return Me.itemAttributesField
            End Get
            Set
                Me.itemAttributesField = value
            End Set
        End Property
        
        Public Property OfferSummary() As OfferSummary
            Get
                Return Me.offerSummaryField
            End Get
            Set
                Me.offerSummaryField = value
            End Set
        End Property
        
        Public Property Offers() As Offers
            Get
                Return Me.offersField
            End Get
            Set
                Me.offersField = value
            End Set
        End Property
        
        Public Property VariationSummary() As VariationSummary
            Get
                Return Me.variationSummaryField
            End Get
            Set
                Me.variationSummaryField = value
            End Set
        End Property
        
        Public Property Variations() As Variations
            Get
                Return Me.variationsField
            End Get
            Set
                Me.variationsField = value
            End Set
        End Property
        
        Public Property CustomerReviews() As CustomerReviews
            Get
                Return Me.customerReviewsField
            End Get
            Set
                Me.customerReviewsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("EditorialReview", IsNullable:=false)>  _
        Public Property EditorialReviews() As EditorialReview()
            Get
                Return Me.editorialReviewsField
            End Get
            Set
                Me.editorialReviewsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SimilarProduct children inside a SimilarProducts wrapper. A Nothing entry is skipped on
        ''' writing.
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
        
        ''' <summary>
        ''' Accessory children inside an Accessories wrapper, following the same rules as the other
        ''' wrapped arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Accessory", IsNullable:=false)>  _
        Public Property Accessories() As AccessoriesAccessory()
            Get
                Return Me.accessoriesField
            End Get
            Set
                Me.accessoriesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry is one Disc element inside the Tracks wrapper, so the array length is
        ''' the disc count, not the track count.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Disc", IsNullable:=false)>  _
        Public Property Tracks() As TracksDisc()
            Get
                Return Me.tracksField
            End Get
            Set
                Me.tracksField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single nested object, not an array, so it writes no wrapper of its own beyond the
        ''' BrowseNodes element.
        ''' </summary>
        Public Property BrowseNodes() As BrowseNodes
            Get
                Return Me.browseNodesField
            End Get
            Set
                Me.browseNodesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ListmaniaList children inside a ListmaniaLists wrapper. Unlike Tracks, each entry here
        ''' is one list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ListmaniaList", IsNullable:=false)>  _
        Public Property ListmaniaLists() As ListmaniaListsListmaniaList()
            Get
                Return Me.listmaniaListsField
            End Get
            Set
                Me.listmaniaListsField = value
            End Set
        End Property
        
        Public Property SearchInside() As SearchInside
            Get
                Return Me.searchInsideField
            End Get
            Set
                Me.searchInsideField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last optional part of the record. Like every other reference field here, it stays
        ''' Nothing when its element is absent.
        ''' </summary>
        Public Property PromotionalTag() As PromotionalTag
            Get
                Return Me.promotionalTagField
            End Get
            Set
                Me.promotionalTagField = value
            End Set
        End Property
    End Class
End Namespace
