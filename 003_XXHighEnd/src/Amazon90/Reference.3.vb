' Defines plain data classes that XmlSerializer maps to and from the XML of the Amazon e-commerce
' web service. They cover help information about operations and response groups, the ItemSearch
' call envelope, and the ItemSearchResponse tree down to items, links and image sets. Each class
' only holds private fields behind get/set properties, with no logic, validation or defaults, so
' every member starts as Nothing. Serialization attributes decide the XML shape: some properties
' become attributes, some arrays repeat as flattened sibling elements, and others sit inside a
' wrapper element with named children. Data read from a response fills ItemSearchResponse, then
' each Items, then each Item and its nested parts, while Request and ErrorsError carry the echoed
' call and any reported problems alongside.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02

Namespace Amazon90
    
    ''' <summary>
    ''' Holds one name/value pair. AnonymousType:=true tells XmlSerializer this is an inline schema
    ''' type with no type name of its own. The namespace given to XmlType must match the service's
    ''' XML exactly; elements in another namespace are not bound on read, and the matching fields
    ''' simply stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class HTTPHeadersHeader
        
        ''' <summary>
        ''' Backing store for Name; it stays Nothing until the attribute is read or the property is
        ''' set, and XmlSerializer writes no attribute for a Nothing value.
        ''' </summary>
        Private nameField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' XmlAttribute makes Name an attribute on the element instead of a child element, so a
        ''' pair with Name "A" and Value "B" is written as one element carrying Name="A" and
        ''' Value="B".
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Value uses the same attribute mapping as Name. The string is stored exactly as given,
        ''' and the serializer escapes characters such as &amp; and &lt; when writing it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' Same shape as HTTPHeadersHeader: a name/value pair kept as two attributes. The two classes
    ''' are distinct types, so one cannot be assigned where the other is expected even though their
    ''' members match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ArgumentsArgument
        
        Private nameField As String
        
        Private valueField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' Carries one error reported by the service. Unlike the pair classes above, Code and Message
    ''' have no XmlAttribute, so each maps to a child element named after its property; renaming
    ''' either property changes the element name and stops it from being read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ErrorsError
        
        Private codeField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Code is stored as received text. Nothing here limits it to a known set, so compare codes
        ''' as strings.
        ''' </summary>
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
    ''' Groups the echoed request with descriptive entries about operations and response groups.
    ''' Both arrays use XmlElement, so they are flattened: three OperationInformation entries appear
    ''' as three sibling OperationInformation elements directly inside this element, with no wrapper
    ''' around them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Information
        
        ''' <summary>
        ''' Echo of the request this information answers; Nothing when the XML carries no Request
        ''' element.
        ''' </summary>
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
        
        ''' <summary>
        ''' The flattened array is only assigned when such elements are read, so check it for
        ''' Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OperationInformation")>  _
        Public Property OperationInformation() As OperationInformation()
            Get
                Return Me.operationInformationField
            End Get
            Set
                Me.operationInformationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroupInformation")>  _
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
    ''' Echoes which request was processed and whether it passed validation. Each typed field holds
    ''' one kind of request. The class sets no rule tying them together, so any of them may be
    ''' Nothing, and reading code should test the one it sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Request
        
        ''' <summary>
        ''' IsValid is kept as text, not Boolean, so it holds exactly what the XML contains; any
        ''' conversion is left to the caller.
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
        
        ''' <summary>
        ''' Errors found for this request, exposed through the Errors property with a wrapped
        ''' layout.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' HelpRequest and the typed properties after it have no XML attributes, so each maps to a
        ''' child element with the same name as the property. Renaming a property renames the
        ''' element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each cart request property maps to its own element and backing field; setting
        ''' CartAddRequest leaves CartCreateRequest and the others unchanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlArrayItem produces a wrapper: two errors are written as one Errors element holding
        ''' two Error children. IsNullable:=false means a Nothing entry in the array is skipped
        ''' instead of being written as a nil Error element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)>  _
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
    ''' Describes one operation: its name, its description and four lists of parameter and response
    ''' group names. All four lists use wrapper elements, so each array sits under an element named
    ''' after its property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class OperationInformation
        
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Required and available parameters share the item name Parameter. They are told apart
        ''' only by their wrapper elements, RequiredParameters and AvailableParameters.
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
        ''' A list with entries "A" and "B" is written as a RequiredParameters element holding two
        ''' Parameter children. If the wrapper is absent from the XML, the property is never
        ''' assigned and stays Nothing.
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
        ''' Default and available response groups likewise share the item name ResponseGroup and
        ''' differ only by their wrappers.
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
    ''' Describes one response group: its name, a creation date, the operations it can be used with
    ''' and the element names it returns, each list kept as a wrapped string array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ResponseGroupInformation
        
        Private nameField As String
        
        ''' <summary>
        ''' CreationDate is a plain string with no DataType, so the serializer does no date parsing;
        ''' the text is kept as it appears, and parsing is left to the caller.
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
        ''' Each entry in ValidOperations is an Operation child of the ValidOperations wrapper. The
        ''' strings are not checked against any operation names elsewhere in this file.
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
        ''' Elements holds Element children; Nothing entries are skipped on write because IsNullable
        ''' is false.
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
    ''' Envelope for an item search call. It holds identity and option strings at the top level, one
    ''' Shared ItemSearchRequest and a flattened array of ItemSearchRequest entries. Each top-level
    ''' string maps to a child element named after its property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemSearch
        
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' The access key is an ordinary string member. Whatever is assigned here is written into
        ''' the outgoing XML as element text, like every other field.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' XMLEscaping and Validate are strings, not enums or Booleans, so no value is checked
        ''' here; any text assigned is written as is.
        ''' </summary>
        Private xMLEscapingField As String
        
        Private validateField As String
        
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
        ''' Shared is bracketed because it is a Visual Basic keyword. The brackets do not reach the
        ''' XML, where the element is named Shared.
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
        ''' Request is flattened by XmlElement, so two search requests become two sibling Request
        ''' elements after Shared. A Nothing array writes no Request element at all.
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
    ''' Result of an item search: the operation echo plus a flattened Items array, which may hold
    ''' several Items elements side by side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemSearchResponse
        
        ''' <summary>
        ''' Holds the OperationRequest element when it is present; otherwise the field stays
        ''' Nothing.
        ''' </summary>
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
        ''' Read results by looping over Items, then over each entry's Item array. Either level can
        ''' be Nothing when the XML lacks those elements, so guard both.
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
    ''' One result set: the request echo, an optional corrected query, search metadata and counts,
    ''' the matching Item entries, a per-index results map and bin sets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Items
        
        Private requestField As Request
        
        Private correctedQueryField As CorrectedQuery
        
        ''' <summary>
        ''' Qid and EngineQuery are kept as opaque strings; nothing in this class reads or derives
        ''' them.
        ''' </summary>
        Private qidField As String
        
        Private engineQueryField As String
        
        ''' <summary>
        ''' The counts are strings because the XSD type nonNegativeInteger has no upper bound. Parse
        ''' them with Long.Parse or Decimal.Parse and guard for Nothing, since
        ''' Integer.Parse("3000000000") overflows Int32.
        ''' </summary>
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
        ''' DataType nonNegativeInteger sets the XSD type for this element, but the property still
        ''' holds the raw text. For example, "120" stays a string until Long.Parse turns it into
        ''' 120.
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
        ''' SearchResultsMap is wrapped: each per-index entry is a SearchIndex child of a single
        ''' SearchResultsMap element.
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
        ''' Item is flattened, so ten results arrive as ten sibling Item elements inside Items. The
        ''' array may be Nothing when none are present, so guard before reading Item(0).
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
        
        ''' <summary>
        ''' SearchBinSets is wrapped, with each entry read from a SearchBinSet child element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchBinSet", IsNullable:=false)>  _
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
    ''' Holds a corrected keyword string and a message. The type is used both on Items and on each
    ''' SearchResultsMapSearchIndex, so one class serves both levels.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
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
    
    ''' <summary>
    ''' Per-index summary inside SearchResultsMap: the index name, result and page counts, an
    ''' optional correction, a rank and the ASINs found in that index.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class SearchResultsMapSearchIndex
        
        Private indexNameField As String
        
        Private resultsField As String
        
        Private pagesField As String
        
        Private correctedQueryField As CorrectedQuery
        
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
        ''' Results and Pages follow the same rule as Items.TotalResults: an unbounded integer type
        ''' is kept as text and must be parsed by the caller.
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
        
        Public Property CorrectedQuery() As CorrectedQuery
            Get
                Return Me.correctedQueryField
            End Get
            Set
                Me.correctedQueryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RelevanceRank uses positiveInteger, so valid values start at 1. Compare parsed numbers
        ''' rather than strings, because as text "10" sorts before "9".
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
        ''' ASIN is flattened, so each identifier is its own ASIN element directly inside the
        ''' SearchIndex element.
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
    ''' One product in a result set. Every member is a reference that stays Nothing unless its
    ''' element is present. Check before dereferencing, for example test ItemAttributes for Nothing
    ''' before reading anything from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Item
        
        ''' <summary>
        ''' ASIN and ParentASIN are plain identifier strings. Nothing here links an item object to a
        ''' parent object; only the text is kept.
        ''' </summary>
        Private aSINField As String
        
        Private parentASINField As String
        
        ''' <summary>
        ''' Item-level errors, separate from Request.Errors; both use the same wrapped Error layout.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        Private detailPageURLField As String
        
        Private itemLinksField() As ItemLink
        
        ''' <summary>
        ''' SalesRank is a string with no DataType, so unlike TotalResults it carries no XSD integer
        ''' type. Parse it yourself if ordering by rank is needed.
        ''' </summary>
        Private salesRankField As String
        
        ''' <summary>
        ''' Item has three separate Image fields for small, medium and large. ImageSet below repeats
        ''' these sizes and adds swatch, thumbnail and tiny.
        ''' </summary>
        Private smallImageField As Image
        
        Private mediumImageField As Image
        
        Private largeImageField As Image
        
        Private imageSetsField() As ItemImageSets
        
        Private itemAttributesField As ItemAttributes
        
        Private merchantItemAttributesField As MerchantItemAttributes
        
        Private relatedItemsField() As RelatedItems
        
        Private collectionsField() As CollectionsCollection
        
        Private subjectsField() As String
        
        Private offerSummaryField As OfferSummary
        
        Private offersField As Offers
        
        Private variationSummaryField As VariationSummary
        
        Private variationsField As Variations
        
        Private customerReviewsField As CustomerReviews
        
        Private editorialReviewsField() As EditorialReview
        
        Private similarProductsField() As SimilarProductsSimilarProduct
        
        Private accessoriesField() As AccessoriesAccessory
        
        Private tracksField() As TracksDisc
        
        Private browseNodesField As BrowseNodes
        
        Private tagsField As Tags
        
        Private listmaniaListsField() As ListmaniaListsListmaniaList
        
        Private searchInsideField As SearchInside
        
        Private alternateVersionsField() As ItemAlternateVersion
        
        Public Property ASIN() As String
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = value
            End Set
        End Property
        
        Public Property ParentASIN() As String
            Get
                Return Me.parentASINField
            End Get
            Set
                Me.parentASINField = value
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
        
        <System.Xml.Serialization.XmlArrayItemAttribute("ItemLink", IsNullable:=false)>  _
        Public Property ItemLinks() As ItemLink()
            Get
                Return Me.itemLinksField
            End Get
            Set
                Me.itemLinksField = value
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
        
        ''' <summary>
        ''' ImageSets works on two levels: Item holds several ImageSets elements side by side, and
        ''' each of those holds several ImageSet elements side by side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ImageSets")>  _
        Public Property ImageSets() As ItemImageSets()
            Get
                Return Me.imageSetsField
            End Get
            Set
                Me.imageSetsField = value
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
        
        Public Property MerchantItemAttributes() As MerchantItemAttributes
            Get
                Return Me.merchantItemAttributesField
            End Get
            Set
                Me.merchantItemAttributesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' RelatedItems is flattened while Collections is wrapped. Swapping these attributes
        ''' changes where the serializer looks, and the property then stays Nothing without any
        ''' error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RelatedItems")>  _
        Public Property RelatedItems() As RelatedItems()
            Get
                Return Me.relatedItemsField
            End Get
            Set
                Me.relatedItemsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Collection", IsNullable:=false)>  _
        Public Property Collections() As CollectionsCollection()
            Get
                Return Me.collectionsField
            End Get
            Set
                Me.collectionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subjects is a wrapped list of strings, each read from a Subject child element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Subject", IsNullable:=false)>  _
        Public Property Subjects() As String()
            Get
                Return Me.subjectsField
            End Get
            Set
                Me.subjectsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' OfferSummary, Offers, VariationSummary and Variations are single child objects, not
        ''' arrays, so each holds at most one element's content.
        ''' </summary>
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
        
        ''' <summary>
        ''' EditorialReviews, SimilarProducts and Accessories are wrapped lists, each with its own
        ''' child element name given in XmlArrayItem.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("EditorialReview", IsNullable:=false)>  _
        Public Property EditorialReviews() As EditorialReview()
            Get
                Return Me.editorialReviewsField
            End Get
            Set
                Me.editorialReviewsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=false)>  _
        Public Property SimilarProducts() As SimilarProductsSimilarProduct()
            Get
                Return Me.similarProductsField
            End Get
            Set
                Me.similarProductsField = value
            End Set
        End Property
        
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
        ''' The Tracks wrapper holds Disc children, so the array has one entry per Disc element, not
        ''' one per track.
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
        
        Public Property BrowseNodes() As BrowseNodes
            Get
                Return Me.browseNodesField
            End Get
            Set
                Me.browseNodesField = value
            End Set
        End Property
        
        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ListmaniaLists is wrapped, with each entry read from a ListmaniaList child element.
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
        ''' AlternateVersions is wrapped, with AlternateVersion children. Like the other wrapped
        ''' lists, Nothing entries are not written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AlternateVersion", IsNullable:=false)>  _
        Public Property AlternateVersions() As ItemAlternateVersion()
            Get
                Return Me.alternateVersionsField
            End Get
            Set
                Me.alternateVersionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One description/URL pair for an item. Both are child elements, not attributes, unlike the
    ''' header and argument pairs above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemLink
        
        Private descriptionField As String
        
        Private uRLField As String
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups image sets under a MerchantId string, so one item can carry several ItemImageSets
    ''' entries, each with its own id and its own sets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemImageSets
        
        Private merchantIdField As String
        
        Private imageSetField() As ImageSet
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ImageSet is flattened, so each set is an ImageSet element directly inside the ImageSets
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ImageSet")>  _
        Public Property ImageSet() As ImageSet()
            Get
                Return Me.imageSetField
            End Get
            Set
                Me.imageSetField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Up to six sizes of one image, plus a Category attribute. Each size is an independent Image
    ''' reference that is Nothing when absent, so a set may have a swatch but no large image.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ImageSet
        
        Private swatchImageField As Image
        
        Private smallImageField As Image
        
        Private thumbnailImageField As Image
        
        Private tinyImageField As Image
        
        Private mediumImageField As Image
        
        Private largeImageField As Image
        
        Private categoryField As String
        
        Public Property SwatchImage() As Image
            Get
                Return Me.swatchImageField
            End Get
            Set
                Me.swatchImageField = value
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
        
        Public Property ThumbnailImage() As Image
            Get
                Return Me.thumbnailImageField
            End Get
            Set
                Me.thumbnailImageField = value
            End Set
        End Property
        
        Public Property TinyImage() As Image
            Get
                Return Me.tinyImageField
            End Get
            Set
                Me.tinyImageField = value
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
        
        ''' <summary>
        ''' Category is an XML attribute on the ImageSet element, so it is read from the opening tag
        ''' rather than from a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
    End Class
    
End Namespace
