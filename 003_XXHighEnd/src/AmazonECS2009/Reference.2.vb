' Defines two WCF message contracts for a vehicle search call, one for the request and one for the
' response. Each holds a single body member. Because IsWrapped is false, that member is the direct
' child of the SOAP body, with no extra wrapper element around it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02

Namespace AmazonECS2009
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public NotInheritable Class VehicleSearchRequest1
        
        ''' <summary>
        ''' Order 0 puts this element first in the body. Its namespace must match the service's own
        ''' namespace, or the element will not be bound.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public VehicleSearch As VehicleSearch
        
        ''' <summary>
        ''' Leaves VehicleSearch as Nothing until the caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the argument without any check, so Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal VehicleSearch As VehicleSearch)
            MyBase.New
            Me.VehicleSearch = VehicleSearch
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public NotInheritable Class VehicleSearchResponse1
        
        ''' <summary>
        ''' Uses the same single-member layout as the request, so the response element is read
        ''' straight from the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public VehicleSearchResponse As VehicleSearchResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VehicleSearchResponse As VehicleSearchResponse)
            MyBase.New
            Me.VehicleSearchResponse = VehicleSearchResponse
        End Sub
    End Class
End Namespace
