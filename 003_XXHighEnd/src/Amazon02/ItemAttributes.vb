Option Strict Off
Option Explicit On

Namespace Amazon02
    
    ''' <summary>
    ''' Types that Amazon01, Amazon02 and Amazon90 use and no file declares. Each holds only what
    ''' its users need: the classes are empty, the enums carry the service's wire values.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class Address
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class ItemAttributes
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public NotInheritable Class MerchantItemAttributes
    End Class
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public Enum DeliveryMethod
        
        Ship
        
        ISPU
    End Enum
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public Enum ItemSearchRequestAvailability
        
        Available
    End Enum
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public Enum RelatedItemsRelationship
        
        Parents
        
        Children
    End Enum
    
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://webservices.amazon.com/AWSECommerceService/2009-07-01")>  _
    Public Enum TagTagType
        
        Item
        
        ListmaniaList
        
        Guide
    End Enum
End Namespace
