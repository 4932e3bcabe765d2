Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02

Namespace Amazon01
'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CustomerContentSearch
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As CustomerContentSearchRequest
    
    Private requestField() As CustomerContentSearchRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As CustomerContentSearchRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CustomerContentSearchResponse
    
    Private operationRequestField As OperationRequest
    
    Private customersField() As Customers
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class Customers
    
    Private requestField As Request
    
    Private totalResultsField As String
    
    Private totalPagesField As String
    
    Private customerField() As Customer
    
    '''<remarks/>
    Public Property Request() As Request
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalResults() As String
        Get
            Return Me.totalResultsField
        End Get
        Set
            Me.totalResultsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalPages() As String
        Get
            Return Me.totalPagesField
        End Get
        Set
            Me.totalPagesField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class Customer
    
    Private customerIdField As String
    
    Private nicknameField As String
    
    Private birthdayField As String
    
    Private wishListIdField As String
    
    Private locationField As CustomerLocation
    
    Private customerReviewsField() As CustomerReviews
    
    Private tagsField As Tags
    
    '''<remarks/>
    Public Property CustomerId() As String
        Get
            Return Me.customerIdField
        End Get
        Set
            Me.customerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Nickname() As String
        Get
            Return Me.nicknameField
        End Get
        Set
            Me.nicknameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Birthday() As String
        Get
            Return Me.birthdayField
        End Get
        Set
            Me.birthdayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WishListId() As String
        Get
            Return Me.wishListIdField
        End Get
        Set
            Me.wishListIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Location() As CustomerLocation
        Get
            Return Me.locationField
        End Get
        Set
            Me.locationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CustomerReviews")>  _
    Public Property CustomerReviews() As CustomerReviews()
        Get
            Return Me.customerReviewsField
        End Get
        Set
            Me.customerReviewsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tags() As Tags
        Get
            Return Me.tagsField
        End Get
        Set
            Me.tagsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CustomerLocation
    
    Private userDefinedLocationField As String
    
    Private cityField As String
    
    Private stateField As String
    
    Private countryField As String
    
    '''<remarks/>
    Public Property UserDefinedLocation() As String
        Get
            Return Me.userDefinedLocationField
        End Get
        Set
            Me.userDefinedLocationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property State() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CustomerContentLookup
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As CustomerContentLookupRequest
    
    Private requestField() As CustomerContentLookupRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As CustomerContentLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CustomerContentLookupResponse
    
    Private operationRequestField As OperationRequest
    
    Private customersField() As Customers
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class SimilarityLookup
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As SimilarityLookupRequest
    
    Private requestField() As SimilarityLookupRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As SimilarityLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class SimilarityLookupResponse
    
    Private operationRequestField As OperationRequest
    
    Private itemsField() As Items
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class SellerLookup
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As SellerLookupRequest
    
    Private requestField() As SellerLookupRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As SellerLookupRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class SellerLookupResponse
    
    Private operationRequestField As OperationRequest
    
    Private sellersField() As Sellers
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class Sellers
    
    Private requestField As Request
    
    Private totalResultsField As String
    
    Private totalPagesField As String
    
    Private sellerField() As Seller
    
    '''<remarks/>
    Public Property Request() As Request
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalResults() As String
        Get
            Return Me.totalResultsField
        End Get
        Set
            Me.totalResultsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
    Public Property TotalPages() As String
        Get
            Return Me.totalPagesField
        End Get
        Set
            Me.totalPagesField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CartGet
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As CartGetRequest
    
    Private requestField() As CartGetRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As CartGetRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Request")>  _
    Public Property Request() As CartGetRequest()
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CartGetResponse
    
    Private operationRequestField As OperationRequest
    
    Private cartField() As Cart
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
    Public Property Cart() As Cart()
        Get
            Return Me.cartField
        End Get
        Set
            Me.cartField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class Cart
    
    Private requestField As Request
    
    Private cartIdField As String
    
    Private hMACField As String
    
    Private uRLEncodedHMACField As String
    
    Private purchaseURLField As String
    
    Private subTotalField As Price
    
    Private cartItemsField As CartItems
    
    Private savedForLaterItemsField As SavedForLaterItems
    
    Private similarProductsField() As SimilarProductsSimilarProduct
    
    Private topSellersField() As TopSellersTopSeller
    
    Private newReleasesField() As NewReleasesNewRelease
    
    Private similarViewedProductsField() As SimilarViewedProductsSimilarViewedProduct
    
    Private otherCategoriesSimilarProductsField() As OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct
    
    '''<remarks/>
    Public Property Request() As Request
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CartId() As String
        Get
            Return Me.cartIdField
        End Get
        Set
            Me.cartIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HMAC() As String
        Get
            Return Me.hMACField
        End Get
        Set
            Me.hMACField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property URLEncodedHMAC() As String
        Get
            Return Me.uRLEncodedHMACField
        End Get
        Set
            Me.uRLEncodedHMACField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PurchaseURL() As String
        Get
            Return Me.purchaseURLField
        End Get
        Set
            Me.purchaseURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubTotal() As Price
        Get
            Return Me.subTotalField
        End Get
        Set
            Me.subTotalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CartItems() As CartItems
        Get
            Return Me.cartItemsField
        End Get
        Set
            Me.cartItemsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SavedForLaterItems() As SavedForLaterItems
        Get
            Return Me.savedForLaterItemsField
        End Get
        Set
            Me.savedForLaterItemsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("SimilarProduct", IsNullable:=false)>  _
    Public Property SimilarProducts() As SimilarProductsSimilarProduct()
        Get
            Return Me.similarProductsField
        End Get
        Set
            Me.similarProductsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("TopSeller", IsNullable:=false)>  _
    Public Property TopSellers() As TopSellersTopSeller()
        Get
            Return Me.topSellersField
        End Get
        Set
            Me.topSellersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("NewRelease", IsNullable:=false)>  _
    Public Property NewReleases() As NewReleasesNewRelease()
        Get
            Return Me.newReleasesField
        End Get
        Set
            Me.newReleasesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("SimilarViewedProduct", IsNullable:=false)>  _
    Public Property SimilarViewedProducts() As SimilarViewedProductsSimilarViewedProduct()
        Get
            Return Me.similarViewedProductsField
        End Get
        Set
            Me.similarViewedProductsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("OtherCategoriesSimilarProduct", IsNullable:=false)>  _
    Public Property OtherCategoriesSimilarProducts() As OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct()
        Get
            Return Me.otherCategoriesSimilarProductsField
        End Get
        Set
            Me.otherCategoriesSimilarProductsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CartItems
    
    Private subTotalField As Price
    
    Private cartItemField() As CartItem
    
    '''<remarks/>
    Public Property SubTotal() As Price
        Get
            Return Me.subTotalField
        End Get
        Set
            Me.subTotalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CartItem")>  _
    Public Property CartItem() As CartItem()
        Get
            Return Me.cartItemField
        End Get
        Set
            Me.cartItemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class SavedForLaterItems
    
    Private subTotalField As Price
    
    Private savedForLaterItemField() As CartItem
    
    '''<remarks/>
    Public Property SubTotal() As Price
        Get
            Return Me.subTotalField
        End Get
        Set
            Me.subTotalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SavedForLaterItem")>  _
    Public Property SavedForLaterItem() As CartItem()
        Get
            Return Me.savedForLaterItemField
        End Get
        Set
            Me.savedForLaterItemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class SimilarViewedProductsSimilarViewedProduct
    
    Private aSINField As String
    
    Private titleField As String
    
    '''<remarks/>
    Public Property ASIN() As String
        Get
            Return Me.aSINField
        End Get
        Set
            Me.aSINField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class OtherCategoriesSimilarProductsOtherCategoriesSimilarProduct
    
    Private aSINField As String
    
    Private titleField As String
    
    '''<remarks/>
    Public Property ASIN() As String
        Get
            Return Me.aSINField
        End Get
        Set
            Me.aSINField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CartCreate
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As CartCreateRequest
    
    Private requestField() As CartCreateRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As CartCreateRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Request")>  _
    Public Property Request() As CartCreateRequest()
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CartCreateResponse
    
    Private operationRequestField As OperationRequest
    
    Private cartField() As Cart
    
    '''<remarks/>
    Public Property OperationRequest() As OperationRequest
        Get
            Return Me.operationRequestField
        End Get
        Set
            Me.operationRequestField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Cart")>  _
    Public Property Cart() As Cart()
        Get
            Return Me.cartField
        End Get
        Set
            Me.cartField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26")>  _
