' Wraps the MultiOperation request and response types as WCF message contracts, so a service proxy
' can send one as a SOAP body and read the other back. Because IsWrapped is false, each class's
' single body member becomes the body element itself rather than being nested inside an extra
' wrapper element.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports XXHighEnd.Amazon02

Namespace AmazonECS2009
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class MultiOperationRequest
        
        ''' <summary>
        ''' The namespace given here is the one the body element is written and matched under; Order
        ''' 0 puts this sole member first in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public MultiOperation As MultiOperation
        
        ''' <summary>
        ''' Leaves MultiOperation as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal MultiOperation As MultiOperation)
            MyBase.New
            Me.MultiOperation = MultiOperation
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class MultiOperationResponse1
        
        ''' <summary>
        ''' The reply's body element is read into this field under the same namespace as the
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public MultiOperationResponse As MultiOperationResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal MultiOperationResponse As MultiOperationResponse)
            MyBase.New
            Me.MultiOperationResponse = MultiOperationResponse
        End Sub
    End Class
End Namespace
