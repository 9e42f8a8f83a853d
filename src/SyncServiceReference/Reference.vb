' A WCF client for a SOAP synchronization service, together with the SyncResult data contract that
' its operations return. Each operation has two overloads. One takes the full request message and
' passes it straight to the channel. The other takes a user name and password, wraps them in a
' request and body, calls the first overload through the service interface and unwraps the result
' from the response body. SyncResult carries a required success flag and an optional failure
' reason, and raises PropertyChanged only when a value actually changes.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace SyncServiceReference
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SyncResult", [Namespace]:="http://www.vendor.example/"),  _
     System.SerializableAttribute()>  _
    Public Class SyncResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the contract does not know, so they are kept on a round trip;
        ''' NonSerialized leaves them out of binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private StatusField As Boolean
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept data that has no value for this field.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FailureReasonField As String
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes data-contract deserialization fail when the Status element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Status() As Boolean
            Get
                Return Me.StatusField
            End Get
            Set
                ' The comparison is by value, so setting the same Boolean again raises no event.
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' When FailureReason is Nothing the element is left out, and Order 1 places it after
        ''' Status.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property FailureReason() As String
            Get
                Return Me.FailureReasonField
            End Get
            Set
                ' The comparison is by reference, so an equal string in a different instance still
                ' raises PropertyChanged, while setting Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.FailureReasonField, value) <> true) Then
                    Me.FailureReasonField = value
                    Me.RaisePropertyChanged("FailureReason")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when there are no subscribers, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SyncServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of DorveNor.SyncServiceReference.SyncServiceSoap)
        Implements DorveNor.SyncServiceReference.SyncServiceSoap
        
        ''' <summary>
        ''' Takes the endpoint from application configuration; the other constructors name a
        ''' configuration entry or supply the binding and address directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Advanced browsability hides this message-level overload from IntelliSense by default,
        ''' which steers callers to the simpler overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HelloWorld(ByVal request As DorveNor.SyncServiceReference.HelloWorldRequest) As DorveNor.SyncServiceReference.HelloWorldResponse Implements DorveNor.SyncServiceReference.SyncServiceSoap.HelloWorld
            Return MyBase.Channel.HelloWorld(request)
        End Function
        
        Public Function HelloWorld() As String
            Dim inValue As DorveNor.SyncServiceReference.HelloWorldRequest = New DorveNor.SyncServiceReference.HelloWorldRequest()
            inValue.Body = New DorveNor.SyncServiceReference.HelloWorldRequestBody()
            ' The cast to the interface picks the message-level implementation instead of
            ' resolving back to this parameterless overload.
            Dim retVal As DorveNor.SyncServiceReference.HelloWorldResponse = CType(Me,DorveNor.SyncServiceReference.SyncServiceSoap).HelloWorld(inValue)
            Return retVal.Body.HelloWorldResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Importa(ByVal request As DorveNor.SyncServiceReference.ImportaRequest) As DorveNor.SyncServiceReference.ImportaResponse Implements DorveNor.SyncServiceReference.SyncServiceSoap.Importa
            Return MyBase.Channel.Importa(request)
        End Function
        
        ''' <summary>
        ''' The credentials travel as plain fields of the request body; the caller checks the
        ''' returned Status and, on failure, the optional FailureReason.
        ''' </summary>
        Public Function Importa(ByVal UserName As String, ByVal Password As String) As DorveNor.SyncServiceReference.SyncResult
            Dim inValue As DorveNor.SyncServiceReference.ImportaRequest = New DorveNor.SyncServiceReference.ImportaRequest()
            inValue.Body = New DorveNor.SyncServiceReference.ImportaRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.Password = Password
            Dim retVal As DorveNor.SyncServiceReference.ImportaResponse = CType(Me,DorveNor.SyncServiceReference.SyncServiceSoap).Importa(inValue)
            Return retVal.Body.ImportaResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssociaAnagrafiche(ByVal request As DorveNor.SyncServiceReference.AssociaAnagraficheRequest) As DorveNor.SyncServiceReference.AssociaAnagraficheResponse Implements DorveNor.SyncServiceReference.SyncServiceSoap.AssociaAnagrafiche
            Return MyBase.Channel.AssociaAnagrafiche(request)
        End Function
        
        ''' <summary>
        ''' Follows the same wrap, call and unwrap steps as Importa, only with this operation's
        ''' request and response types.
        ''' </summary>
        Public Function AssociaAnagrafiche(ByVal UserName As String, ByVal Password As String) As DorveNor.SyncServiceReference.SyncResult
            Dim inValue As DorveNor.SyncServiceReference.AssociaAnagraficheRequest = New DorveNor.SyncServiceReference.AssociaAnagraficheRequest()
            inValue.Body = New DorveNor.SyncServiceReference.AssociaAnagraficheRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.Password = Password
            Dim retVal As DorveNor.SyncServiceReference.AssociaAnagraficheResponse = CType(Me,DorveNor.SyncServiceReference.SyncServiceSoap).AssociaAnagrafiche(inValue)
            Return retVal.Body.AssociaAnagraficheResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Esporta(ByVal request As DorveNor.SyncServiceReference.EsportaRequest) As DorveNor.SyncServiceReference.EsportaResponse Implements DorveNor.SyncServiceReference.SyncServiceSoap.Esporta
            Return MyBase.Channel.Esporta(request)
        End Function
        
        ''' <summary>
        ''' Also follows the Importa pattern; only the message types and the result field differ.
        ''' </summary>
        Public Function Esporta(ByVal UserName As String, ByVal Password As String) As DorveNor.SyncServiceReference.SyncResult
            Dim inValue As DorveNor.SyncServiceReference.EsportaRequest = New DorveNor.SyncServiceReference.EsportaRequest()
            inValue.Body = New DorveNor.SyncServiceReference.EsportaRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.Password = Password
            Dim retVal As DorveNor.SyncServiceReference.EsportaResponse = CType(Me,DorveNor.SyncServiceReference.SyncServiceSoap).Esporta(inValue)
            Return retVal.Body.EsportaResult
        End Function
    End Class
End Namespace
