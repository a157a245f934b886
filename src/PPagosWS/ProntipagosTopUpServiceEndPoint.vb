' Declares the client-side WCF service contract for a remote top-up SOAP service with four
' operations: balance, status check, product catalog and sale. Each operation appears twice, as a
' blocking call and as a Task-returning call. Both members of a pair carry the same SOAP Action
' and ReplyAction, so they map to a single wire operation. Callers pass the request message type
' named in the signature and get back the matching response type, and the interface holds no
' state.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace PPagosWS
    
    ''' <summary>
    ''' The contract Namespace becomes the XML namespace of the messages and the prefix of every
    ''' Action URI below. An endpoint's contract setting in configuration must match
    ''' ConfigurationName for that endpoint to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://prontipagos.ws.com", ConfigurationName:="PPagosWS.ProntipagosTopUpServiceEndPoint")>  _
    Public Interface ProntipagosTopUpServiceEndPoint
        
        ''' <summary>
        ''' XmlSerializerFormat makes messages use XmlSerializer rather than DataContractSerializer,
        ''' and SupportFaults lets declared SOAP faults be read back. The known type dto allows that
        ''' type to appear where the payload expects a base type. The reply part is named "return".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/balanceServiceRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/balanceServiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(dto))>  _
        Function balanceService(ByVal request As balanceServiceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> balanceServiceResponse
        
        ''' <summary>
        ''' The name differs only by the Async suffix and the Action equals balanceService's, so WCF
        ''' treats the two as one operation and the serializer settings above govern both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/balanceServiceRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/balanceServiceResponse")>  _
        Function balanceServiceAsync(ByVal request As balanceServiceRequest) As System.Threading.Tasks.Task(Of balanceServiceResponse)
        
        ''' <summary>
        ''' Same pairing as balanceService: the synchronous member carries the XmlSerializer, fault
        ''' and known-type settings, and the Async member below shares its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/checkStatusServiceRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/checkStatusServiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(dto))>  _
        Function checkStatusService(ByVal request As checkStatusServiceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> checkStatusServiceResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/checkStatusServiceRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/checkStatusServiceResponse")>  _
        Function checkStatusServiceAsync(ByVal request As checkStatusServiceRequest) As System.Threading.Tasks.Task(Of checkStatusServiceResponse)
        
        ''' <summary>
        ''' The catalog request follows the same sync and Async pairing, so a change to Action or
        ''' ReplyAction must be made on both members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/obtainCatalogProductsRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/obtainCatalogProductsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(dto))>  _
        Function obtainCatalogProducts(ByVal request As obtainCatalogProductsRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> obtainCatalogProductsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/obtainCatalogProductsRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/obtainCatalogProductsResponse")>  _
        Function obtainCatalogProductsAsync(ByVal request As obtainCatalogProductsRequest) As System.Threading.Tasks.Task(Of obtainCatalogProductsResponse)
        
        ''' <summary>
        ''' The sale operation uses the same attribute set; its request and response wrappers must
        ''' stay XmlSerializer-compatible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/sellServiceRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/sellServiceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(dto))>  _
        Function sellService(ByVal request As sellServiceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> sellServiceResponse
        
        ''' <summary>
        ''' Awaiting this Task sends the same sellServiceRequest SOAP message as the blocking call
        ''' above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/sellServiceRequest", ReplyAction:="http://prontipagos.ws.com/ProntipagosTopUpServiceEndPoint/sellServiceResponse")>  _
        Function sellServiceAsync(ByVal request As sellServiceRequest) As System.Threading.Tasks.Task(Of sellServiceResponse)
    End Interface
    
End Namespace
