' Plain data classes that XmlSerializer maps to and from elements in one fixed XML namespace. They
' serve as web-service request bodies and as the values nested inside them. Each public property
' only reads or writes its private backing field, so no class validates, copies, converts or
' defaults anything; the serialization attributes alone decide the XML shape. Repeated values are
' written either as flat sibling elements or inside an Items wrapper with one Item child each.
' Some non-string values carry a Specified flag that decides whether they are written at all.
' Outer requests hold inner objects by reference, such as Help holding HelpRequest values and the
' cart requests holding item arrays, so a caller builds the whole graph and then serializes it in
' one pass.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jp.co.amazon.webservices
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class Help
        Inherits Object
        
        ''' <summary>
        ''' Help is marked as an anonymous XML type, so it describes the content of one element and
        ''' is not a named schema type that others reuse. Its string members become child elements
        ''' only when non-null, because XmlSerializer skips null reference values unless IsNullable
        ''' is set, and none is set here.
        ''' </summary>
        Private subscriptionIdField As String
        
        ''' <summary>
        ''' Stored and returned exactly as assigned; nothing in this class checks its format or
        ''' length, and Nothing simply drops the element from the output.
        ''' </summary>
        Private associateTagField As String
        
        ''' <summary>
        ''' Kept as a String rather than a Boolean, so whatever text is assigned is written
        ''' verbatim, and a deserialized value keeps its original spelling with no parsing.
        ''' </summary>
        Private validateField As String
        
        ''' <summary>
        ''' Serialized as a single Shared element whose content is a HelpRequest, separate from the
        ''' Request list. Both may be set at once, and no code in this class relates or merges the
        ''' two.
        ''' </summary>
        Private sharedField As HelpRequest
        
        ''' <summary>
        ''' Because the property carries XmlElement("Request"), the array is written as repeated
        ''' Request elements placed directly inside Help with no wrapper. A two-entry array gives
        ''' two Request siblings; Nothing or an empty array gives none.
        ''' </summary>
        Private requestField() As HelpRequest
        
        '''<remarks/>
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set(ByVal value As String)
                ' The setter stores the reference unchanged, so an empty string is written as an
                ' empty element while Nothing leaves the element out.
                Me.subscriptionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set(ByVal value As String)
                Me.validateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [Shared]() As HelpRequest
            Get
                ' The square brackets escape the Visual Basic keyword Shared so it can be used as
                ' a property name; the XML element name is still Shared.
                Return Me.sharedField
            End Get
            Set(ByVal value As HelpRequest)
                ' Assigning Nothing here removes the Shared element from the next serialization;
                ' no other member is affected.
                Me.sharedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As HelpRequest()
            Get
                Return Me.requestField
            End Get
            Set(ByVal value As HelpRequest())
                ' The array reference is kept, not copied, so changing its entries after this
                ' setter runs changes what is later serialized, and two Help objects given the
                ' same array share it.
                Me.requestField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class HelpRequest
        Inherits Object
        
        ''' <summary>
        ''' HelpRequest is a named XML type, unlike Help, so the same shape serves both the single
        ''' Shared element and each repeated Request element of Help.
        ''' </summary>
        Private aboutField As String
        
        ''' <summary>
        ''' The value itself is written only when HelpTypeSpecified is True; when that flag is False
        ''' the element is left out regardless of what this field holds, including its default.
        ''' </summary>
        Private helpTypeField As HelpRequestHelpType
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean property named after another property plus Specified as
        ''' that property's presence flag. It writes HelpType only when this is True, and sets it
        ''' True when a HelpType element is read. XmlIgnore keeps the flag off the wire. Setting
        ''' HelpType alone therefore sends nothing; the caller must also set this to True.
        ''' </summary>
        Private helpTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlElement("ResponseGroup") flattens the array into one ResponseGroup element per entry,
        ''' so the values two and three of a three-entry array follow the first as siblings rather
        ''' than nesting under a list element.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property About() As String
            Get
                Return Me.aboutField
            End Get
            Set(ByVal value As String)
                Me.aboutField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HelpType() As HelpRequestHelpType
            Get
                Return Me.helpTypeField
            End Get
            Set(ByVal value As HelpRequestHelpType)
                ' Assigning HelpType does not touch HelpTypeSpecified; the two must be set
                ' together for the value to appear in the output.
                Me.helpTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HelpTypeSpecified() As Boolean
            Get
                Return Me.helpTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.helpTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartItem
        Inherits Object
        
        ''' <summary>
        ''' CartItem is a flat record of strings plus two Price values; since null members are
        ''' omitted, any subset of them can appear in the XML and reading leaves absent ones as
        ''' Nothing.
        ''' </summary>
        Private cartItemIdField As String
        
        ''' <summary>
        ''' Held as text; the class imposes no length or character rules on it.
        ''' </summary>
        Private aSINField As String
        
        Private exchangeIdField As String
        
        Private merchantIdField As String
        
        Private sellerIdField As String
        
        Private sellerNicknameField As String
        
        ''' <summary>
        ''' Quantity here has no XSD data type, unlike the Quantity of the cart request item
        ''' classes, so it is treated as plain string content and any text round-trips unchanged.
        ''' </summary>
        Private quantityField As String
        
        Private titleField As String
        
        Private productGroupField As String
        
        Private listOwnerField As String
        
        Private listTypeField As String
        
        ''' <summary>
        ''' Price and ItemTotal share one type but are independent fields; nothing here derives
        ''' ItemTotal from Price and Quantity, so each holds exactly what was assigned or read.
        ''' </summary>
        Private priceField As Price
        
        ''' <summary>
        ''' Stored by reference, so a single Price object assigned to both Price and ItemTotal would
        ''' be serialized twice as two separate elements.
        ''' </summary>
        Private itemTotalField As Price
        
        '''<remarks/>
        Public Property CartItemId() As String
            Get
                Return Me.cartItemIdField
            End Get
            Set(ByVal value As String)
                Me.cartItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String)
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set(ByVal value As String)
                Me.exchangeIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set(ByVal value As String)
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set(ByVal value As String)
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerNickname() As String
            Get
                Return Me.sellerNicknameField
            End Get
            Set(ByVal value As String)
                Me.sellerNicknameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As String)
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ProductGroup() As String
            Get
                Return Me.productGroupField
            End Get
            Set(ByVal value As String)
                Me.productGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListOwner() As String
            Get
                Return Me.listOwnerField
            End Get
            Set(ByVal value As String)
                Me.listOwnerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListType() As String
            Get
                Return Me.listTypeField
            End Get
            Set(ByVal value As String)
                Me.listTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Price() As Price
            Get
                Return Me.priceField
            End Get
            Set(ByVal value As Price)
                Me.priceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemTotal() As Price
            Get
                Return Me.itemTotalField
            End Get
            Set(ByVal value As Price)
                Me.itemTotalField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class StringWithUnits
        Inherits Object
        
        ''' <summary>
        ''' Units maps to an XML attribute and Value to the element text. A StringWithUnits held by
        ''' a property named Weight, with Units set to pounds and Value set to 2, serializes as a
        ''' Weight element carrying a Units attribute of pounds and the text 2; the element name
        ''' comes from the holding property.
        ''' </summary>
        Private unitsField As String
        
        ''' <summary>
        ''' XmlText makes this the element's character content, so it cannot hold child elements,
        ''' and leaving it Nothing writes an element with only the Units attribute.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As String)
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class NonNegativeIntegerWithUnits
        Inherits Object
        
        ''' <summary>
        ''' Same attribute-plus-text shape as StringWithUnits; the only difference is the integer
        ''' data type declared on Value.
        ''' </summary>
        Private unitsField As String
        
        ''' <summary>
        ''' The value stays a String while the attribute names the XSD type nonNegativeInteger,
        ''' whose range is 0, 1, 2 and upward. Nothing in this class checks the string, so the
        ''' caller supplies digits in that range.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Units() As String
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As String)
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class Image
        Inherits Object
        
        ''' <summary>
        ''' Image groups a location string, two measured sizes and a flag string; each member is
        ''' optional because null members are skipped.
        ''' </summary>
        Private uRLField As String
        
        ''' <summary>
        ''' Height and Width are separate DecimalWithUnits objects, so each carries its own Units
        ''' attribute and the two sizes may state different units.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        ''' <summary>
        ''' Kept as a String rather than a Boolean, so any text is stored and returned without
        ''' interpretation.
        ''' </summary>
        Private isVerifiedField As String
        
        '''<remarks/>
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set(ByVal value As String)
                Me.uRLField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set(ByVal value As DecimalWithUnits)
                Me.heightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Width() As DecimalWithUnits
            Get
                Return Me.widthField
            End Get
            Set(ByVal value As DecimalWithUnits)
                Me.widthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsVerified() As String
            Get
                Return Me.isVerifiedField
            End Get
            Set(ByVal value As String)
                Me.isVerifiedField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class SellerLookupRequest
        Inherits Object
        
        ''' <summary>
        ''' ResponseGroup and SellerId are both flattened arrays, so each entry becomes its own
        ''' ResponseGroup or SellerId element, and setting either array to Nothing simply writes
        ''' none of that element.
        ''' </summary>
        Private responseGroupField() As String
        
        ''' <summary>
        ''' Several seller identifiers can be sent in one request by giving this array more than one
        ''' entry; each is written as a separate SellerId element in array order.
        ''' </summary>
        Private sellerIdField() As String
        
        ''' <summary>
        ''' Declared as XSD positiveInteger while stored as a String, so the lowest value in that
        ''' type is 1 and 0 falls outside it; the class itself accepts any text.
        ''' </summary>
        Private feedbackPageField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SellerId")>  _
        Public Property SellerId() As String()
            Get
                Return Me.sellerIdField
            End Get
            Set(ByVal value As String())
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property FeedbackPage() As String
            Get
                Return Me.feedbackPageField
            End Get
            Set(ByVal value As String)
                Me.feedbackPageField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class SellerListingLookupRequest
        Inherits Object
        
        ''' <summary>
        ''' A single identifier string interpreted according to IdType; the class does not check
        ''' that the two agree.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Written only when IdTypeSpecified is True, following the same presence-flag rule as
        ''' HelpType.
        ''' </summary>
        Private idTypeField As SellerListingLookupRequestIdType
        
        ''' <summary>
        ''' Must be set to True alongside IdType for the id type to appear; deserializing an IdType
        ''' element sets it True automatically.
        ''' </summary>
        Private idTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Flattened into repeated ResponseGroup elements, one per entry.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set(ByVal value As String)
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IdType() As SellerListingLookupRequestIdType
            Get
                Return Me.idTypeField
            End Get
            Set(ByVal value As SellerListingLookupRequestIdType)
                Me.idTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IdTypeSpecified() As Boolean
            Get
                Return Me.idTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.idTypeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class SellerListingSearchRequest
        Inherits Object
        
        ''' <summary>
        ''' SellerListingSearchRequest mixes plain optional strings with two flag-guarded values;
        ''' each string element appears only when its field is non-null.
        ''' </summary>
        Private browseNodeField As String
        
        Private countryField As String
        
        Private keywordsField As String
        
        ''' <summary>
        ''' Declared as XSD positiveInteger, so page numbering under that type starts at 1; the
        ''' string is written as given with no range check here.
        ''' </summary>
        Private listingPageField As String
        
        ''' <summary>
        ''' Written only when OfferStatusSpecified is True.
        ''' </summary>
        Private offerStatusField As SellerListingSearchRequestOfferStatus
        
        ''' <summary>
        ''' Independent of ShipOptionSpecified: either, both or neither of the two guarded values
        ''' can be sent.
        ''' </summary>
        Private offerStatusFieldSpecified As Boolean
        
        Private postalCodeField As String
        
        ''' <summary>
        ''' One ResponseGroup element is written per array entry, in order.
        ''' </summary>
        Private responseGroupField() As String
        
        Private searchIndexField As String
        
        Private sellerIdField As String
        
        ''' <summary>
        ''' Written only when ShipOptionSpecified is True; assigning a value leaves the flag
        ''' unchanged.
        ''' </summary>
        Private shipOptionField As SellerListingSearchRequestShipOption
        
        ''' <summary>
        ''' Set True by the serializer when a ShipOption element is read, so after reading, this
        ''' flag tells whether ShipOption came from the XML or is just its default.
        ''' </summary>
        Private shipOptionFieldSpecified As Boolean
        
        Private sortField As String
        
        Private titleField As String
        
        '''<remarks/>
        Public Property BrowseNode() As String
            Get
                Return Me.browseNodeField
            End Get
            Set(ByVal value As String)
                Me.browseNodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Country() As String
            Get
                Return Me.countryField
            End Get
            Set(ByVal value As String)
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set(ByVal value As String)
                Me.keywordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ListingPage() As String
            Get
                Return Me.listingPageField
            End Get
            Set(ByVal value As String)
                Me.listingPageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferStatus() As SellerListingSearchRequestOfferStatus
            Get
                Return Me.offerStatusField
            End Get
            Set(ByVal value As SellerListingSearchRequestOfferStatus)
                Me.offerStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property OfferStatusSpecified() As Boolean
            Get
                Return Me.offerStatusFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.offerStatusFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set(ByVal value As String)
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SearchIndex() As String
            Get
                Return Me.searchIndexField
            End Get
            Set(ByVal value As String)
                Me.searchIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set(ByVal value As String)
                Me.sellerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipOption() As SellerListingSearchRequestShipOption
            Get
                Return Me.shipOptionField
            End Get
            Set(ByVal value As SellerListingSearchRequestShipOption)
                Me.shipOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ShipOptionSpecified() As Boolean
            Get
                Return Me.shipOptionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.shipOptionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Sort() As String
            Get
                Return Me.sortField
            End Get
            Set(ByVal value As String)
                Me.sortField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set(ByVal value As String)
                Me.titleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class TransactionLookupRequest
        Inherits Object
        
        ''' <summary>
        ''' TransactionLookupRequest carries only two flattened string arrays, so an empty request
        ''' serializes as an element with no children.
        ''' </summary>
        Private responseGroupField() As String
        
        ''' <summary>
        ''' Each entry becomes its own TransactionId element; a three-entry array writes three
        ''' TransactionId siblings in array order.
        ''' </summary>
        Private transactionIdField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("TransactionId")>  _
        Public Property TransactionId() As String()
            Get
                Return Me.transactionIdField
            End Get
            Set(ByVal value As String())
                Me.transactionIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartClearRequest
        Inherits Object
        
        ''' <summary>
        ''' CartId, HMAC and MergeCart are opaque strings passed through unchanged; the class
        ''' neither generates nor checks them.
        ''' </summary>
        Private cartIdField As String
        
        ''' <summary>
        ''' Stored exactly as assigned; nothing here computes it from CartId or any other member.
        ''' </summary>
        Private hMACField As String
        
        ''' <summary>
        ''' A String rather than a Boolean, so its text is written verbatim.
        ''' </summary>
        Private mergeCartField As String
        
        ''' <summary>
        ''' Flattened into repeated ResponseGroup elements.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set(ByVal value As String)
                Me.cartIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set(ByVal value As String)
                Me.hMACField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set(ByVal value As String)
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartModifyRequest
        Inherits Object
        
        ''' <summary>
        ''' Same CartId, HMAC and MergeCart strings as the other cart requests, plus an Items list
        ''' of modifications.
        ''' </summary>
        Private cartIdField As String
        
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' With only XmlArrayItem on the property, the array is written inside a wrapper element
        ''' named Items with one Item child per entry. A three-entry array gives one Items element
        ''' holding three Item elements. IsNullable False makes null entries be skipped rather than
        ''' written as nil, and a Nothing array omits the Items wrapper.
        ''' </summary>
        Private itemsField() As CartModifyRequestItem
        
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set(ByVal value As String)
                Me.cartIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set(ByVal value As String)
                Me.hMACField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set(ByVal value As String)
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartModifyRequestItem()
            Get
                ' Returns the stored array itself, so callers editing its entries change this
                ' request directly.
                Return Me.itemsField
            End Get
            Set(ByVal value As CartModifyRequestItem())
                Me.itemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartModifyRequestItem
        Inherits Object
        
        ''' <summary>
        ''' Anonymous XML type, so its shape exists only as the content of the Item elements under
        ''' Items and is not a reusable named type.
        ''' </summary>
        Private actionField As CartModifyRequestItemAction
        
        ''' <summary>
        ''' Action is written only when this is True; an Item with it False carries just CartItemId
        ''' and Quantity.
        ''' </summary>
        Private actionFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string that links this change to an existing cart entry; no check here that it is
        ''' non-empty.
        ''' </summary>
        Private cartItemIdField As String
        
        ''' <summary>
        ''' Declared as XSD nonNegativeInteger, so 0 is within range here, whereas the Quantity on
        ''' the create and add item classes is positiveInteger and starts at 1.
        ''' </summary>
        Private quantityField As String
        
        '''<remarks/>
        Public Property Action() As CartModifyRequestItemAction
            Get
                Return Me.actionField
            End Get
            Set(ByVal value As CartModifyRequestItemAction)
                Me.actionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ActionSpecified() As Boolean
            Get
                Return Me.actionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.actionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartItemId() As String
            Get
                Return Me.cartItemIdField
            End Get
            Set(ByVal value As String)
                Me.cartItemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As String)
                Me.quantityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartCreateRequest
        Inherits Object
        
        ''' <summary>
        ''' CartCreateRequest has no CartId or HMAC, unlike the other cart requests, so it carries
        ''' only MergeCart, the items and the response groups.
        ''' </summary>
        Private mergeCartField As String
        
        ''' <summary>
        ''' Uses the Items wrapper with Item children, the same rule as CartModifyRequest, but each
        ''' entry is a CartCreateRequestItem.
        ''' </summary>
        Private itemsField() As CartCreateRequestItem
        
        ''' <summary>
        ''' Flattened into repeated ResponseGroup elements.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set(ByVal value As String)
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartCreateRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value As CartCreateRequestItem())
                Me.itemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartCreateRequestItem
        Inherits Object
        
        ''' <summary>
        ''' ASIN, OfferListingId and ListItemId are independent optional strings; nothing in this
        ''' class requires any of them or prevents setting several at once.
        ''' </summary>
        Private aSINField As String
        
        Private offerListingIdField As String
        
        ''' <summary>
        ''' Declared as XSD positiveInteger, so the smallest value within that type is 1, unlike the
        ''' nonNegativeInteger Quantity used when modifying a cart; the string is not checked here.
        ''' </summary>
        Private quantityField As String
        
        ''' <summary>
        ''' A per-item value separate from the AssociateTag on Help; setting one does not affect the
        ''' other.
        ''' </summary>
        Private associateTagField As String
        
        Private listItemIdField As String
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String)
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set(ByVal value As String)
                Me.offerListingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As String)
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set(ByVal value As String)
                Me.listItemIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartAddRequest
        Inherits Object
        
        ''' <summary>
        ''' Same members as CartModifyRequest except that the Items entries are CartAddRequestItem
        ''' values.
        ''' </summary>
        Private cartIdField As String
        
        ''' <summary>
        ''' Stored exactly as assigned; nothing here computes or verifies it.
        ''' </summary>
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Written as one Items wrapper with an Item child per non-null entry; a Nothing array
        ''' omits the wrapper entirely.
        ''' </summary>
        Private itemsField() As CartAddRequestItem
        
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set(ByVal value As String)
                Me.cartIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set(ByVal value As String)
                Me.hMACField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set(ByVal value As String)
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
        Public Property Items() As CartAddRequestItem()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value As CartAddRequestItem())
                Me.itemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartAddRequestItem
        Inherits Object
        
        ''' <summary>
        ''' Same five members and attributes as CartCreateRequestItem, yet a distinct type, so an
        ''' item built for one request cannot be placed in the other's array and must be copied
        ''' member by member.
        ''' </summary>
        Private aSINField As String
        
        Private offerListingIdField As String
        
        ''' <summary>
        ''' Declared as XSD positiveInteger, so the lowest value within that type is 1; the string
        ''' itself is not checked.
        ''' </summary>
        Private quantityField As String
        
        Private associateTagField As String
        
        Private listItemIdField As String
        
        '''<remarks/>
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set(ByVal value As String)
                Me.aSINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set(ByVal value As String)
                Me.offerListingIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As String)
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set(ByVal value As String)
                Me.associateTagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListItemId() As String
            Get
                Return Me.listItemIdField
            End Get
            Set(ByVal value As String)
                Me.listItemIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CartGetRequest
        Inherits Object
        
        ''' <summary>
        ''' CartGetRequest carries the cart identity strings and response groups but no item list.
        ''' </summary>
        Private cartIdField As String
        
        ''' <summary>
        ''' Passed through unchanged, like CartId and MergeCart.
        ''' </summary>
        Private hMACField As String
        
        Private mergeCartField As String
        
        ''' <summary>
        ''' Flattened into repeated ResponseGroup elements.
        ''' </summary>
        Private responseGroupField() As String
        
        '''<remarks/>
        Public Property CartId() As String
            Get
                Return Me.cartIdField
            End Get
            Set(ByVal value As String)
                Me.cartIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HMAC() As String
            Get
                Return Me.hMACField
            End Get
            Set(ByVal value As String)
                Me.hMACField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MergeCart() As String
            Get
                Return Me.mergeCartField
            End Get
            Set(ByVal value As String)
                Me.mergeCartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class SimilarityLookupRequest
        Inherits Object
        
        ''' <summary>
        ''' SimilarityLookupRequest has three flag-guarded values: Condition, DeliveryMethod and
        ''' SimilarityType, each written only when its own Specified flag is True.
        ''' </summary>
        Private conditionField As Condition
        
        ''' <summary>
        ''' Set this True together with Condition, otherwise the value is dropped; reading a
        ''' Condition element sets it True.
        ''' </summary>
        Private conditionFieldSpecified As Boolean
        
        Private deliveryMethodField As DeliveryMethod
        
        ''' <summary>
        ''' Independent of the other two flags; setting DeliveryMethod without this flag sends
        ''' nothing for it.
        ''' </summary>
        Private deliveryMethodFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each entry becomes its own ItemId element, so several items are sent as sibling ItemId
        ''' elements in array order.
        ''' </summary>
        Private itemIdField() As String
        
        ''' <summary>
        ''' A plain optional string written verbatim and omitted when Nothing.
        ''' </summary>
        Private iSPUPostalCodeField As String
        
        Private merchantIdField As String
        
        Private responseGroupField() As String
        
        ''' <summary>
        ''' Written only when SimilarityTypeSpecified is True.
        ''' </summary>
        Private similarityTypeField As SimilarityLookupRequestSimilarityType
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; it only steers whether SimilarityType is
        ''' written and records whether it was read.
        ''' </summary>
        Private similarityTypeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set(ByVal value As Condition)
                Me.conditionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.conditionFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set(ByVal value As DeliveryMethod)
                Me.deliveryMethodField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ItemId")>  _
        Public Property ItemId() As String()
            Get
                Return Me.itemIdField
            End Get
            Set(ByVal value As String())
                Me.itemIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set(ByVal value As String)
                Me.iSPUPostalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set(ByVal value As String)
                Me.merchantIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SimilarityType() As SimilarityLookupRequestSimilarityType
            Get
                Return Me.similarityTypeField
            End Get
            Set(ByVal value As SimilarityLookupRequestSimilarityType)
                Me.similarityTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SimilarityTypeSpecified() As Boolean
            Get
                Return Me.similarityTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.similarityTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Partial Public Class CustomerContentLookupRequest
        Inherits Object
        
        ''' <summary>
        ''' CustomerContentLookupRequest holds one customer identifier, the flattened response
        ''' groups and a page number.
        ''' </summary>
        Private customerIdField As String
        
        ''' <summary>
        ''' Flattened into repeated ResponseGroup elements, one per entry.
        ''' </summary>
        Private responseGroupField() As String
        
        ''' <summary>
        ''' Declared as XSD positiveInteger while held as a String, so pages under that type start
        ''' at 1; any text assigned is written as given.
        ''' </summary>
        Private reviewPageField As String
        
        '''<remarks/>
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set(ByVal value As String)
                Me.customerIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")>  _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set(ByVal value As String())
                Me.responseGroupField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property ReviewPage() As String
            Get
                Return Me.reviewPageField
            End Get
            Set(ByVal value As String)
                Me.reviewPageField = value
            End Set
        End Property
    End Class
    
End Namespace
