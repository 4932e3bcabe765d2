' Defines the two message contracts that carry the Help operation's request and reply over WCF. A
' caller builds a HelpRequest1 around a Help object and sends it, and the reply arrives as a
' HelpResponse1 whose HelpResponse field holds the deserialized result. Neither class holds state
' beyond that one public field.
Option Strict Off
Option Explicit On
Imports XXHighEnd.Amazon02

Namespace AmazonECS2009
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class HelpRequest1
        
        ''' <summary>
        ''' With IsWrapped set to false, this member is written directly as the SOAP body element in
        ''' the 2009-10-01 namespace, with no wrapper element. Order 0 puts it first in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public Help As Help
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing Help object without copying it, so later edits to that object still
        ''' show up before sending.
        ''' </summary>
        Public Sub New(ByVal Help As Help)
            MyBase.New
            Me.Help = Help
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public NotInheritable Class HelpResponse1
        
        ''' <summary>
        ''' Read back as the unwrapped body element. A reply whose namespace differs from this one
        ''' would not bind to this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.amazon.com/AWSECommerceService/2009-10-01", Order:=0)>  _
        Public HelpResponse As HelpResponse
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal HelpResponse As HelpResponse)
            MyBase.New
            Me.HelpResponse = HelpResponse
        End Sub
    End Class
    
End Namespace
