' Defines the XML-serializable data shapes for the service's help, item-search request and
' item-search response messages. Information and Request echo what the service received.
' ItemSearch is the outgoing body, with credential strings, one Shared ItemSearchRequest and any
' number of per-call ItemSearchRequest entries. ItemSearchResponse nests OperationRequest and
' Items blocks, and each Items block lists Item records that carry images, attributes, offers,
' reviews and related data. Every class is a sealed set of field-backed properties with no logic,
' so XmlSerializer does all reading and writing by reflecting over the public properties and their
' attributes. An element missing from the XML leaves its property Nothing, so callers must
' null-check each level before going deeper.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02
Imports BrowseNodeLookupRequest = XXHighEnd.Amazon90.BrowseNodeLookupRequest
Imports CartClearRequest = XXHighEnd.Amazon90.CartClearRequest

Namespace Amazon01
    
    ''' <summary>
    ''' Holds one name/value pair. The class attributes below repeat on every class in this file:
    ''' the debugger steps over these trivial accessors, Serializable permits runtime serialization
    ''' apart from XmlSerializer, and the XmlType namespace must equal the namespace of the incoming
    ''' XML, or the serializer will not match the elements and the properties stay Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class HTTPHeadersHeader
        
        Private nameField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' XmlAttribute makes Name an attribute on the owning element rather than a child element;
        ''' the property name becomes the attribute name, so renaming the property changes what is
        ''' read and written.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Value is also written as an attribute. A header therefore has no child elements, and a
        ''' Nothing value drops that attribute from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One error entry, read from each Error item inside an Errors wrapper; both Request.Errors and
    ''' Item.Errors use this type. Code and Message are plain child elements kept as raw text, so
    ''' callers compare codes as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ErrorsError
        
        Private codeField As String
        
        Private messageField As String
        
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = Value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Help payload: an echo of the Request plus descriptions of operations and response groups.
    ''' Each of the three properties is independent, and any of them may be Nothing when its element
    ''' is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Information
        
        Private requestField As Request
        
        ''' <summary>
        ''' Filled from repeated OperationInformation elements that sit directly under this element
        ''' with no wrapper, because of the XmlElement attribute on the property. One element gives
        ''' an array of length 1; none leaves the field Nothing rather than an empty array.
        ''' </summary>
        Private operationInformationField() As OperationInformation
        
        Private responseGroupInformationField() As ResponseGroupInformation
        
        Public Property Request() As Request
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("OperationInformation")>  _
        Public Property OperationInformation() As OperationInformation()
            Get
                ' The getter returns the stored array reference itself, not a copy, so writing
                ' into the returned array changes this object's state. The same holds for every
                ' array property in this file.
                Return Me.operationInformationField
            End Get
            Set
                Me.operationInformationField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Same flat repetition as OperationInformation: every ResponseGroupInformation element
        ''' becomes one array entry, in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ResponseGroupInformation")>  _
        Public Property ResponseGroupInformation() As ResponseGroupInformation()
            Get
                Return Me.responseGroupInformationField
            End Get
            Set
                Me.responseGroupInformationField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Echo of the request the service processed. It has one slot per operation's request type plus
    ''' an Errors list; the serializer fills only the slots whose elements appear and leaves the
    ''' rest Nothing, so callers find the operation by checking which slot is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Request
        
        ''' <summary>
        ''' IsValid is stored as text, not Boolean, so the serializer accepts any content unchanged;
        ''' callers must compare the string rather than rely on a parsed flag.
        ''' </summary>
        Private isValidField As String
        
        Private helpRequestField As HelpRequest
        
        ''' <summary>
        ''' Uses the aliased type from the Imports at the top, so this property's type differs from
        ''' the other request slots here, which resolve through the Amazon02 import or this
        ''' namespace.
        ''' </summary>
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
        
        ''' <summary>
        ''' Also uses the aliased type; changing the alias changes the type this slot serializes as,
        ''' without any edit in this class.
        ''' </summary>
        Private cartClearRequestField As CartClearRequest
        
        Private transactionLookupRequestField As TransactionLookupRequest
        
        Private sellerListingSearchRequestField As SellerListingSearchRequest
        
        Private sellerListingLookupRequestField As SellerListingLookupRequest
        
        Private sellerLookupRequestField As SellerLookupRequest
        
        Private tagLookupRequestField As TagLookupRequest
        
        ''' <summary>
        ''' Errors describing why the request was rejected or partly failed; Nothing when the
        ''' service reported none.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        Public Property IsValid() As String
            Get
                Return Me.isValidField
            End Get
            Set
                Me.isValidField = Value
            End Set
        End Property
        
        Public Property HelpRequest() As HelpRequest
            Get
                Return Me.helpRequestField
            End Get
            Set
                Me.helpRequestField = Value
            End Set
        End Property
        
        Public Property BrowseNodeLookupRequest() As BrowseNodeLookupRequest
            Get
                Return Me.browseNodeLookupRequestField
            End Get
            Set
                Me.browseNodeLookupRequestField = Value
            End Set
        End Property
        
        Public Property ItemSearchRequest() As ItemSearchRequest
            Get
                Return Me.itemSearchRequestField
            End Get
            Set
                Me.itemSearchRequestField = Value
            End Set
        End Property
        
        Public Property ItemLookupRequest() As ItemLookupRequest
            Get
                Return Me.itemLookupRequestField
            End Get
            Set
                Me.itemLookupRequestField = Value
            End Set
        End Property
        
        Public Property ListSearchRequest() As ListSearchRequest
            Get
                Return Me.listSearchRequestField
            End Get
            Set
                Me.listSearchRequestField = Value
            End Set
        End Property
        
        Public Property ListLookupRequest() As ListLookupRequest
            Get
                Return Me.listLookupRequestField
            End Get
            Set
                Me.listLookupRequestField = Value
            End Set
        End Property
        
        Public Property CustomerContentSearchRequest() As CustomerContentSearchRequest
            Get
                Return Me.customerContentSearchRequestField
            End Get
            Set
                Me.customerContentSearchRequestField = Value
            End Set
        End Property
        
        Public Property CustomerContentLookupRequest() As CustomerContentLookupRequest
            Get
                Return Me.customerContentLookupRequestField
            End Get
            Set
                Me.customerContentLookupRequestField = Value
            End Set
        End Property
        
        Public Property SimilarityLookupRequest() As SimilarityLookupRequest
            Get
                Return Me.similarityLookupRequestField
            End Get
            Set
                Me.similarityLookupRequestField = Value
            End Set
        End Property
        
        Public Property CartGetRequest() As CartGetRequest
            Get
                Return Me.cartGetRequestField
            End Get
            Set
                Me.cartGetRequestField = Value
            End Set
        End Property
        
        Public Property CartAddRequest() As CartAddRequest
            Get
                Return Me.cartAddRequestField
            End Get
            Set
                Me.cartAddRequestField = Value
            End Set
        End Property
        
        Public Property CartCreateRequest() As CartCreateRequest
            Get
                Return Me.cartCreateRequestField
            End Get
            Set
                Me.cartCreateRequestField = Value
            End Set
        End Property
        
        Public Property CartModifyRequest() As CartModifyRequest
            Get
                Return Me.cartModifyRequestField
            End Get
            Set
                Me.cartModifyRequestField = Value
            End Set
        End Property
        
        Public Property CartClearRequest() As CartClearRequest
            Get
                Return Me.cartClearRequestField
            End Get
            Set
                Me.cartClearRequestField = Value
            End Set
        End Property
        
        Public Property TransactionLookupRequest() As TransactionLookupRequest
            Get
                Return Me.transactionLookupRequestField
            End Get
            Set
                Me.transactionLookupRequestField = Value
            End Set
        End Property
        
        Public Property SellerListingSearchRequest() As SellerListingSearchRequest
            Get
                Return Me.sellerListingSearchRequestField
            End Get
            Set
                Me.sellerListingSearchRequestField = Value
            End Set
        End Property
        
        Public Property SellerListingLookupRequest() As SellerListingLookupRequest
            Get
                Return Me.sellerListingLookupRequestField
            End Get
            Set
                Me.sellerListingLookupRequestField = Value
            End Set
        End Property
        
        Public Property SellerLookupRequest() As SellerLookupRequest
            Get
                Return Me.sellerLookupRequestField
            End Get
            Set
                Me.sellerLookupRequestField = Value
            End Set
        End Property
        
        Public Property TagLookupRequest() As TagLookupRequest
            Get
                Return Me.tagLookupRequestField
            End Get
            Set
                Me.tagLookupRequestField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an Errors wrapper element holding one Error child per entry. With
        ''' IsNullable false, a Nothing entry in the array is written with no element at all rather
        ''' than as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)>  _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Description of one operation: its name, text, and four string lists naming parameters and
    ''' response groups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class OperationInformation
        
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Each of the four lists is Nothing when its wrapper element is absent, and an empty array
        ''' when the wrapper is present but has no items.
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
                Me.nameField = Value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' RequiredParameters and AvailableParameters both use the item name Parameter; only the
        ''' wrapper element, named after the property, tells the two lists apart.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=false)>  _
        Public Property RequiredParameters() As String()
            Get
                Return Me.requiredParametersField
            End Get
            Set
                Me.requiredParametersField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Parameter", IsNullable:=false)>  _
        Public Property AvailableParameters() As String()
            Get
                Return Me.availableParametersField
            End Get
            Set
                Me.availableParametersField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for response groups: DefaultResponseGroups and AvailableResponseGroups
        ''' share the ResponseGroup item name and differ only by wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=false)>  _
        Public Property DefaultResponseGroups() As String()
            Get
                Return Me.defaultResponseGroupsField
            End Get
            Set
                Me.defaultResponseGroupsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("ResponseGroup", IsNullable:=false)>  _
        Public Property AvailableResponseGroups() As String()
            Get
                Return Me.availableResponseGroupsField
            End Get
            Set
                Me.availableResponseGroupsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Description of one response group: its name, creation date, the operations it applies to and
    ''' the elements it returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ResponseGroupInformation
        
        Private nameField As String
        
        ''' <summary>
        ''' CreationDate is kept as a string with no date parsing, so its format is whatever the XML
        ''' holds; callers that need a date must parse it themselves and handle failure.
        ''' </summary>
        Private creationDateField As String
        
        Private validOperationsField() As String
        
        Private elementsField() As String
        
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = Value
            End Set
        End Property
        
        Public Property CreationDate() As String
            Get
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' ValidOperations is a wrapper with Operation items, each the plain text of an operation
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Operation", IsNullable:=false)>  _
        Public Property ValidOperations() As String()
            Get
                Return Me.validOperationsField
            End Get
            Set
                Me.validOperationsField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Elements uses the item name Element; each entry is just text, so there is no structure
        ''' beyond the string.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Element", IsNullable:=false)>  _
        Public Property Elements() As String()
            Get
                Return Me.elementsField
            End Get
            Set
                Me.elementsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outgoing item-search body. The string settings sit beside one Shared ItemSearchRequest and
    ''' an array of per-call ItemSearchRequest entries of the same type; which values the service
    ''' merges between Shared and each entry is not decided here, since the class only carries them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemSearch
        
        Private marketplaceDomainField As String
        
        ''' <summary>
        ''' All of these settings are plain element text; a Nothing value leaves its element out of
        ''' the serialized request.
        ''' </summary>
        Private aWSAccessKeyIdField As String
        
        Private subscriptionIdField As String
        
        Private associateTagField As String
        
        ''' <summary>
        ''' XMLEscaping and Validate are strings, not enums or Booleans, so any text is accepted
        ''' here; a misspelled value reaches the service unchecked.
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
                Me.marketplaceDomainField = Value
            End Set
        End Property
        
        Public Property AWSAccessKeyId() As String
            Get
                Return Me.aWSAccessKeyIdField
            End Get
            Set
                Me.aWSAccessKeyIdField = Value
            End Set
        End Property
        
        Public Property SubscriptionId() As String
            Get
                Return Me.subscriptionIdField
            End Get
            Set
                Me.subscriptionIdField = Value
            End Set
        End Property
        
        Public Property AssociateTag() As String
            Get
                Return Me.associateTagField
            End Get
            Set
                Me.associateTagField = Value
            End Set
        End Property
        
        Public Property XMLEscaping() As String
            Get
                Return Me.xMLEscapingField
            End Get
            Set
                Me.xMLEscapingField = Value
            End Set
        End Property
        
        Public Property Validate() As String
            Get
                Return Me.validateField
            End Get
            Set
                Me.validateField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets are needed because Shared is a Visual Basic keyword; the element name written
        ''' and read is still Shared.
        ''' </summary>
        Public Property [Shared]() As ItemSearchRequest
            Get
                Return Me.sharedField
            End Get
            Set
                Me.sharedField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' The XmlElement attribute sends each entry as its own Request element directly under the
        ''' body. For example, a two-entry array produces two sibling Request elements, and Nothing
        ''' produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Request")>  _
        Public Property Request() As ItemSearchRequest()
            Get
                Return Me.requestField
            End Get
            Set
                Me.requestField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top-level result of an item search: an OperationRequest block and one or more Items blocks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemSearchResponse
        
        Private operationRequestField As OperationRequest
        
        Private itemsField() As Items
        
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Items element becomes one entry. Multiple entries appear when the XML holds several
        ''' Items elements, and their order matches the Request entries only as far as the XML keeps
        ''' that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Items")>  _
        Public Property Items() As Items()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One block of search results: the echoed Request, optional query correction, paging counts, a
    ''' per-index map, the Item list and bin sets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Items
        
        ''' <summary>
        ''' This is the same Request type as in Information, so its IsValid and Errors are where
        ''' per-block problems appear.
        ''' </summary>
        Private requestField As Request
        
        Private correctedQueryField As CorrectedQuery
        
        ''' <summary>
        ''' Qid and EngineQuery are opaque strings carried as received; nothing here reads or
        ''' changes them.
        ''' </summary>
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
                Me.requestField = Value
            End Set
        End Property
        
        Public Property CorrectedQuery() As CorrectedQuery
            Get
                Return Me.correctedQueryField
            End Get
            Set
                Me.correctedQueryField = Value
            End Set
        End Property
        
        Public Property Qid() As String
            Get
                Return Me.qidField
            End Get
            Set
                Me.qidField = Value
            End Set
        End Property
        
        Public Property EngineQuery() As String
            Get
                Return Me.engineQueryField
            End Get
            Set
                Me.engineQueryField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' The XSD type nonNegativeInteger makes XmlSerializer handle the value as an integer
        ''' string, which is why the property stays String. Callers parse it, for example "1250" to
        ''' 1250; Integer.Parse overflows above 2,147,483,647, so Long is the safer target.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalResults() As String
            Get
                Return Me.totalResultsField
            End Get
            Set
                Me.totalResultsField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' TotalPages follows the same rule; zero is a valid value and should be checked before it
        ''' is used as a divisor or loop bound.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property TotalPages() As String
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapper SearchResultsMap with one SearchIndex child per searched index; each entry gives
        ''' that index's own counts and ASIN list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchIndex", IsNullable:=false)>  _
        Public Property SearchResultsMap() As SearchResultsMapSearchIndex()
            Get
                Return Me.searchResultsMapField
            End Get
            Set
                Me.searchResultsMapField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Items are repeated flat under this block with no wrapper element. Nothing means no Item
        ''' elements arrived, not an empty result page.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Item")>  _
        Public Property Item() As Item()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapper SearchBinSets with SearchBinSet children; like the other lists, it is Nothing
        ''' when the wrapper is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("SearchBinSet", IsNullable:=false)>  _
        Public Property SearchBinSets() As SearchBinSet()
            Get
                Return Me.searchBinSetsField
            End Get
            Set
                Me.searchBinSetsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A corrected query: the replacement keywords and the message text. The same type is reused at
    ''' two levels, once per Items block and once per SearchResultsMap entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class CorrectedQuery
        
        Private keywordsField As String
        
        Private messageField As String
        
        Public Property Keywords() As String
            Get
                Return Me.keywordsField
            End Get
            Set
                Me.keywordsField = Value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Per-index slice of a search: index name, result and page counts, an optional correction, a
    ''' relevance rank and the matching ASINs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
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
                Me.indexNameField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Results and Pages use nonNegativeInteger like TotalResults, so "0" is a legal value, and
        ''' both need the same parsing care.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Results() As String
            Get
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Pages() As String
            Get
                Return Me.pagesField
            End Get
            Set
                Me.pagesField = Value
            End Set
        End Property
        
        Public Property CorrectedQuery() As CorrectedQuery
            Get
                Return Me.correctedQueryField
            End Get
            Set
                Me.correctedQueryField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared positiveInteger in the schema, so the lowest valid rank is 1, unlike Results
        ''' and Pages, which may be 0; it is still a string and must be parsed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property RelevanceRank() As String
            Get
                Return Me.relevanceRankField
            End Get
            Set
                Me.relevanceRankField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Each ASIN element directly under the SearchIndex becomes one string entry, in document
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ASIN")>  _
        Public Property ASIN() As String()
            Get
                Return Me.aSINField
            End Get
            Set
                Me.aSINField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One product record. Only ASIN identifies it; every other section stays Nothing unless its
    ''' element is in the response, so code reading an Item must not assume any section is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class Item
        
        Private aSINField As String
        
        ''' <summary>
        ''' ParentASIN is a separate string; nothing here links it to another Item, so callers match
        ''' it against ASIN values themselves.
        ''' </summary>
        Private parentASINField As String
        
        ''' <summary>
        ''' Item-level errors use the same Errors wrapper with Error items as Request.Errors, so one
        ''' handler works for both levels.
        ''' </summary>
        Private errorsField() As ErrorsError
        
        Private detailPageURLField As String
        
        Private itemLinksField() As ItemLink
        
        ''' <summary>
        ''' SalesRank is text, not a number; parse it before comparing, because string order puts
        ''' "10" before "9".
        ''' </summary>
        Private salesRankField As String
        
        Private smallImageField As Image
        
        ''' <summary>
        ''' Small, medium and large images are single optional elements, separate from the sets in
        ''' ImageSets; any may be Nothing on its own.
        ''' </summary>
        Private mediumImageField As Image
        
        Private largeImageField As Image
        
        ''' <summary>
        ''' Two levels of arrays: each ImageSets element becomes one ItemImageSets entry, and each
        ''' of those holds its own list of ImageSet records.
        ''' </summary>
        Private imageSetsField() As ItemImageSets
        
        Private itemAttributesField As ItemAttributes
        
        Private merchantItemAttributesField As MerchantItemAttributes
        
        ''' <summary>
        ''' RelatedItems repeats flat under Item; each element is a separate entry rather than items
        ''' inside a wrapper.
        ''' </summary>
        Private relatedItemsField() As RelatedItems
        
        Private collectionsField() As CollectionsCollection
        
        ''' <summary>
        ''' Subjects is a wrapper with Subject items, each plain text.
        ''' </summary>
        Private subjectsField() As String
        
        Private offerSummaryField As OfferSummary
        
        ''' <summary>
        ''' Offers, OfferSummary, Variations, VariationSummary and CustomerReviews are single
        ''' optional blocks; a summary may arrive without its detailed block or the other way round,
        ''' so check each one.
        ''' </summary>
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
                Me.aSINField = Value
            End Set
        End Property
        
        Public Property ParentASIN() As String
            Get
                Return Me.parentASINField
            End Get
            Set
                Me.parentASINField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)>  _
        Public Property Errors() As ErrorsError()
            Get
                Return Me.errorsField
            End Get
            Set
                Me.errorsField = Value
            End Set
        End Property
        
        Public Property DetailPageURL() As String
            Get
                Return Me.detailPageURLField
            End Get
            Set
                Me.detailPageURLField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("ItemLink", IsNullable:=false)>  _
        Public Property ItemLinks() As ItemLink()
            Get
                Return Me.itemLinksField
            End Get
            Set
                Me.itemLinksField = Value
            End Set
        End Property
        
        Public Property SalesRank() As String
            Get
                Return Me.salesRankField
            End Get
            Set
                Me.salesRankField = Value
            End Set
        End Property
        
        Public Property SmallImage() As Image
            Get
                Return Me.smallImageField
            End Get
            Set
                Me.smallImageField = Value
            End Set
        End Property
        
        Public Property MediumImage() As Image
            Get
                Return Me.mediumImageField
            End Get
            Set
                Me.mediumImageField = Value
            End Set
        End Property
        
        Public Property LargeImage() As Image
            Get
                Return Me.largeImageField
            End Get
            Set
                Me.largeImageField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ImageSets")>  _
        Public Property ImageSets() As ItemImageSets()
            Get
                Return Me.imageSetsField
            End Get
            Set
                Me.imageSetsField = Value
            End Set
        End Property
        
        Public Property ItemAttributes() As ItemAttributes
            Get
                Return Me.itemAttributesField
            End Get
            Set
                Me.itemAttributesField = Value
            End Set
        End Property
        
        Public Property MerchantItemAttributes() As MerchantItemAttributes
            Get
                Return Me.merchantItemAttributesField
            End Get
            Set
                Me.merchantItemAttributesField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("RelatedItems")>  _
        Public Property RelatedItems() As RelatedItems()
            Get
                Return Me.relatedItemsField
            End Get
            Set
                Me.relatedItemsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Collection", IsNullable:=false)>  _
        Public Property Collections() As CollectionsCollection()
            Get
                Return Me.collectionsField
            End Get
            Set
                Me.collectionsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Subject", IsNullable:=false)>  _
        Public Property Subjects() As String()
            Get
                Return Me.subjectsField
            End Get
            Set
                Me.subjectsField = Value
            End Set
        End Property
        
        Public Property OfferSummary() As OfferSummary
            Get
                Return Me.offerSummaryField
            End Get
            Set
                Me.offerSummaryField = Value
            End Set
        End Property
        
        Public Property Offers() As Offers
            Get
                Return Me.offersField
            End Get
            Set
                Me.offersField = Value
            End Set
        End Property
        
        Public Property VariationSummary() As VariationSummary
            Get
                Return Me.variationSummaryField
            End Get
            Set
                Me.variationSummaryField = Value
            End Set
        End Property
        
        Public Property Variations() As Variations
            Get
                Return Me.variationsField
            End Get
            Set
                Me.variationsField = Value
            End Set
        End Property
        
        Public Property CustomerReviews() As CustomerReviews
            Get
                Return Me.customerReviewsField
            End Get
            Set
                Me.customerReviewsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("EditorialReview", IsNullable:=false)>  _
        Public Property EditorialReviews() As EditorialReview()
            Get
                Return Me.editorialReviewsField
            End Get
            Set
                Me.editorialReviewsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=false)>  _
        Public Property SimilarProducts() As SimilarProductsSimilarProduct()
            Get
                Return Me.similarProductsField
            End Get
            Set
                Me.similarProductsField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("Accessory", IsNullable:=false)>  _
        Public Property Accessories() As AccessoriesAccessory()
            Get
                Return Me.accessoriesField
            End Get
            Set
                Me.accessoriesField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Tracks uses Disc as its item name, so each entry is one disc record, not a single track.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Disc", IsNullable:=false)>  _
        Public Property Tracks() As TracksDisc()
            Get
                Return Me.tracksField
            End Get
            Set
                Me.tracksField = Value
            End Set
        End Property
        
        Public Property BrowseNodes() As BrowseNodes
            Get
                Return Me.browseNodesField
            End Get
            Set
                Me.browseNodesField = Value
            End Set
        End Property
        
        Public Property Tags() As Tags
            Get
                Return Me.tagsField
            End Get
            Set
                Me.tagsField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' ListmaniaLists wraps ListmaniaList items; a Nothing entry in the array is left out when
        ''' written because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ListmaniaList", IsNullable:=false)>  _
        Public Property ListmaniaLists() As ListmaniaListsListmaniaList()
            Get
                Return Me.listmaniaListsField
            End Get
            Set
                Me.listmaniaListsField = Value
            End Set
        End Property
        
        Public Property SearchInside() As SearchInside
            Get
                Return Me.searchInsideField
            End Get
            Set
                Me.searchInsideField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' AlternateVersions is the last optional section; like the others it is Nothing when the
        ''' wrapper is absent and an empty array when the wrapper has no children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("AlternateVersion", IsNullable:=false)>  _
        Public Property AlternateVersions() As ItemAlternateVersion()
            Get
                Return Me.alternateVersionsField
            End Get
            Set
                Me.alternateVersionsField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A described link for an item: Description and URL are both stored as received, with no check
    ''' that URL is well formed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemLink
        
        Private descriptionField As String
        
        Private uRLField As String
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
            End Set
        End Property
        
        Public Property URL() As String
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups image sets under one MerchantId; the sets repeat flat as ImageSet elements directly
    ''' under this element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemImageSets
        
        Private merchantIdField As String
        
        Private imageSetField() As ImageSet
        
        Public Property MerchantId() As String
            Get
                Return Me.merchantIdField
            End Get
            Set
                Me.merchantIdField = Value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ImageSet")>  _
        Public Property ImageSet() As ImageSet()
            Get
                ' Returns the stored array directly, so for an Item the path to one picture is
                ' ImageSets, then an entry, then ImageSet, then an entry, then a size property,
                ' with a null check at each step.
                Return Me.imageSetField
            End Get
            Set
                Me.imageSetField = Value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One set of images of the same picture at six sizes, each optional on its own, plus a
    ''' Category attribute naming the set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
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
                Me.swatchImageField = Value
            End Set
        End Property
        
        Public Property SmallImage() As Image
            Get
                Return Me.smallImageField
            End Get
            Set
                Me.smallImageField = Value
            End Set
        End Property
        
        Public Property ThumbnailImage() As Image
            Get
                Return Me.thumbnailImageField
            End Get
            Set
                Me.thumbnailImageField = Value
            End Set
        End Property
        
        Public Property TinyImage() As Image
            Get
                Return Me.tinyImageField
            End Get
            Set
                Me.tinyImageField = Value
            End Set
        End Property
        
        Public Property MediumImage() As Image
            Get
                Return Me.mediumImageField
            End Get
            Set
                Me.mediumImageField = Value
            End Set
        End Property
        
        Public Property LargeImage() As Image
            Get
                Return Me.largeImageField
            End Get
            Set
                Me.largeImageField = Value
            End Set
        End Property
        
        ''' <summary>
        ''' Category is read from an attribute on the ImageSet element, not from a child element, so
        ''' XML that carries it as a child leaves this Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = Value
            End Set
        End Property
    End Class
    
End Namespace
