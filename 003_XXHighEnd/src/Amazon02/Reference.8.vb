' Declares XML-serializable message shapes for a web-service client, plus the event-argument types
' that deliver the results of asynchronous calls. VehiclePartLookupResponse and
' MultiOperationResponse are filled by XmlSerializer from reply elements in the namespace named in
' their XmlType attributes. MultiOperation carries any mix of operation requests in a single
' message. Each *CompletedEventArgs class is built only inside this assembly from an object array,
' an exception, a cancel flag and user state; its Result property first rethrows any stored
' failure or cancellation and then casts element zero of that array to the matching response type.
' Option Strict Off permits implicit narrowing and late binding in this file, though every cast
' below is written explicitly.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amazon02
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class VehiclePartLookupResponse
        
        ''' <summary>
        ''' Holds the OperationRequest element read from the reply. XmlSerializer assigns a field
        ''' only when it meets the matching element, so this stays Nothing if the reply has none.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Backing store for the VehicleParts property. During deserialization XmlSerializer
        ''' collects every VehicleParts child element into this one array.
        ''' </summary>
        Private vehiclePartsField() As VehicleParts
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                ' Plain pass-through with no lazy creation, so reading the property never
                ' allocates and can return Nothing.
                Return Me.operationRequestField
            End Get
            Set
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("VehicleParts")>  _
        Public Property VehicleParts() As VehicleParts()
            Get
                ' Arrays are reference types, so a caller that changes elements of the returned
                ' array changes this object's contents directly.
                Return Me.vehiclePartsField
            End Get
            Set
                ' Accepts any array, including Nothing. Because of the XmlElement attribute, each
                ' item is written as a sibling VehicleParts element with no wrapper, so Nothing or
                ' an empty array writes no VehicleParts elements.
                Me.vehiclePartsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class MultiOperation
        
        ''' <summary>
        ''' Each field below holds one optional sub-request. XmlSerializer writes an element only
        ''' for fields that are not Nothing, so a caller sets just the operations it wants batched
        ''' and leaves the rest unset.
        ''' </summary>
        Private helpField As Help
        
        ''' <summary>
        ''' Search and lookup requests sit side by side as independent fields; this class does not
        ''' check which combinations make sense together.
        ''' </summary>
        Private itemSearchField As ItemSearch
        
        Private itemLookupField As ItemLookup
        
        Private listSearchField As ListSearch
        
        Private listLookupField As ListLookup
        
        Private customerContentSearchField As CustomerContentSearch
        
        Private customerContentLookupField As CustomerContentLookup
        
        Private similarityLookupField As SimilarityLookup
        
        Private sellerLookupField As SellerLookup
        
        Private cartGetField As CartGet
        
        ''' <summary>
        ''' The five cart fields (get, add, create, modify, clear) are separate slots too. Setting
        ''' several in one message is not prevented here.
        ''' </summary>
        Private cartAddField As CartAdd
        
        Private cartCreateField As CartCreate
        
        Private cartModifyField As CartModify
        
        Private cartClearField As CartClear
        
        Private transactionLookupField As TransactionLookup
        
        Private sellerListingSearchField As SellerListingSearch
        
        Private sellerListingLookupField As SellerListingLookup
        
        Private tagLookupField As TagLookup
        
        ''' <summary>
        ''' Like its neighbours, this field is written only when assigned. An unset BrowseNodeLookup
        ''' adds nothing to the outgoing XML.
        ''' </summary>
        Private browseNodeLookupField As BrowseNodeLookup
        
        Private vehicleSearchField As VehicleSearch
        
        Private vehiclePartSearchField As VehiclePartSearch
        
        ''' <summary>
        ''' Last of the twenty-two request slots. Element order on the wire follows field
        ''' declaration order when XmlSerializer writes the class.
        ''' </summary>
        Private vehiclePartLookupField As VehiclePartLookup
        
        '''<remarks/>
        Public Property Help() As Help
            Get
                Return Me.helpField
            End Get
            Set
                ' Setters do no validation. Any value, Nothing included, is stored as is, and that
                ' alone decides whether the element is sent.
                Me.helpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemSearch() As ItemSearch
            Get
                Return Me.itemSearchField
            End Get
            Set
                Me.itemSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemLookup() As ItemLookup
            Get
                Return Me.itemLookupField
            End Get
            Set
                Me.itemLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListSearch() As ListSearch
            Get
                Return Me.listSearchField
            End Get
            Set
                Me.listSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListLookup() As ListLookup
            Get
                Return Me.listLookupField
            End Get
            Set
                Me.listLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerContentSearch() As CustomerContentSearch
            Get
                Return Me.customerContentSearchField
            End Get
            Set
                Me.customerContentSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerContentLookup() As CustomerContentLookup
            Get
                Return Me.customerContentLookupField
            End Get
            Set
                Me.customerContentLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SimilarityLookup() As SimilarityLookup
            Get
                Return Me.similarityLookupField
            End Get
            Set
                Me.similarityLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerLookup() As SellerLookup
            Get
                Return Me.sellerLookupField
            End Get
            Set
                Me.sellerLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartGet() As CartGet
            Get
                Return Me.cartGetField
            End Get
            Set
                Me.cartGetField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartAdd() As CartAdd
            Get
                Return Me.cartAddField
            End Get
            Set
                Me.cartAddField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartCreate() As CartCreate
            Get
                Return Me.cartCreateField
            End Get
            Set
                ' Assigning a CartCreate here does not clear the other cart slots; every field
                ' keeps its own value until set again.
                Me.cartCreateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartModify() As CartModify
            Get
                Return Me.cartModifyField
            End Get
            Set
                Me.cartModifyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartClear() As CartClear
            Get
                Return Me.cartClearField
            End Get
            Set
                Me.cartClearField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionLookup() As TransactionLookup
            Get
                Return Me.transactionLookupField
            End Get
            Set
                Me.transactionLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerListingSearch() As SellerListingSearch
            Get
                Return Me.sellerListingSearchField
            End Get
            Set
                Me.sellerListingSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerListingLookup() As SellerListingLookup
            Get
                Return Me.sellerListingLookupField
            End Get
            Set
                Me.sellerListingLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagLookup() As TagLookup
            Get
                Return Me.tagLookupField
            End Get
            Set
                Me.tagLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BrowseNodeLookup() As BrowseNodeLookup
            Get
                Return Me.browseNodeLookupField
            End Get
            Set
                Me.browseNodeLookupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehicleSearch() As VehicleSearch
            Get
                Return Me.vehicleSearchField
            End Get
            Set
                Me.vehicleSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehiclePartSearch() As VehiclePartSearch
            Get
                Return Me.vehiclePartSearchField
            End Get
            Set
                Me.vehiclePartSearchField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehiclePartLookup() As VehiclePartLookup
            Get
                Return Me.vehiclePartLookupField
            End Get
            Set
                ' Setting this back to Nothing is how a caller drops the vehicle part lookup from
                ' a reused MultiOperation before sending it again.
                Me.vehiclePartLookupField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-07-01", AnonymousType:=true)>  _
    Public NotInheritable Class MultiOperationResponse
        
        ''' <summary>
        ''' On reading a reply, XmlSerializer fills only the fields whose elements are present.
        ''' After deserialization, a caller checks each field for Nothing to learn which operations
        ''' came back.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        ''' <summary>
        ''' Response slots mirror the request slots in MultiOperation one for one, and
        ''' OperationRequest is the only addition.
        ''' </summary>
        Private helpResponseField As HelpResponse
        
        Private itemSearchResponseField As ItemSearchResponse
        
        Private itemLookupResponseField As ItemLookupResponse
        
        Private listSearchResponseField As ListSearchResponse
        
        Private listLookupResponseField As ListLookupResponse
        
        Private customerContentSearchResponseField As CustomerContentSearchResponse
        
        Private customerContentLookupResponseField As CustomerContentLookupResponse
        
        Private similarityLookupResponseField As SimilarityLookupResponse
        
        Private sellerLookupResponseField As SellerLookupResponse
        
        ''' <summary>
        ''' The five cart response fields are filled independently. A reply holding only
        ''' CartAddResponse leaves the other four as Nothing.
        ''' </summary>
        Private cartGetResponseField As CartGetResponse
        
        Private cartAddResponseField As CartAddResponse
        
        Private cartCreateResponseField As CartCreateResponse
        
        Private cartModifyResponseField As CartModifyResponse
        
        Private cartClearResponseField As CartClearResponse
        
        Private transactionLookupResponseField As TransactionLookupResponse
        
        Private sellerListingSearchResponseField As SellerListingSearchResponse
        
        Private sellerListingLookupResponseField As SellerListingLookupResponse
        
        Private tagLookupResponseField As TagLookupResponse
        
        Private browseNodeLookupResponseField As BrowseNodeLookupResponse
        
        Private vehicleSearchResponseField As VehicleSearchResponse
        
        Private vehiclePartSearchResponseField As VehiclePartSearchResponse
        
        ''' <summary>
        ''' Last response slot. If the batched request set VehiclePartLookup, this is where its
        ''' reply lands, provided the service sent the element.
        ''' </summary>
        Private vehiclePartLookupResponseField As VehiclePartLookupResponse
        
        '''<remarks/>
        Public Property OperationRequest() As OperationRequest
            Get
                Return Me.operationRequestField
            End Get
            Set
                ' No link is kept between this field and the response fields; each setter touches
                ' only its own backing field.
                Me.operationRequestField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HelpResponse() As HelpResponse
            Get
                Return Me.helpResponseField
            End Get
            Set
                Me.helpResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemSearchResponse() As ItemSearchResponse
            Get
                Return Me.itemSearchResponseField
            End Get
            Set
                Me.itemSearchResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ItemLookupResponse() As ItemLookupResponse
            Get
                Return Me.itemLookupResponseField
            End Get
            Set
                Me.itemLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListSearchResponse() As ListSearchResponse
            Get
                Return Me.listSearchResponseField
            End Get
            Set
                Me.listSearchResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ListLookupResponse() As ListLookupResponse
            Get
                Return Me.listLookupResponseField
            End Get
            Set
                Me.listLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerContentSearchResponse() As CustomerContentSearchResponse
            Get
                Return Me.customerContentSearchResponseField
            End Get
            Set
                Me.customerContentSearchResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerContentLookupResponse() As CustomerContentLookupResponse
            Get
                Return Me.customerContentLookupResponseField
            End Get
            Set
                Me.customerContentLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SimilarityLookupResponse() As SimilarityLookupResponse
            Get
                Return Me.similarityLookupResponseField
            End Get
            Set
                Me.similarityLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerLookupResponse() As SellerLookupResponse
            Get
                Return Me.sellerLookupResponseField
            End Get
            Set
                Me.sellerLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartGetResponse() As CartGetResponse
            Get
                Return Me.cartGetResponseField
            End Get
            Set
                Me.cartGetResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartAddResponse() As CartAddResponse
            Get
                Return Me.cartAddResponseField
            End Get
            Set
                Me.cartAddResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartCreateResponse() As CartCreateResponse
            Get
                Return Me.cartCreateResponseField
            End Get
            Set
                Me.cartCreateResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartModifyResponse() As CartModifyResponse
            Get
                Return Me.cartModifyResponseField
            End Get
            Set
                Me.cartModifyResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CartClearResponse() As CartClearResponse
            Get
                Return Me.cartClearResponseField
            End Get
            Set
                Me.cartClearResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TransactionLookupResponse() As TransactionLookupResponse
            Get
                Return Me.transactionLookupResponseField
            End Get
            Set
                Me.transactionLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerListingSearchResponse() As SellerListingSearchResponse
            Get
                Return Me.sellerListingSearchResponseField
            End Get
            Set
                Me.sellerListingSearchResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SellerListingLookupResponse() As SellerListingLookupResponse
            Get
                Return Me.sellerListingLookupResponseField
            End Get
            Set
                Me.sellerListingLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagLookupResponse() As TagLookupResponse
            Get
                Return Me.tagLookupResponseField
            End Get
            Set
                Me.tagLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BrowseNodeLookupResponse() As BrowseNodeLookupResponse
            Get
                Return Me.browseNodeLookupResponseField
            End Get
            Set
                Me.browseNodeLookupResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehicleSearchResponse() As VehicleSearchResponse
            Get
                Return Me.vehicleSearchResponseField
            End Get
            Set
                Me.vehicleSearchResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehiclePartSearchResponse() As VehiclePartSearchResponse
            Get
                Return Me.vehiclePartSearchResponseField
            End Get
            Set
                Me.vehiclePartSearchResponseField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VehiclePartLookupResponse() As VehiclePartLookupResponse
            Get
                Return Me.vehiclePartLookupResponseField
            End Get
            Set
                ' Like every setter in this class, it simply overwrites the stored reference, so
                ' reusing an instance keeps stale responses in any slot not reassigned.
                Me.vehiclePartLookupResponseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class HelpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw outputs of the finished call. Only element zero is ever read, as the typed Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create it. The base constructor stores the
        ''' exception, the cancel flag and userState, which back Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference with no check on its length or element types. A mismatch
            ' only shows up when Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As HelpResponse
            Get
                ' Throws before results is touched: TargetInvocationException wrapping Error when
                ' the call failed, otherwise InvalidOperationException when it was cancelled. A
                ' failed call's array is therefore never cast.
                Me.RaiseExceptionIfNecessary
                ' CType of a Nothing element returns Nothing, while an element of another type
                ' raises InvalidCastException. For example, results = {x} yields x cast to
                ' HelpResponse, and an empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),HelpResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class ItemSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other event args: an untyped array whose first slot carries the
        ''' ItemSearchResponse.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array itself, so later changes to that array by its creator would
            ' be visible through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ItemSearchResponse
            Get
                ' Reading Result on a failed or cancelled search throws here, so handlers that may
                ' see errors should test Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Element zero must be an ItemSearchResponse or Nothing. Any extra elements in the
                ' array are ignored.
                Return CType(Me.results(0),ItemSearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class ItemLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Completion state is fixed at construction; nothing in this class changes it
            ' afterwards.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ItemLookupResponse
            Get
                ' A cancelled lookup throws InvalidOperationException here, even if results
                ' happens to hold a value.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when the first element is Nothing, for instance if the reply
                ' body was empty.
                Return CType(Me.results(0),ItemLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class BrowseNodeLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The results array may be Nothing when exception is set, because Result throws before
            ' indexing it in that case.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BrowseNodeLookupResponse
            Get
                ' If Error is set, the thrown TargetInvocationException carries it as
                ' InnerException, so the original failure stays reachable.
                Me.RaiseExceptionIfNecessary
                ' With results = {r, s}, only r is cast to BrowseNodeLookupResponse and returned;
                ' s is never read.
                Return CType(Me.results(0),BrowseNodeLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class ListSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is taken, so the array's owner must not reuse it for another call while this
            ' object is in use.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ListSearchResponse
            Get
                ' Guards the cast. A completed call with Error = Nothing and Cancelled = False
                ' passes straight through.
                Me.RaiseExceptionIfNecessary
                ' Indexing throws NullReferenceException when results is Nothing and the call
                ' succeeded.
                Return CType(Me.results(0),ListSearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class ListLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Construction does no validation, so invalid combinations, such as an exception
            ' together with a filled array, are accepted.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ListLookupResponse
            Get
                ' Error is checked before Cancelled, so a call that is both failed and cancelled
                ' reports the failure.
                Me.RaiseExceptionIfNecessary
                ' Cast target differs per class; here element zero must be a ListLookupResponse.
                Return CType(Me.results(0),ListLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class CustomerContentSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Ownership of the array passes to this object only by reference; its contents are
            ' read lazily in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CustomerContentSearchResponse
            Get
                ' Each read of Result repeats this check, so it throws every time for a failed
                ' call, not just once.
                Me.RaiseExceptionIfNecessary
                ' Repeated reads return the same element reference, because nothing here caches or
                ' rebuilds it.
                Return CType(Me.results(0),CustomerContentSearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class CustomerContentLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored once; there is no setter, so Result always reflects the array given at
            ' construction.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CustomerContentLookupResponse
            Get
                ' Handlers for this lookup must expect exceptions from Result when Error is not
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                ' A successful call whose first slot holds another response type fails here with
                ' InvalidCastException.
                Return CType(Me.results(0),CustomerContentLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class SimilarityLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Same construction path as the other event args; the base class keeps userState so
            ' callers can match the completion to the call that started it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SimilarityLookupResponse
            Get
                ' A cancelled call never reaches the cast below.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} with no error returns Nothing, not an exception.
                Return CType(Me.results(0),SimilarityLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class SellerLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array type is Object(), so compile-time typing of the response only happens at
            ' the cast in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SellerLookupResponse
            Get
                ' Failure surfaces here as TargetInvocationException, not as the raw exception
                ' type stored in Error.
                Me.RaiseExceptionIfNecessary
                ' One-element read; the array's length beyond one has no effect.
                Return CType(Me.results(0),SellerLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class CartGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as given; CartGet completion state lives only in this field and the base class.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartGetResponse
            Get
                ' Guard runs on every access to Result, before any cart data is read.
                Me.RaiseExceptionIfNecessary
                ' The cast can fail only on a wrong element type, an empty array or a Nothing
                ' array; a Nothing element simply yields Nothing.
                Return CType(Me.results(0),CartGetResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class CartAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the results of an add-to-cart call unchanged for later typed access.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartAddResponse
            Get
                ' For a failed add, this throws and no CartAddResponse is produced.
                Me.RaiseExceptionIfNecessary
                ' The first slot must hold a CartAddResponse; the other cart event args each
                ' expect their own type instead.
                Return CType(Me.results(0),CartAddResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class CartCreateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Construction order matters only in that the base fields are set before the array,
            ' and neither step can fail.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartCreateResponse
            Get
                ' Throws on cancellation even when results were partly filled.
                Me.RaiseExceptionIfNecessary
                ' Returns the created cart's response object exactly as stored at index zero.
                Return CType(Me.results(0),CartCreateResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class CartModifyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Accepts the array without inspecting it; a mismatch surfaces only on the first
            ' Result read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartModifyResponse
            Get
                ' Read Error before Result to avoid exceptions in the handler for a failed modify.
                Me.RaiseExceptionIfNecessary
                ' Casting happens on each read, with no conversion of the stored object beyond the
                ' type check.
                Return CType(Me.results(0),CartModifyResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class CartClearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Reference kept; a Nothing array is accepted here and only matters if Result is read
            ' after success.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CartClearResponse
            Get
                ' Same guard as the other cart event args; failure wins over cancellation.
                Me.RaiseExceptionIfNecessary
                ' An empty results array gives IndexOutOfRangeException here, rather than Nothing.
                Return CType(Me.results(0),CartClearResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class TransactionLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array and base-class state together fully define what Result can return
            ' or throw.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TransactionLookupResponse
            Get
                ' Throws before the lookup response is read whenever the call did not complete
                ' normally.
                Me.RaiseExceptionIfNecessary
                ' Index zero must hold a TransactionLookupResponse or Nothing for this cast to
                ' succeed.
                Return CType(Me.results(0),TransactionLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class SellerListingSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the search output as is; the typed view is produced only by Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SellerListingSearchResponse
            Get
                ' Failure or cancellation of the listing search is raised here, not at
                ' construction.
                Me.RaiseExceptionIfNecessary
                ' Returns only the first element, cast to SellerListingSearchResponse.
                Return CType(Me.results(0),SellerListingSearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class SellerListingLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No check ties the array to the operation type; the cast in Result enforces it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SellerListingLookupResponse
            Get
                ' A handler reading Result on a failed lookup gets TargetInvocationException with
                ' the real error inside.
                Me.RaiseExceptionIfNecessary
                ' Element zero of another type, say a search response, raises InvalidCastException
                ' here.
                Return CType(Me.results(0),SellerListingLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class TagLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Captures the tag lookup results without validation, like every event args class in
            ' this namespace.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TagLookupResponse
            Get
                ' The guard prevents a cast on results left unset by a failed call.
                Me.RaiseExceptionIfNecessary
                ' With results = {t} and no error, Result returns t as a TagLookupResponse.
                Return CType(Me.results(0),TagLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class VehicleSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is read only through Result; no other member exposes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VehicleSearchResponse
            Get
                ' Checks base-class state first, so a Nothing array after a failure never causes
                ' NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' Requires element zero to be a VehicleSearchResponse or Nothing.
                Return CType(Me.results(0),VehicleSearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class VehiclePartSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the vehicle part search output for typed access later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VehiclePartSearchResponse
            Get
                ' Throws for a cancelled or failed part search before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Any elements after the first are ignored; only index zero is cast.
                Return CType(Me.results(0),VehiclePartSearchResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class VehiclePartLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Holds the lookup output whose typed form matches the VehiclePartLookupResponse class
            ' declared at the top of this namespace.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As VehiclePartLookupResponse
            Get
                ' Every read re-runs this check, so the outcome is stable across repeated reads.
                Me.RaiseExceptionIfNecessary
                ' The cast yields the same VehiclePartLookupResponse reference on each successful
                ' read.
                Return CType(Me.results(0),VehiclePartLookupResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public NotInheritable Class MultiOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Carries the result of a batched MultiOperation call as a single response object.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MultiOperationResponse
            Get
                ' One failure or cancellation for the batch throws here; this class gives no
                ' per-operation error.
                Me.RaiseExceptionIfNecessary
                ' The returned MultiOperationResponse has one slot per operation, so callers check
                ' each slot for Nothing after a successful read.
                Return CType(Me.results(0),MultiOperationResponse)
            End Get
        End Property
    End Class
    
End Namespace