Public NotInheritable Class CartModify
    
    Private marketplaceDomainField As String
    
    Private aWSAccessKeyIdField As String
    
    Private subscriptionIdField As String
    
    Private associateTagField As String
    
    Private validateField As String
    
    Private xMLEscapingField As String
    
    Private sharedField As CartModifyRequest
    
    Private requestField() As CartModifyRequest
    
    '''<remarks/>
    Public Property MarketplaceDomain() As String
        Get
            Return Me.marketplaceDomainField
        End Get
        Set
            Me.marketplaceDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AWSAccessKeyId() As String
        Get
            Return Me.aWSAccessKeyIdField
        End Get
        Set
            Me.aWSAccessKeyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionId() As String
        Get
            Return Me.subscriptionIdField
        End Get
        Set
            Me.subscriptionIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssociateTag() As String
        Get
            Return Me.associateTagField
        End Get
        Set
            Me.associateTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Validate() As String
        Get
            Return Me.validateField
        End Get
        Set
            Me.validateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property XMLEscaping() As String
        Get
            Return Me.xMLEscapingField
        End Get
        Set
            Me.xMLEscapingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Shared]() As CartModifyRequest
        Get
            Return Me.sharedField
        End Get
        Set
            Me.sharedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Request")>  _
    Public Property Request() As CartModifyRequest()
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
        End Set
    End Property
End Class

End Namespace
