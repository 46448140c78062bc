' Declares the data classes that XmlSerializer fills from, and writes back to, product-lookup
' response XML. They cover item and package dimensions, offer summaries, offers and their
' listings, sellers and feedback, variations, customer and editorial reviews, related products,
' disc tracks, browse nodes, lists and search-inside excerpts. Each class keeps one private
' backing field per property, and the accessors only read or replace that field, with no
' validation or change notification. The serializer drives the flow: it builds the object tree
' element by element from property names and the XmlElement, XmlArrayItem and XmlAttribute
' settings, so nesting such as Offers to Offer to OfferListing mirrors the XML. Option Strict Off
' allows implicit narrowing conversions and late binding anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jp.co.amazon.webservices
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ItemAttributesItemDimensions
        Inherits Object
        
        ''' <summary>
        ''' Holds the four measurements of the item itself, each as a DecimalWithUnits read from a
        ''' child element with the property's name; a measurement the XML leaves out leaves its
        ''' field Nothing, so callers must test each one before reading its members.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        ''' <summary>
        ''' SerializableAttribute on every class here lets runtime serializers copy these private
        ''' fields directly, so renaming a field breaks data stored by that route even though the
        ''' XML names come from the properties.
        ''' </summary>
        Private lengthField As DecimalWithUnits
        
        ''' <summary>
        ''' DebuggerStepThroughAttribute on each class makes the debugger step over these accessors
        ''' rather than into them.
        ''' </summary>
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        ''' <summary>
        ''' No XmlElement attribute is given, so the element name is exactly the property name;
        ''' renaming the property renames the XML element and stops existing responses from filling
        ''' it.
        ''' </summary>
        Public Property Height() As DecimalWithUnits
            Get
                ' The getter returns the field as is, with no lazy creation, so an absent
                ' dimension reads as Nothing rather than as an empty object.
                Return Me.heightField
            End Get
            Set
                ' Nothing is accepted here, and a property left Nothing is simply not written when
                ' the object is serialized.
                Me.heightField = value
            End Set
        End Property
        
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property Width() As DecimalWithUnits
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ItemAttributesPackageDimensions
        Inherits Object
        
        ''' <summary>
        ''' Same four measurements as ItemAttributesItemDimensions, but for the package and as a
        ''' distinct anonymous type, so an instance of one cannot be assigned where the other is
        ''' expected even though the shapes match.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property Width() As DecimalWithUnits
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class OfferSummary
        Inherits Object
        
        ''' <summary>
        ''' Groups a lowest Price and a text count for each of four conditions (new, used,
        ''' collectible, refurbished); each Price and each count is read independently, so any one
        ''' of them can be Nothing while the others are set.
        ''' </summary>
        Private lowestNewPriceField As Price
        
        Private lowestUsedPriceField As Price
        
        Private lowestCollectiblePriceField As Price
        
        Private lowestRefurbishedPriceField As Price
        
        ''' <summary>
        ''' These Total counts carry no DataType, unlike Offers.TotalOffers, so the serializer
        ''' treats them as ordinary xs:string text; they can hold any text and should be read with
        ''' Integer.TryParse rather than assumed numeric.
        ''' </summary>
        Private totalNewField As String
        
        Private totalUsedField As String
        
        Private totalCollectibleField As String
        
        Private totalRefurbishedField As String
        
        ''' <summary>
        ''' A Price reference is stored and returned as given; an offer condition absent from the
        ''' XML leaves its Price Nothing, so guard before reading its members.
        ''' </summary>
        Public Property LowestNewPrice() As Price
            Get
                Return Me.lowestNewPriceField
            End Get
            Set
                Me.lowestNewPriceField = value
            End Set
        End Property
        
        Public Property LowestUsedPrice() As Price
            Get
                Return Me.lowestUsedPriceField
            End Get
            Set
                Me.lowestUsedPriceField = value
            End Set
        End Property
        
        Public Property LowestCollectiblePrice() As Price
            Get
                Return Me.lowestCollectiblePriceField
            End Get
            Set
                Me.lowestCollectiblePriceField = value
            End Set
        End Property
        
        Public Property LowestRefurbishedPrice() As Price
            Get
                Return Me.lowestRefurbishedPriceField
            End Get
            Set
                Me.lowestRefurbishedPriceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: TotalNew "12" parses to 12, but "" or Nothing fails TryParse, and that case has
        ''' to be handled as unknown rather than as zero.
        ''' </summary>
        Public Property TotalNew() As String
            Get
                Return Me.totalNewField
            End Get
            Set
                Me.totalNewField = value
            End Set
        End Property
        
        Public Property TotalUsed() As String
            Get
                Return Me.totalUsedField
            End Get
            Set
                Me.totalUsedField = value
            End Set
        End Property
        
        Public Property TotalCollectible() As String
            Get
                Return Me.totalCollectibleField
            End Get
            Set
                Me.totalCollectibleField = value
            End Set
        End Property
        
        Public Property TotalRefurbished() As String
            Get
                Return Me.totalRefurbishedField
            End Get
            Set
                Me.totalRefurbishedField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Offers
        Inherits Object
        
        ''' <summary>
        ''' Holds one page of offers together with paging totals; the totals are text and are not
        ''' tied to Offer.Length by anything in this class.
        ''' </summary>
        Private totalOffersField As String
        
        Private totalOfferPagesField As String
        
        Private offerField() As Offer
        
        ''' <summary>
        ''' DataType nonNegativeInteger keeps the schema type while storing the raw text, because
        ''' the XML integer types are unbounded; a count too large for Integer still loads, so
        ''' convert with a range-checked call such as Long.TryParse before arithmetic.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalOffers() As String
            Get
                Return Me.totalOffersField
            End Get
            Set
                Me.totalOffersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: TotalOffers "25" with TotalOfferPages "3" parses to 25 and 3; the two values
        ''' are not checked against each other here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalOfferPages() As String
            Get
                Return Me.totalOfferPagesField
            End Get
            Set
                Me.totalOfferPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement with a name on an array flattens it: each Offer child element becomes one
        ''' entry, with no wrapping element around the list. The field starts as Nothing, so check
        ''' it before reading Length or indexing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Offer")>  _
        Public Property Offer() As Offer()
            Get
                Return Me.offerField
            End Get
            Set
                ' The setter replaces the whole array and no add method exists, so appending means
                ' building a longer copy, for example with ReDim Preserve, and assigning that copy
                ' here.
                Me.offerField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Offer
        Inherits Object
        
        ''' <summary>
        ''' One offer, made of merchant and seller details, three image sizes, condition details in
        ''' OfferAttributes and the listings that carry prices; each member is filled only when its
        ''' element is present and otherwise stays Nothing.
        ''' </summary>
        Private merchantField As Merchant
        
        Private sellerField As Seller
        
        Private smallImageField As Image
        
        Private mediumImageField As Image
        
        Private largeImageField As Image
        
        Private offerAttributesField As OfferAttributes
        
        ''' <summary>
        ''' One offer can hold several listings, each with its own Price and SalePrice, so code that
        ''' needs one price per offer must decide which listing to use.
        ''' </summary>
        Private offerListingField() As OfferListing
        
        Public Property Merchant() As Merchant
            Get
                Return Me.merchantField
            End Get
            Set
                Me.merchantField = value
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
        
        Public Property OfferAttributes() As OfferAttributes
            Get
                Return Me.offerAttributesField
            End Get
            Set
                Me.offerAttributesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened like Offers.Offer: repeated OfferListing elements fill this array directly,
        ''' and it stays Nothing until something assigns it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OfferListing")>  _
        Public Property OfferListing() As OfferListing()
            Get
                Return Me.offerListingField
            End Get
            Set
                Me.offerListingField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Merchant
        Inherits Object
        
        ''' <summary>
        ''' Merchant identity as three plain strings; GlancePage is text, not a Uri, so it must be
        ''' parsed and checked before being used as a link.
        ''' </summary>
        Private merchantIdField As String
        
        Private nameField As String
        
        Private glancePageField As String
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property GlancePage() As String
            Get
                Return Me.glancePageField
            End Get
            Set
                Me.glancePageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Seller
        Inherits Object
        
        ''' <summary>
        ''' Seller profile holding identity and descriptive text, a SellerLocation, an average
        ''' rating, feedback totals and a wrapped list of feedback entries; unlike Merchant it
        ''' carries the rating and feedback data.
        ''' </summary>
        Private sellerIdField As String
        
        Private sellerNameField As String
        
        Private nicknameField As String
        
        Private glancePageField As String
        
        Private aboutField As String
        
        Private moreAboutField As String
        
        Private locationField As SellerLocation
        
        ''' <summary>
        ''' A Decimal cannot be Nothing, so 0 is also its value when the rating element is missing;
        ''' averageFeedbackRatingFieldSpecified is what tells the two cases apart.
        ''' </summary>
        Private averageFeedbackRatingField As Decimal
        
        ''' <summary>
        ''' The serializer sets this to True when reading only if the AverageFeedbackRating element
        ''' was present, and when writing it emits that element only if this is True.
        ''' </summary>
        Private averageFeedbackRatingFieldSpecified As Boolean
        
        Private totalFeedbackField As String
        
        Private totalFeedbackPagesField As String
        
        Private sellerFeedbackField() As SellerFeedbackFeedback
        
        Public Property SellerId() As String
            Get
                Return Me.sellerIdField
            End Get
            Set
                Me.sellerIdField = value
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
        
        Public Property Nickname() As String
            Get
                Return Me.nicknameField
            End Get
            Set
                Me.nicknameField = value
            End Set
        End Property
        
        Public Property GlancePage() As String
            Get
                Return Me.glancePageField
            End Get
            Set
                Me.glancePageField = value
            End Set
        End Property
        
        Public Property About() As String
            Get
                Return Me.aboutField
            End Get
            Set
                Me.aboutField = value
            End Set
        End Property
        
        Public Property MoreAbout() As String
            Get
                Return Me.moreAboutField
            End Get
            Set
                Me.moreAboutField = value
            End Set
        End Property
        
        Public Property Location() As SellerLocation
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting the rating in code does not set AverageFeedbackRatingSpecified; for example
        ''' AverageFeedbackRating = 4.5 with the flag left False writes no rating element at all, so
        ''' set both.
        ''' </summary>
        Public Property AverageFeedbackRating() As Decimal
            Get
                Return Me.averageFeedbackRatingField
            End Get
            Set
                Me.averageFeedbackRatingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; its name must stay exactly the value
        ''' property's name plus Specified, or the serializer no longer links the two.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property AverageFeedbackRatingSpecified() As Boolean
            Get
                Return Me.averageFeedbackRatingFieldSpecified
            End Get
            Set
                Me.averageFeedbackRatingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalFeedback and TotalFeedbackPages are unbounded nonNegativeInteger text, so parse
        ''' them with a range check before comparing them with SellerFeedback.Length.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedback() As String
            Get
                Return Me.totalFeedbackField
            End Get
            Set
                Me.totalFeedbackField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalFeedbackPages() As String
            Get
                Return Me.totalFeedbackPagesField
            End Get
            Set
                Me.totalFeedbackPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem makes this a wrapped list, a SellerFeedback element whose Feedback children
        ''' each become one SellerFeedbackFeedback; IsNullable false means a Nothing entry is not
        ''' written as a nil element, so such entries do not survive a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Feedback", IsNullable:=false)>  _
        Public Property SellerFeedback() As SellerFeedbackFeedback()
            Get
                Return Me.sellerFeedbackField
            End Get
            Set
                ' The array is stored as given, so code that holds the same array can still change
                ' entries after assigning it.
                Me.sellerFeedbackField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class SellerFeedbackFeedback
        Inherits Object
        
        ''' <summary>
        ''' One feedback entry from Seller.SellerFeedback, holding a rating kept as text, a comment,
        ''' a date and the rater, all as strings.
        ''' </summary>
        Private ratingField As String
        
        Private commentField As String
        
        ''' <summary>
        ''' The date is a plain String, not DateTime, so no format is enforced when it is read;
        ''' parse it explicitly, for example DateTime.TryParse with the invariant culture, before
        ''' comparing or sorting by date.
        ''' </summary>
        Private dateField As String
        
        Private ratedByField As String
        
        ''' <summary>
        ''' The rating is marked nonNegativeInteger but stored as text, so it must be converted
        ''' before averaging; Integer.Parse("5") gives 5, while an empty string throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Rating() As String
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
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
        
        ''' <summary>
        ''' Square brackets escape Date, a VB keyword; the serializer still uses the element name
        ''' Date.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property RatedBy() As String
            Get
                Return Me.ratedByField
            End Get
            Set
                Me.ratedByField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class OfferAttributes
        Inherits Object
        
        ''' <summary>
        ''' Condition details as three free strings; nothing restricts them to a fixed set, so
        ''' compare them as text, with care for case, rather than as enumeration values.
        ''' </summary>
        Private conditionField As String
        
        Private subConditionField As String
        
        Private conditionNoteField As String
        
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class OfferListing
        Inherits Object
        
        ''' <summary>
        ''' One purchasable listing, holding its ids, a regular and a sale Price, availability text,
        ''' an optional ISPUStore address and hours, and a super saver shipping flag with its
        ''' presence flag.
        ''' </summary>
        Private offerListingIdField As String
        
        Private exchangeIdField As String
        
        Private priceField As Price
        
        ''' <summary>
        ''' SalePrice is independent of Price and may be Nothing while Price is set, so code that
        ''' prefers the sale price must test it for Nothing first.
        ''' </summary>
        Private salePriceField As Price
        
        Private availabilityField As String
        
        ''' <summary>
        ''' The ISPUStore address and hours are separate members, so either can be present without
        ''' the other; each must be checked on its own.
        ''' </summary>
        Private iSPUStoreAddressField As Address
        
        Private iSPUStoreHoursField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, which cannot be told apart from an explicit false in the
        ''' XML; the Specified field below records whether the element was actually read.
        ''' </summary>
        Private isEligibleForSuperSaverShippingField As Boolean
        
        ''' <summary>
        ''' Paired with the field above under the Specified naming rule; the serializer reads and
        ''' writes it only through IsEligibleForSuperSaverShippingSpecified.
        ''' </summary>
        Private isEligibleForSuperSaverShippingFieldSpecified As Boolean
        
        Public Property OfferListingId() As String
            Get
                Return Me.offerListingIdField
            End Get
            Set
                Me.offerListingIdField = value
            End Set
        End Property
        
        Public Property ExchangeId() As String
            Get
                Return Me.exchangeIdField
            End Get
            Set
                Me.exchangeIdField = value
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
        
        Public Property SalePrice() As Price
            Get
                Return Me.salePriceField
            End Get
            Set
                Me.salePriceField = value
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
        
        Public Property ISPUStoreAddress() As Address
            Get
                Return Me.iSPUStoreAddressField
            End Get
            Set
                Me.iSPUStoreAddressField = value
            End Set
        End Property
        
        Public Property ISPUStoreHours() As String
            Get
                Return Me.iSPUStoreHoursField
            End Get
            Set
                Me.iSPUStoreHoursField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: a listing read without this element has the value False and the Specified flag
        ''' False, while one read with the element set to false has the same value but the flag
        ''' True.
        ''' </summary>
        Public Property IsEligibleForSuperSaverShipping() As Boolean
            Get
                Return Me.isEligibleForSuperSaverShippingField
            End Get
            Set
                Me.isEligibleForSuperSaverShippingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When building a listing to serialize, set this to True together with the value, or the
        ''' shipping element is left out even when the value is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IsEligibleForSuperSaverShippingSpecified() As Boolean
            Get
                Return Me.isEligibleForSuperSaverShippingFieldSpecified
            End Get
            Set
                Me.isEligibleForSuperSaverShippingFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class VariationSummary
        Inherits Object
        
        ''' <summary>
        ''' A price range over an item's variations, made of lowest and highest regular and sale
        ''' prices plus a merchant id string; each Price is read on its own and may be Nothing.
        ''' </summary>
        Private lowestPriceField As Price
        
        Private highestPriceField As Price
        
        Private lowestSalePriceField As Price
        
        Private highestSalePriceField As Price
        
        ''' <summary>
        ''' A plain string with nothing here linking it to Merchant.MerchantId; any match between
        ''' the two has to be checked by the caller.
        ''' </summary>
        Private singleMerchantIdField As String
        
        Public Property LowestPrice() As Price
            Get
                Return Me.lowestPriceField
            End Get
            Set
                Me.lowestPriceField = value
            End Set
        End Property
        
        Public Property HighestPrice() As Price
            Get
                Return Me.highestPriceField
            End Get
            Set
                Me.highestPriceField = value
            End Set
        End Property
        
        Public Property LowestSalePrice() As Price
            Get
                Return Me.lowestSalePriceField
            End Get
            Set
                Me.lowestSalePriceField = value
            End Set
        End Property
        
        Public Property HighestSalePrice() As Price
            Get
                Return Me.highestSalePriceField
            End Get
            Set
                Me.highestSalePriceField = value
            End Set
        End Property
        
        Public Property SingleMerchantId() As String
            Get
                Return Me.singleMerchantIdField
            End Get
            Set
                Me.singleMerchantIdField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Variations
        Inherits Object
        
        ''' <summary>
        ''' Holds one page of variation entries, each a full Item object rather than a summary type,
        ''' along with unbounded text totals.
        ''' </summary>
        Private totalVariationsField As String
        
        Private totalVariationPagesField As String
        
        Private itemField() As Item
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVariations() As String
            Get
                Return Me.totalVariationsField
            End Get
            Set
                Me.totalVariationsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVariationPages() As String
            Get
                Return Me.totalVariationPagesField
            End Get
            Set
                Me.totalVariationPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: each Item child element becomes one entry with no wrapper element. Length
        ''' counts only this page, while TotalVariations is separate text.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class CustomerReviews
        Inherits Object
        
        ''' <summary>
        ''' Aggregate review data with a page of Review entries; AverageRating follows the same
        ''' Specified rule as Seller, so check AverageRatingSpecified before treating 0 as a real
        ''' average.
        ''' </summary>
        Private averageRatingField As Decimal
        
        Private averageRatingFieldSpecified As Boolean
        
        Private totalReviewsField As String
        
        Private totalReviewPagesField As String
        
        Private reviewField() As Review
        
        ''' <summary>
        ''' Example: an average of 0 with AverageRatingSpecified False means no average element was
        ''' read, while 0 with the flag True means the XML itself held 0.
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
        ''' Kept out of the XML by XmlIgnore; set it to True when assigning AverageRating for
        ''' output, or the rating is dropped.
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
        ''' TotalReviews covers text the serializer does not bound, and nothing here keeps it
        ''' consistent with Review.Length, so use it only after parsing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalReviews() As String
            Get
                Return Me.totalReviewsField
            End Get
            Set
                Me.totalReviewsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalReviewPages() As String
            Get
                Return Me.totalReviewPagesField
            End Get
            Set
                Me.totalReviewPagesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: repeated Review elements fill this array directly; it stays Nothing until
        ''' assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Review")>  _
        Public Property Review() As Review()
            Get
                Return Me.reviewField
            End Get
            Set
                Me.reviewField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class Review
        Inherits Object
        
        ''' <summary>
        ''' One customer review, holding the item id, a rating and vote counts as text, the reviewer
        ''' id, a date string, a summary and the body.
        ''' </summary>
        Private aSINField As String
        
        Private ratingField As String
        
        Private helpfulVotesField As String
        
        Private customerIdField As String
        
        Private totalVotesField As String
        
        Private dateField As String
        
        Private summaryField As String
        
        Private contentField As String
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Rating() As String
            Get
                Return Me.ratingField
            End Get
            Set
                Me.ratingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A ratio such as HelpfulVotes "3" over TotalVotes "4" gives 0.75 once both are parsed,
        ''' but a TotalVotes of "0" needs a guard against division by zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property HelpfulVotes() As String
            Get
                Return Me.helpfulVotesField
            End Get
            Set
                Me.helpfulVotesField = value
            End Set
        End Property
        
        Public Property CustomerId() As String
            Get
                Return Me.customerIdField
            End Get
            Set
                Me.customerIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalVotes() As String
            Get
                Return Me.totalVotesField
            End Get
            Set
                Me.totalVotesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed for the same keyword reason as SellerFeedbackFeedback.Date; it is text with no
        ''' enforced format.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property Summary() As String
            Get
                Return Me.summaryField
            End Get
            Set
                Me.summaryField = value
            End Set
        End Property
        
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class EditorialReview
        Inherits Object
        
        ''' <summary>
        ''' Editorial text with its source; Content is the element's text content, so escaped
        ''' characters in the XML arrive already unescaped in this string.
        ''' </summary>
        Private sourceField As String
        
        Private contentField As String
        
        Public Property Source() As String
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
            End Set
        End Property
        
        Public Property Content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class SimilarProductsSimilarProduct
        Inherits Object
        
        ''' <summary>
        ''' Points to a related product by ASIN and title only; it has the same shape as
        ''' AccessoriesAccessory but is a separate type.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class AccessoriesAccessory
        Inherits Object
        
        ''' <summary>
        ''' Same two members as SimilarProductsSimilarProduct, but the classes are unrelated, so
        ''' code that handles both alike needs its own conversion or shared interface.
        ''' </summary>
        Private aSINField As String
        
        Private titleField As String
        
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class TracksDisc
        Inherits Object
        
        ''' <summary>
        ''' One disc and its tracks; the Track array is flattened into repeated Track elements,
        ''' while Number is carried as an attribute of the disc element.
        ''' </summary>
        Private trackField() As TracksDiscTrack
        
        Private numberField As String
        
        ''' <summary>
        ''' Entries appear in XML order, and the array stays Nothing when it is never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Track")>  _
        Public Property Track() As TracksDiscTrack()
            Get
                Return Me.trackField
            End Get
            Set
                Me.trackField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute with positiveInteger maps Number to an attribute whose text the schema
        ''' limits to 1 or more; it stays a String, so a value such as "2" must be parsed, and 1
        ''' subtracted, before it can index a zero-based array.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property Number() As String
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class BrowseNodes
        Inherits Object
        
        ''' <summary>
        ''' Pairs a Request with a flattened list of BrowseNode entries; the two are read
        ''' independently, so either can be Nothing.
        ''' </summary>
        Private requestField As Request
        
        Private browseNodeField() As BrowseNode
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened: each BrowseNode element becomes one entry with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BrowseNode")>  _
        Public Property BrowseNode() As BrowseNode()
            Get
                Return Me.browseNodeField
            End Get
            Set
                Me.browseNodeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class ListmaniaListsListmaniaList
        Inherits Object
        
        ''' <summary>
        ''' Id and name of one list, both plain strings with no format checks.
        ''' </summary>
        Private listIdField As String
        
        Private listNameField As String
        
        Public Property ListId() As String
            Get
                Return Me.listIdField
            End Get
            Set
                Me.listIdField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class SearchInside
        Inherits Object
        
        ''' <summary>
        ''' Excerpt is a single object, not an array, so only one SearchInsideExcerpt can be held
        ''' even when TotalExcerpts parses to more than 1.
        ''' </summary>
        Private totalExcerptsField As String
        
        Private excerptField As SearchInsideExcerpt
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalExcerpts() As String
            Get
                Return Me.totalExcerptsField
            End Get
            Set
                Me.totalExcerptsField = value
            End Set
        End Property
        
        Public Property Excerpt() As SearchInsideExcerpt
            Get
                Return Me.excerptField
            End Get
            Set
                Me.excerptField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2005-03-23")>  _
    Partial Public Class SearchInsideExcerpt
        Inherits Object
        
        ''' <summary>
        ''' An excerpt and where it sits, as checksum, page type, page and sequence numbers and the
        ''' text, all kept as untyped strings.
        ''' </summary>
        Private checksumField As String
        
        Private pageTypeField As String
        
        ''' <summary>
        ''' PageNumber and SequenceNumber have no DataType, unlike the nonNegativeInteger counts, so
        ''' they are plain xs:string and may hold non-numeric text; parse them with TryParse.
        ''' </summary>
        Private pageNumberField As String
        
        Private sequenceNumberField As String
        
        Private textField As String
        
        ''' <summary>
        ''' The checksum is stored and returned unchanged; nothing in this class computes or
        ''' verifies it.
        ''' </summary>
        Public Property Checksum() As String
            Get
                Return Me.checksumField
            End Get
            Set
                Me.checksumField = value
            End Set
        End Property
        
        Public Property PageType() As String
            Get
                Return Me.pageTypeField
            End Get
            Set
                Me.pageTypeField = value
            End Set
        End Property
        
        Public Property PageNumber() As String
            Get
                Return Me.pageNumberField
            End Get
            Set
                Me.pageNumberField = value
            End Set
        End Property
        
        Public Property SequenceNumber() As String
            Get
                Return Me.sequenceNumberField
            End Get
            Set
                Me.sequenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text is the excerpt content, read as the element's text with any XML escaping already
        ''' undone.
        ''' </summary>
        Public Property Text() As String
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = value
            End Set
        End Property
    End Class
    
End Namespace
