' Holds two sets of product measurements for XML web service messages, each as four
' DecimalWithUnits values for height, length, weight and width. Both classes are sealed and marked
' as anonymous XML types, so XmlSerializer writes them inline within whatever element contains
' them rather than as named schema types. Their properties only read and write a private field, so
' whatever a caller or the deserializer assigns is kept as is, with no check, conversion or link
' between the four values. DecimalWithUnits comes from the Amazon02 namespace through an alias, so
' code in both namespaces uses the same measurement type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports DecimalWithUnits = XXHighEnd.Amazon02.DecimalWithUnits

Namespace Amazon90
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemAttributesItemDimensions
        
        ''' <summary>
        ''' Each of the four fields keeps its type's default value until it is set, so a dimension
        ''' absent from the XML leaves its property unset instead of giving it a zero value.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        '''<remarks/>
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                ' Weight uses the same DecimalWithUnits type as the three lengths, and nothing
                ' here checks its units against theirs.
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Width() As DecimalWithUnits
            Get
                Return Me.widthField
            End Get
            Set
                Me.widthField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://webservices.amazon.com/AWSECommerceService/2008-06-26", AnonymousType:=true)>  _
    Public NotInheritable Class ItemAttributesPackageDimensions
        
        ''' <summary>
        ''' This class has the same four fields and properties as ItemAttributesItemDimensions, but
        ''' it is a separate type, so a value of one cannot be assigned where the other is expected.
        ''' </summary>
        Private heightField As DecimalWithUnits
        
        Private lengthField As DecimalWithUnits
        
        Private weightField As DecimalWithUnits
        
        Private widthField As DecimalWithUnits
        
        '''<remarks/>
        Public Property Height() As DecimalWithUnits
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Length() As DecimalWithUnits
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Weight() As DecimalWithUnits
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Width() As DecimalWithUnits
            Get
                Return Me.widthField
            End Get
            Set
                ' The setter stores whatever it is given, Nothing included, without any check.
                Me.widthField = value
            End Set
        End Property
    End Class
End Namespace
