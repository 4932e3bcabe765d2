' Holds plain data classes that XmlSerializer writes to and reads from the XML messages of an item
' search web service, all bound to one service namespace through their XmlType attributes. An
' outgoing call starts at ItemSearch, which carries account text fields plus a Shared
' ItemSearchRequest and a list of further ItemSearchRequest entries. Replies arrive as
' ItemSearchResponse, whose Items blocks hold result rows and echo back the Request that produced
' them. HelpResponse nests Information, which pairs a Request echo with OperationInformation and
' ResponseGroupInformation entries, while OperationRequest and ErrorsError report headers,
' arguments and failures. No member runs logic: every property reads or writes one private field,
' so all behaviour comes from the serialization attributes and the naming conventions they rely
' on.
Imports System.ServiceModel
Imports Price = XXHighEnd.Amazon01.Price
Imports XXHighEnd.AmazonECS2009

Namespace Amazon02

    ''' <summary>
    ''' Holds the search criteria of one item search call, each property mapping to a child element
    ''' of the same name in the service namespace. Unlike most classes here it is a named rather
    ''' than anonymous XML type. It declares no constructor, so the implicit parameterless one stays
    ''' available, which XmlSerializer requires; adding only a constructor with parameters would
    ''' break both writing and reading of this class.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")> _
    Public NotInheritable Class ItemSearchRequest

        Private actorField As String

        Private artistField As String

        ''' <summary>
        ''' Availability, Condition and DeliveryMethod are value types that always hold some value,
        ''' so each is paired with a Specified flag that decides whether its element is written at
        ''' all.
        ''' </summary>
        Private availabilityField As ItemSearchRequestAvailability

        ''' <summary>
        ''' Starts as False, so a freshly built request omits Availability even though the field
        ''' already holds the enumeration's zero value.
        ''' </summary>
        Private availabilityFieldSpecified As Boolean

        Private audienceRatingField() As AudienceRating

        Private authorField As String

        Private brandField As String

        Private browseNodeField As String

        Private cityField As String

        Private composerField As String

        Private conditionField As Condition

        Private conditionFieldSpecified As Boolean

        Private conductorField As String

        Private countField As String

        Private cuisineField As String

        Private deliveryMethodField As DeliveryMethod

        Private deliveryMethodFieldSpecified As Boolean

        Private directorField As String

        Private futureLaunchDateField As String

        Private iSPUPostalCodeField As String

        Private itemPageField As String

        Private keywordsField As String

        Private manufacturerField As String

        Private maximumPriceField As String

        Private merchantIdField As String

        Private minimumPriceField As String

        Private musicLabelField As String

        Private neighborhoodField As String

        Private orchestraField As String

        Private postalCodeField As String

        Private powerField As String

        Private publisherField As String

        Private relatedItemPageField As String

        Private relationshipTypeField() As String

        Private responseGroupField() As String

        Private reviewSortField As String

        Private searchIndexField As String

        Private sortField As String

        Private stateField As String

        Private tagPageField As String

        Private tagsPerPageField As String

        Private tagSortField As String

        Private textStreamField As String

        Private titleField As String

        Private releaseDateField As String

        ''' <summary>
        ''' A String member left as Nothing is not written, so only criteria that were set reach the
        ''' XML; an empty string is different and writes an empty Actor element, sending a criterion
        ''' with no text.
        ''' </summary>
        Public Property Actor() As String
            Get
                Return Me.actorField
            End Get
            Set
                Me.actorField = value
            End Set
        End Property

        Public Property Artist() As String
            Get
                Return Me.artistField
            End Get
            Set
                Me.artistField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Availability alone sends nothing: the serializer looks up AvailabilitySpecified
        ''' by name and writes the element only while that flag is True. When a reply is read, the
        ''' serializer sets the flag to True only if the element was present.
        ''' </summary>
        Public Property Availability() As ItemSearchRequestAvailability
            Get
                Return Me.availabilityField
            End Get
            Set
                Me.availabilityField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer still finds it through
        ''' the property name plus "Specified", so renaming either Availability or this property
        ''' breaks the link without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property AvailabilitySpecified() As Boolean
            Get
                Return Me.availabilityFieldSpecified
            End Get
            Set
                Me.availabilityFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes one AudienceRating element per entry directly under the
        ''' request, with no wrapping list element; a two-entry array gives two sibling
        ''' AudienceRating elements, and Nothing gives none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AudienceRating")> _
        Public Property AudienceRating() As AudienceRating()
            Get
                Return Me.audienceRatingField
            End Get
            Set
                Me.audienceRatingField = value
            End Set
        End Property

        Public Property Author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property

        Public Property Brand() As String
            Get
                Return Me.brandField
            End Get
            Set
                Me.brandField = value
            End Set
        End Property

        Public Property BrowseNode() As String
            Get
                Return Me.browseNodeField
            End Get
            Set
                Me.browseNodeField = value
            End Set
        End Property

        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property

        Public Property Composer() As String
            Get
                Return Me.composerField
            End Get
            Set
                Me.composerField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same rule as Availability: the value reaches the XML only while
        ''' ConditionSpecified is True.
        ''' </summary>
        Public Property Condition() As Condition
            Get
                Return Me.conditionField
            End Get
            Set
                Me.conditionField = value
            End Set
        End Property

        ''' <summary>
        ''' Excluded from the XML itself and tied to Condition purely by its name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ConditionSpecified() As Boolean
            Get
                Return Me.conditionFieldSpecified
            End Get
            Set
                Me.conditionFieldSpecified = value
            End Set
        End Property

        Public Property Conductor() As String
            Get
                Return Me.conductorField
            End Get
            Set
                Me.conductorField = value
            End Set
        End Property

        ''' <summary>
        ''' The schema type positiveInteger is bound to a String, so the text is written as it was
        ''' set. The setter does no range check: "0" or "-1" is accepted here even though
        ''' positiveInteger starts at 1, and code that parses the value back must cope with text
        ''' that is not a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property Count() As String
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property

        Public Property Cuisine() As String
            Get
                Return Me.cuisineField
            End Get
            Set
                Me.cuisineField = value
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as Availability: DeliveryMethod is written only when
        ''' DeliveryMethodSpecified is True.
        ''' </summary>
        Public Property DeliveryMethod() As DeliveryMethod
            Get
                Return Me.deliveryMethodField
            End Get
            Set
                Me.deliveryMethodField = value
            End Set
        End Property

        ''' <summary>
        ''' Excluded from the XML and linked to DeliveryMethod only by its name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property DeliveryMethodSpecified() As Boolean
            Get
                Return Me.deliveryMethodFieldSpecified
            End Get
            Set
                Me.deliveryMethodFieldSpecified = value
            End Set
        End Property

        Public Property Director() As String
            Get
                Return Me.directorField
            End Get
            Set
                Me.directorField = value
            End Set
        End Property

        Public Property FutureLaunchDate() As String
            Get
                Return Me.futureLaunchDateField
            End Get
            Set
                Me.futureLaunchDateField = value
            End Set
        End Property

        Public Property ISPUPostalCode() As String
            Get
                Return Me.iSPUPostalCodeField
            End Get
            Set
                Me.iSPUPostalCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same positiveInteger-as-String binding as Count, so a page is passed as text
        ''' such as "3" and this class applies no bounds of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property ItemPage() As String
            Get
                Return Me.itemPageField
            End Get
            Set
                Me.itemPageField = value
            End Set
        End Property

        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = value
            End Set
        End Property

        Public Property Manufacturer() As String
            Get
                Return Me.manufacturerField
            End Get
            Set
                Me.manufacturerField = value
            End Set
        End Property

        ''' <summary>
        ''' nonNegativeInteger admits "0" as well as larger values, unlike the positiveInteger
        ''' members. The property stores the text without parsing, so a value such as "12.50" is not
        ''' rejected here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property MaximumPrice() As String
            Get
                Return Me.maximumPriceField
            End Get
            Set
                Me.maximumPriceField = value
            End Set
        End Property

        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Same nonNegativeInteger string binding as MaximumPrice; nothing in the class checks that
        ''' the minimum does not exceed the maximum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property MinimumPrice() As String
            Get
                Return Me.minimumPriceField
            End Get
            Set
                Me.minimumPriceField = value
            End Set
        End Property

        Public Property MusicLabel() As String
            Get
                Return Me.musicLabelField
            End Get
            Set
                Me.musicLabelField = value
            End Set
        End Property

        Public Property Neighborhood() As String
            Get
                Return Me.neighborhoodField
            End Get
            Set
                Me.neighborhoodField = value
            End Set
        End Property

        Public Property Orchestra() As String
            Get
                Return Me.orchestraField
            End Get
            Set
                Me.orchestraField = value
            End Set
        End Property

        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property

        Public Property Power() As String
            Get
                Return Me.powerField
            End Get
            Set
                Me.powerField = value
            End Set
        End Property

        Public Property Publisher() As String
            Get
                Return Me.publisherField
            End Get
            Set
                Me.publisherField = value
            End Set
        End Property

        Public Property RelatedItemPage() As String
            Get
                Return Me.relatedItemPageField
            End Get
            Set
                Me.relatedItemPageField = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry becomes its own RelationshipType element; an array {"A","B"} produces two
        ''' consecutive RelationshipType elements directly under the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelationshipType")> _
        Public Property RelationshipType() As String()
            Get
                Return Me.relationshipTypeField
            End Get
            Set
                Me.relationshipTypeField = value
            End Set
        End Property

        ''' <summary>
        ''' Repeats a ResponseGroup element once per entry with no wrapper, unlike
        ''' OperationInformation.DefaultResponseGroups, which nests ResponseGroup items inside a
        ''' list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")> _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property

        Public Property ReviewSort() As String
            Get
                Return Me.reviewSortField
            End Get
            Set
                Me.reviewSortField = value
            End Set
        End Property

        ''' <summary>
        ''' A plain String, so any value is accepted locally; nothing here compares it against a
        ''' list of allowed indexes.
        ''' </summary>
        Public Property SearchIndex() As String
            Get
                Return Me.searchIndexField
            End Get
            Set
                Me.searchIndexField = value
            End Set
        End Property

        Public Property Sort() As String
            Get
                Return Me.sortField
            End Get
            Set
                Me.sortField = value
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

        ''' <summary>
        ''' TagPage and TagsPerPage share the positiveInteger-as-String binding, so any conversion
        ''' to numbers is left to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property TagPage() As String
            Get
                Return Me.tagPageField
            End Get
            Set
                Me.tagPageField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")> _
        Public Property TagsPerPage() As String
            Get
                Return Me.tagsPerPageField
            End Get
            Set
                Me.tagsPerPageField = value
            End Set
        End Property

        Public Property TagSort() As String
            Get
                Return Me.tagSortField
            End Get
            Set
                Me.tagSortField = value
            End Set
        End Property

        Public Property TextStream() As String
            Get
                Return Me.textStreamField
            End Get
            Set
                Me.textStreamField = value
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

        Public Property ReleaseDate() As String
            Get
                Return Me.releaseDateField
            End Get
            Set
                Me.releaseDateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the BrowseNodeId and ResponseGroup lists of a browse node lookup. Both are arrays
    ''' written as repeated elements directly under the request, so {"1","2"} in BrowseNodeId yields
    ''' two BrowseNodeId elements, and an array left as Nothing writes no element of that name.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class BrowseNodeLookupRequest

        Private browseNodeIdField() As String

        Private responseGroupField() As String

        <System.Xml.Serialization.XmlElementAttribute("BrowseNodeId")> _
        Public Property BrowseNodeId() As String()
            Get
                Return Me.browseNodeIdField
            End Get
            Set
                Me.browseNodeIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ResponseGroup")> _
        Public Property ResponseGroup() As String()
            Get
                Return Me.responseGroupField
            End Get
            Set
                Me.responseGroupField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A name and value pair written as Name and Value child elements, unlike HTTPHeadersHeader and
    ''' ArgumentsArgument, which put the same two members in attributes. The brackets let the class
    ''' use the keyword Property as its name, and AnonymousType makes the schema describe it inline
    ''' inside its containing element rather than as a named type.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class [Property]

        Private nameField As String

        Private valueField As String

        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One line of a transaction, with Quantity as text and UnitPrice and TotalPrice as aliased
    ''' Price objects. ChildTransactionItems lets items nest to any depth, so code that walks them
    ''' has to recurse; if an item ends up among its own descendants, XmlSerializer throws on the
    ''' circular reference instead of looping.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class TransactionItem

        Private transactionItemIdField As String

        Private quantityField As String

        Private unitPriceField As Price

        Private totalPriceField As Price

        Private aSINField As String

        Private sKUField As String

        Private titleField As String

        Private childTransactionItemsField() As TransactionItem

        Public Property TransactionItemId() As String
            Get
                Return Me.transactionItemIdField
            End Get
            Set
                Me.transactionItemIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Quantity is text, so a figure such as unit price times quantity needs this string parsed
        ''' first; nothing in the class keeps Quantity, UnitPrice and TotalPrice consistent with one
        ''' another.
        ''' </summary>
        Public Property Quantity() As String
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property

        Public Property UnitPrice() As Price
            Get
                Return Me.unitPriceField
            End Get
            Set
                Me.unitPriceField = value
            End Set
        End Property

        Public Property TotalPrice() As Price
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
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

        Public Property SKU() As String
            Get
                Return Me.sKUField
            End Get
            Set
                Me.sKUField = value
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

        ''' <summary>
        ''' XmlArrayItem makes a ChildTransactionItems element that wraps one TransactionItem
        ''' element per entry; with IsNullable False, Nothing entries are not written as nil
        ''' elements. When reading, an absent wrapper leaves the property Nothing, so check for
        ''' Nothing before using Length.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("TransactionItem", IsNullable:=false)> _
        Public Property ChildTransactionItems() As TransactionItem()
            Get
                Return Me.childTransactionItemsField
            End Get
            Set
                Me.childTransactionItemsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Reply to a help call: the OperationRequest echo plus zero or more Information elements, each
    ''' read into one array entry in document order.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class HelpResponse

        Private operationRequestField As OperationRequest

        Private informationField() As Information

        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Information")> _
        Public Property Information() As Information()
            Get
                Return Me.informationField
            End Get
            Set
                Me.informationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request details returned with a reply. HTTPHeaders and Arguments arrive as wrapped lists of
    ''' attribute-only entries, Errors as a wrapped list of ErrorsError, and RequestProcessingTime
    ''' as a Single whose presence is tracked by its own flag.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class OperationRequest

        Private hTTPHeadersField() As HTTPHeadersHeader

        Private requestIdField As String

        Private argumentsField() As ArgumentsArgument

        Private errorsField() As ErrorsError

        ''' <summary>
        ''' A Single defaults to 0, so this field alone cannot tell a reported zero from a missing
        ''' element; requestProcessingTimeFieldSpecified settles which case applies.
        ''' </summary>
        Private requestProcessingTimeField As Single

        Private requestProcessingTimeFieldSpecified As Boolean

        ''' <summary>
        ''' Produces an HTTPHeaders element containing one Header element per entry, each carrying
        ''' its Name and Value as attributes as defined by HTTPHeadersHeader.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Header", IsNullable:=false)> _
        Public Property HTTPHeaders() As HTTPHeadersHeader()
            Get
                Return Me.hTTPHeadersField
            End Get
            Set
                Me.hTTPHeadersField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as text; nothing here parses or checks its format.
        ''' </summary>
        Public Property RequestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Argument", IsNullable:=false)> _
        Public Property Arguments() As ArgumentsArgument()
            Get
                Return Me.argumentsField
            End Get
            Set
                Me.argumentsField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same Errors and Error wrapping as Request.Errors, with ErrorsError entries. If
        ''' the Errors element is absent the property stays Nothing, while an empty Errors element
        ''' yields a zero-length array, so both cases must be handled.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)> _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property

        Public Property RequestProcessingTime() As Single
            Get
                Return Me.requestProcessingTimeField
            End Get
            Set
                Me.requestProcessingTimeField = value
            End Set
        End Property

        ''' <summary>
        ''' After a reply is read, this flag separates the two zero cases: RequestProcessingTime = 0
        ''' with the flag False means no time was given, while 0 with the flag True means a zero was
        ''' reported.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property RequestProcessingTimeSpecified() As Boolean
            Get
                Return Me.requestProcessingTimeFieldSpecified
            End Get
            Set
                Me.requestProcessingTimeFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of the HTTPHeaders list. Both members are XML attributes, so an entry is a single
    ''' Header element with Name and Value attributes and no content, and a member left as Nothing
    ''' is simply left off.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class HTTPHeadersHeader

        Private nameField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of OperationRequest.Arguments, shaped exactly like HTTPHeadersHeader: Name and
    ''' Value appear as attributes on an Argument element.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class ArgumentsArgument

        Private nameField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' An error entry whose Code and Message are child elements, not attributes; it is the item
    ''' type of both OperationRequest.Errors and Request.Errors, so a change to it affects both
    ''' lists.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class ErrorsError

        Private codeField As String

        Private messageField As String

        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One help result: the Request that was answered, then any OperationInformation and
    ''' ResponseGroupInformation entries, each array filled from repeated elements that have no
    ''' wrapper.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class Information

        Private requestField As Request

        Private operationInformationField() As OperationInformation

        Private responseGroupInformationField() As ResponseGroupInformation

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("OperationInformation")> _
        Public Property OperationInformation() As OperationInformation()
            Get
                Return Me.operationInformationField
            End Get
            Set
                Me.operationInformationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ResponseGroupInformation")> _
        Public Property ResponseGroupInformation() As ResponseGroupInformation()
            Get
                Return Me.responseGroupInformationField
            End Get
            Set
                Me.responseGroupInformationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Echo of a request, returned inside Items and Information. It has one member per kind of
    ''' request, all independent: nothing here limits how many are set, the serializer writes every
    ''' member that is not Nothing, and code reading a reply has to test each member for Nothing.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class Request

        ''' <summary>
        ''' IsValid is a String, not a Boolean, so the text is kept exactly as received and has to
        ''' be compared as text.
        ''' </summary>
        Private isValidField As String

        Private helpRequestField As HelpRequest

        Private browseNodeLookupRequestField As BrowseNodeLookupRequest

        Private itemSearchRequestField As ItemSearchRequest

        Private itemLookupRequestField As ItemLookupRequest

        Private listSearchRequestField As ListSearchRequest

        Private listLookupRequestField As ListLookupRequest

        Private customerContentSearchRequestField As CustomerContentSearchRequest

        Private customerContentLookupRequestField As CustomerContentLookupRequest

        Private similarityLookupRequestField As SimilarityLookupRequest

        Private cartGetRequestField As CartGetRequest

        Private cartAddRequestField As CartAddRequest

        Private cartCreateRequestField As CartCreateRequest

        Private cartModifyRequestField As CartModifyRequest

        Private cartClearRequestField As CartClearRequest

        Private transactionLookupRequestField As TransactionLookupRequest

        Private sellerListingSearchRequestField As SellerListingSearchRequest

        Private sellerListingLookupRequestField As SellerListingLookupRequest

        Private sellerLookupRequestField As SellerLookupRequest

        Private tagLookupRequestField As TagLookupRequest

        Private vehicleSearchRequestField As VehicleSearchRequest

        Private vehiclePartSearchRequestField As VehiclePartSearchRequest

        Private vehiclePartLookupRequestField As VehiclePartLookupRequest

        Private errorsField() As ErrorsError

        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = value
            End Set
        End Property

        Public Property HelpRequest() As HelpRequest
            Get
                Return Me.helpRequestField
            End Get
            Set
                Me.helpRequestField = value
            End Set
        End Property

        Public Property BrowseNodeLookupRequest() As BrowseNodeLookupRequest
            Get
                Return Me.browseNodeLookupRequestField
            End Get
            Set
                Me.browseNodeLookupRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same ItemSearchRequest class that ItemSearch sends, so the criteria echoed in a
        ''' reply can be compared member by member with those that went out.
        ''' </summary>
        Public Property ItemSearchRequest() As ItemSearchRequest
            Get
                Return Me.itemSearchRequestField
            End Get
            Set
                Me.itemSearchRequestField = value
            End Set
        End Property

        Public Property ItemLookupRequest() As ItemLookupRequest
            Get
                Return Me.itemLookupRequestField
            End Get
            Set
                Me.itemLookupRequestField = value
            End Set
        End Property

        Public Property ListSearchRequest() As ListSearchRequest
            Get
                Return Me.listSearchRequestField
            End Get
            Set
                Me.listSearchRequestField = value
            End Set
        End Property

        Public Property ListLookupRequest() As ListLookupRequest
            Get
                Return Me.listLookupRequestField
            End Get
            Set
                Me.listLookupRequestField = value
            End Set
        End Property

        Public Property CustomerContentSearchRequest() As CustomerContentSearchRequest
            Get
                Return Me.customerContentSearchRequestField
            End Get
            Set
                Me.customerContentSearchRequestField = value
            End Set
        End Property

        Public Property CustomerContentLookupRequest() As CustomerContentLookupRequest
            Get
                Return Me.customerContentLookupRequestField
            End Get
            Set
                Me.customerContentLookupRequestField = value
            End Set
        End Property

        Public Property SimilarityLookupRequest() As SimilarityLookupRequest
            Get
                Return Me.similarityLookupRequestField
            End Get
            Set
                Me.similarityLookupRequestField = value
            End Set
        End Property

        Public Property CartGetRequest() As CartGetRequest
            Get
                Return Me.cartGetRequestField
            End Get
            Set
                Me.cartGetRequestField = value
            End Set
        End Property

        Public Property CartAddRequest() As CartAddRequest
            Get
                Return Me.cartAddRequestField
            End Get
            Set
                Me.cartAddRequestField = value
            End Set
        End Property

        Public Property CartCreateRequest() As CartCreateRequest
            Get
                Return Me.cartCreateRequestField
            End Get
            Set
                Me.cartCreateRequestField = value
            End Set
        End Property

        Public Property CartModifyRequest() As CartModifyRequest
            Get
                Return Me.cartModifyRequestField
            End Get
            Set
                Me.cartModifyRequestField = value
            End Set
        End Property

        Public Property CartClearRequest() As CartClearRequest
            Get
                Return Me.cartClearRequestField
            End Get
            Set
                Me.cartClearRequestField = value
            End Set
        End Property

        Public Property TransactionLookupRequest() As TransactionLookupRequest
            Get
                Return Me.transactionLookupRequestField
            End Get
            Set
                Me.transactionLookupRequestField = value
            End Set
        End Property

        Public Property SellerListingSearchRequest() As SellerListingSearchRequest
            Get
                Return Me.sellerListingSearchRequestField
            End Get
            Set
                Me.sellerListingSearchRequestField = value
            End Set
        End Property

        Public Property SellerListingLookupRequest() As SellerListingLookupRequest
            Get
                Return Me.sellerListingLookupRequestField
            End Get
            Set
                Me.sellerListingLookupRequestField = value
            End Set
        End Property

        Public Property SellerLookupRequest() As SellerLookupRequest
            Get
                Return Me.sellerLookupRequestField
            End Get
            Set
                Me.sellerLookupRequestField = value
            End Set
        End Property

        Public Property TagLookupRequest() As TagLookupRequest
            Get
                Return Me.tagLookupRequestField
            End Get
            Set
                Me.tagLookupRequestField = value
            End Set
        End Property

        Public Property VehicleSearchRequest() As VehicleSearchRequest
            Get
                Return Me.vehicleSearchRequestField
            End Get
            Set
                Me.vehicleSearchRequestField = value
            End Set
        End Property

        Public Property VehiclePartSearchRequest() As VehiclePartSearchRequest
            Get
                Return Me.vehiclePartSearchRequestField
            End Get
            Set
                Me.vehiclePartSearchRequestField = value
            End Set
        End Property

        Public Property VehiclePartLookupRequest() As VehiclePartLookupRequest
            Get
                Return Me.vehiclePartLookupRequestField
            End Get
            Set
                Me.vehiclePartLookupRequestField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapped list: an Errors element holding Error items of type ErrorsError; Nothing entries
        ''' are not written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)> _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one operation in a help reply: a name, a description and four lists.
    ''' RequiredParameters and AvailableParameters each wrap Parameter elements, while
    ''' DefaultResponseGroups and AvailableResponseGroups wrap ResponseGroup elements. For example
    ''' RequiredParameters {"A","B"} maps to a RequiredParameters element containing two Parameter
    ''' elements.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class OperationInformation

        Private nameField As String

        Private descriptionField As String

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

        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=false)> _
        Public Property RequiredParameters() As String()
            Get
                Return Me.requiredParametersField
            End Get
            Set
                Me.requiredParametersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=false)> _
        Public Property AvailableParameters() As String()
            Get
                Return Me.availableParametersField
            End Get
            Set
                Me.availableParametersField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=false)> _
        Public Property DefaultResponseGroups() As String()
            Get
                Return Me.defaultResponseGroupsField
            End Get
            Set
                Me.defaultResponseGroupsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=false)> _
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
    ''' Describes one response group in a help reply; ValidOperations wraps Operation elements,
    ''' Elements wraps Element elements, and CreationDate stays unparsed text.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class ResponseGroupInformation

        Private nameField As String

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

        ''' <summary>
        ''' Kept as a String, so any date parsing and handling of its format falls to the caller.
        ''' </summary>
        Public Property CreationDate() As String
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Operation", IsNullable:=false)> _
        Public Property ValidOperations() As String()
            Get
                Return Me.validOperationsField
            End Get
            Set
                Me.validOperationsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("Element", IsNullable:=false)> _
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
    ''' Body of an item search call. The first six members are plain strings written as element text
    ''' with no checks. Shared holds a single ItemSearchRequest written as a Shared element, and
    ''' Request holds any number of ItemSearchRequest entries written as repeated Request elements.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class ItemSearch

        Private marketplaceDomainField As String

        Private aWSAccessKeyIdField As String

        Private subscriptionIdField As String

        Private associateTagField As String

        Private xMLEscapingField As String

        Private validateField As String

        ''' <summary>
        ''' Shared and each Request entry are the same ItemSearchRequest class, so the same criteria
        ''' members are available in both places; this class does not combine them.
        ''' </summary>
        Private sharedField As ItemSearchRequest

        Private requestField() As ItemSearchRequest

        Public Property MarketplaceDomain() As String
            Get
                Return Me.marketplaceDomainField
            End Get
            Set
                Me.marketplaceDomainField = value
            End Set
        End Property

        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = value
            End Set
        End Property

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
        ''' XMLEscaping and Validate are Strings rather than enumerations or Booleans, so any value
        ''' is accepted locally.
        ''' </summary>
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
        ''' The brackets are needed because Shared is a Visual Basic keyword; the XML element name
        ''' is still Shared.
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
        ''' Each entry is written as its own Request element with no wrapper, so a two-entry array
        ''' yields two Request elements and Nothing yields none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")> _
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
    ''' Reply to an item search: the OperationRequest echo plus repeated Items elements, one array
    ''' entry each, so the array length equals the number of Items blocks, and the property is
    ''' Nothing when none arrive.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class ItemSearchResponse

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

        <System.Xml.Serialization.XmlElementAttribute("Items")> _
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
    ''' One block of search results. It repeats the Request that was answered, may carry a
    ''' CorrectedQuery, gives its totals as text, and lists results as Item elements directly inside
    ''' it, while SearchResultsMap and SearchBinSets arrive as wrapped lists.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class Items

        ''' <summary>
        ''' The same Request class that Information uses, so the code that reads request echoes can
        ''' serve both help and search replies.
        ''' </summary>
        Private requestField As Request

        Private correctedQueryField As CorrectedQuery

        Private qidField As String

        Private engineQueryField As String

        Private totalResultsField As String

        Private totalPagesField As String

        Private searchResultsMapField() As SearchResultsMapSearchIndex

        Private itemField() As Item

        Private searchBinSetsField() As SearchBinSet

        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = value
            End Set
        End Property

        Public Property CorrectedQuery() As CorrectedQuery
            Get
                Return Me.correctedQueryField
            End Get
            Set
                Me.correctedQueryField = value
            End Set
        End Property

        Public Property Qid() As String
            Get
                Return Me.qidField
            End Get
            Set
                Me.qidField = value
            End Set
        End Property

        Public Property EngineQuery() As String
            Get
                Return Me.engineQueryField
            End Get
            Set
                Me.engineQueryField = value
            End Set
        End Property

        ''' <summary>
        ''' nonNegativeInteger has no upper bound in the schema, so converting this text with
        ''' Integer.Parse can overflow on a large total, while Decimal.Parse accepts much larger
        ''' values; "0" is a valid total for a search with no hits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same string binding as TotalResults. As text, "10" and "010" are different strings even
        ''' though they name the same number, so compare after parsing, not as strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")> _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapper element SearchResultsMap holding one SearchIndex element per entry; an absent
        ''' wrapper leaves the property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchIndex", IsNullable:=false)> _
        Public Property SearchResultsMap() As SearchResultsMapSearchIndex()
            Get
                Return Me.searchResultsMapField
            End Get
            Set
                Me.searchResultsMapField = value
            End Set
        End Property

        ''' <summary>
        ''' No wrapper here: each Item element sits directly inside Items and becomes one entry, so
        ''' a block with three results yields a three-entry array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Item")> _
        Public Property Item() As Item()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Wrapper element SearchBinSets holding SearchBinSet items; with IsNullable False, Nothing
        ''' entries are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchBinSet", IsNullable:=false)> _
        Public Property SearchBinSets() As SearchBinSet()
            Get
                Return Me.searchBinSetsField
            End Get
            Set
                Me.searchBinSetsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds Keywords and Message as child-element text. Items exposes it through its
    ''' CorrectedQuery property, which stays Nothing when the reply contains no such element.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public NotInheritable Class CorrectedQuery

        Private keywordsField As String

        Private messageField As String

        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = value
            End Set
        End Property

        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class

End Namespace
