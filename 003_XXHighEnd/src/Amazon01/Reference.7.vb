' Defines the shapes of data returned by a web service client. One XML-serializable container can
' hold the response of each kind of service operation at once. A family of completion-event
' argument types hands a typed response to handlers of asynchronous calls. When a combined
' response is read, XmlSerializer fills the container, and any part it did not find stays Nothing.
' Each event-argument type receives a raw result array, an exception, a cancellation flag and
' caller state from code in the same assembly. Its Result property first rethrows any failure or
' cancellation, and only then casts the first array slot to the matching response type.
Option Strict On
Option Explicit On
Imports XXHighEnd.Amazon90


Namespace Amazon01
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Partial Public NotInheritable Class MultiOperationResponse
        
        ''' <summary>
        ''' Each backing field starts as Nothing and stays that way unless the deserializer met the
        ''' matching child element or a caller set it. A Nothing here therefore means that part of
        ''' the combined response was absent, not that it was empty.
        ''' </summary>
        Private operationRequestField As OperationRequest
        
        Private helpResponseField As HelpResponse
        
        ''' <summary>
        ''' The fields share no state and no rule links them, so any mix of parts may be present
        ''' together, from none to all of them.
        ''' </summary>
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
        
        Private tagLookupResponseField As TagLookupResponse
        
        Private browseNodeLookupResponseField As BrowseNodeLookupResponse
        
        ''' <summary>
        ''' This is a public read/write property because XmlSerializer maps only public settable
        ''' members. No element attribute is shown, so the child element takes the property's name
        ''' and the type's namespace; renaming the property changes the XML it reads and writes.
        ''' </summary>
        Public Property OperationRequest() As OperationRequest
            Get
                ' Returns the stored reference itself, so changes made through the returned object
                ' alter this response too.
                Return Me.operationRequestField
            End Get
            Set
                ' There is no validation: assigning Nothing removes the part, and the serializer
                ' then leaves its element out of the output.
                Me.operationRequestField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes child elements in the order the properties are declared, so moving
        ''' a property changes the element sequence of a serialized response.
        ''' </summary>
        Public Property HelpResponse() As HelpResponse
            Get
                Return Me.helpResponseField
            End Get
            Set
                Me.helpResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An item search part and an item lookup part are independent; both, one or neither may be
        ''' filled, and code reading them must test each for Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' A caller that needs customer content must check this search part and the lookup part
        ''' separately, because setting one never fills or clears the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' The cart parts are separate fields, and nothing in this class limits how many of them
        ''' hold a value at once.
        ''' </summary>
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
        
        ''' <summary>
        ''' Setting this part to Nothing only drops it from this object; it does not affect any of
        ''' the other cart parts.
        ''' </summary>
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
        
        Public Property SellerListingLookupResponse() As SellerListingLookupResponse
            Get
                Return Me.sellerListingLookupResponseField
            End Get
            Set
                Me.sellerListingLookupResponseField = value
            End Set
        End Property
        
        Public Property TagLookupResponse() As TagLookupResponse
            Get
                Return Me.tagLookupResponseField
            End Get
            Set
                Me.tagLookupResponseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last declared part, so when present it is the last child element the
        ''' serializer writes.
        ''' </summary>
        Public Property BrowseNodeLookupResponse() As BrowseNodeLookupResponse
            Get
                Return Me.browseNodeLookupResponseField
            End Get
            Set
                Me.browseNodeLookupResponseField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class HelpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the outcome array handed in when the call completes. Only slot 0 is ever read, and
        ''' only after the base class has confirmed that the call neither failed nor was cancelled.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build these arguments. The array
        ''' reference is stored as given, so a later change to its first slot shows through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, the cancellation flag and the user state. Error,
            ' Cancelled and UserState expose them, and RaiseExceptionIfNecessary checks them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As HelpResponse
            Get
                ' This runs before the cast. It throws InvalidOperationException when Cancelled is
                ' True, or a TargetInvocationException wrapping Error when Error is set, so
                ' results is never indexed for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Option Strict forbids an implicit narrowing from Object, hence the explicit
                ' CType. A Nothing slot yields Nothing, while an object of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),HelpResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ItemSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Follows the same layout as the other completion arguments: only slot 0 matters, and any
        ''' further slots are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState value becomes UserState on the base class, which lets a handler match this
        ''' completion to the call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ItemSearchResponse
            Get
                ' Because the check comes first, a handler that reads Result on a faulted search
                ' gets the original failure as the inner exception, rather than a cast or index
                ' error.
                Me.RaiseExceptionIfNecessary
                ' For example, results = {r}, with r an ItemSearchResponse, exception Nothing and
                ' cancelled False, returns r. The same array with cancelled True throws
                ' InvalidOperationException before this line runs.
                Return CType(Me.results(0),ItemSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ItemLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' A Nothing results array is accepted here without complaint; it only fails later, if
        ''' Result is read on a call that succeeded.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ItemLookupResponse
            Get
                ' Exceptions from this check propagate out of the property getter, so a handler
                ' should test Error and Cancelled first if it wants to avoid a try block.
                Me.RaiseExceptionIfNecessary
                ' For a successful lookup, an empty results array throws IndexOutOfRangeException
                ' here, and a Nothing array throws NullReferenceException.
                Return CType(Me.results(0),ItemLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class BrowseNodeLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancellation flag and state pass straight to the base constructor
        ''' unchanged; this class adds only the result array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BrowseNodeLookupResponse
            Get
                ' Cancellation takes precedence over an error: if both are set, the
                ' InvalidOperationException for cancellation is the one raised.
                Me.RaiseExceptionIfNecessary
                ' The cast neither copies nor converts: the handler receives the same
                ' BrowseNodeLookupResponse instance that was placed in slot 0.
                Return CType(Me.results(0),BrowseNodeLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ListSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Arguments built this way have no setters, so the outcome is fixed for the life of the
        ''' object, apart from edits to the shared array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListSearchResponse
            Get
                ' This guard is the only check in the getter; nothing here validates the content
                ' of the response object.
                Me.RaiseExceptionIfNecessary
                ' A list search that succeeded but produced Nothing in slot 0 returns Nothing
                ' rather than throwing, so callers must still test the value.
                Return CType(Me.results(0),ListSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class ListLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ListLookupResponse
            Get
                ' Reading Result twice repeats both the check and the cast; nothing is cached, so
                ' each read sees the current slot 0.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a ListLookupResponse or Nothing; any other type fails with
                ' InvalidCastException.
                Return CType(Me.results(0),ListLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CustomerContentSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The parameter shares the field's name, so Me is needed to tell the field apart from the
        ''' argument.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentSearchResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The value returned is whatever the completion path put at index 0, typed as a
                ' customer content search response.
                Return CType(Me.results(0),CustomerContentSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CustomerContentLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustomerContentLookupResponse
            Get
                ' The order matters: swapping this check with the cast would turn a reported
                ' failure into a confusing cast or index error when slot 0 is missing.
                Me.RaiseExceptionIfNecessary
                ' Returns the lookup response with no copy, so edits made by one handler are seen
                ' by every other handler given the same arguments.
                Return CType(Me.results(0),CustomerContentLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SimilarityLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SimilarityLookupResponse
            Get
                ' Result is the only typed view of the outcome. UserState, Error and Cancelled
                ' come from the base class and do not throw.
                Me.RaiseExceptionIfNecessary
                ' With cancelled False and exception Nothing, a results array such as {s, x}
                ' returns s; x is never looked at.
                Return CType(Me.results(0),SimilarityLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SellerLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerLookupResponse
            Get
                ' The check reads only state fixed at construction, so its outcome is the same on
                ' every read of Result.
                Me.RaiseExceptionIfNecessary
                ' The cast runs under Option Strict and succeeds only for a SellerLookupResponse
                ' or Nothing.
                Return CType(Me.results(0),SellerLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartGetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartGetResponse
            Get
                ' Handlers of a cart get that ignore Error would see the failure rethrown here,
                ' wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' The response returned is the one object stored at index 0, typed as a
                ' CartGetResponse.
                Return CType(Me.results(0),CartGetResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartAddResponse
            Get
                ' This guards the cast below, so an add that was cancelled or failed never exposes
                ' a partial or missing response.
                Me.RaiseExceptionIfNecessary
                ' A success with slot 0 set to Nothing yields Nothing, which is not an error at
                ' this level.
                Return CType(Me.results(0),CartAddResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartCreateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartCreateResponse
            Get
                ' Throws before returning when the create call failed, so code after a successful
                ' read of Result can assume the call completed.
                Me.RaiseExceptionIfNecessary
                ' The returned CartCreateResponse is the same instance the completion path stored;
                ' no conversion is made.
                Return CType(Me.results(0),CartCreateResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartModifyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartModifyResponse
            Get
                ' The same guard and cast as the other cart arguments, and the same exceptions on
                ' cancellation, failure, a wrong type or a missing slot.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a CartModifyResponse or Nothing; any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),CartModifyResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class CartClearCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CartClearResponse
            Get
                ' If the clear operation was cancelled, the InvalidOperationException comes from
                ' here, whatever the results array holds.
                Me.RaiseExceptionIfNecessary
                ' Returns the clear response found at index 0, or Nothing if the slot is empty.
                Return CType(Me.results(0),CartClearResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class TransactionLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TransactionLookupResponse
            Get
                ' The base class decides from Error and Cancelled alone; the content of results
                ' plays no part in whether this throws.
                Me.RaiseExceptionIfNecessary
                ' For example, with results = {t}, t a TransactionLookupResponse, and neither
                ' error nor cancellation set, the getter returns t.
                Return CType(Me.results(0),TransactionLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SellerListingSearchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerListingSearchResponse
            Get
                ' Rethrows a failed or cancelled listing search before the result array is
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the typed listing search response from slot 0; a wrong type in that slot
                ' throws InvalidCastException.
                Return CType(Me.results(0),SellerListingSearchResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class SellerListingLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SellerListingLookupResponse
            Get
                ' Guarding here keeps a faulted listing lookup from surfacing as an index error on
                ' an empty array.
                Me.RaiseExceptionIfNecessary
                ' Returns the listing lookup response stored at index 0, with no copy made.
                Return CType(Me.results(0),SellerListingLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class TagLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TagLookupResponse
            Get
                ' Throws InvalidOperationException for a cancelled tag lookup, or a wrapped Error
                ' for a failed one.
                Me.RaiseExceptionIfNecessary
                ' The value is cast from Object because results is typed as an Object array for
                ' every operation.
                Return CType(Me.results(0),TagLookupResponse)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public NotInheritable Class MultiOperationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' These arguments carry a MultiOperationResponse, so a handler may receive several
        ''' response parts in one completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MultiOperationResponse
            Get
                ' A failure of the combined call raises one exception here, not one per part; the
                ' parts are reached only after this check passes.
                Me.RaiseExceptionIfNecessary
                ' After the cast, each part on the returned container may still be Nothing, so
                ' handlers must test every part they read.
                Return CType(Me.results(0),MultiOperationResponse)
            End Get
        End Property
    End Class
    
End Namespace
