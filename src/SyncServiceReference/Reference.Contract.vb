Option Strict On
Option Explicit On


Namespace SyncServiceReference
    
    ''' <summary>
    ''' Client-side contract of the sync web service: each operation sends one request message class
    ''' and gets back one response message class, each wrapping a data-contract body. Importa,
    ''' AssociaAnagrafiche and Esporta send the same two strings, UserName and Password, and each
    ''' returns a SyncResult. HelloWorld sends an empty body and gets back a string. The Action
    ''' string picks the operation on the server, and ReplyAction "*" lets the reply carry any
    ''' action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.vendor.example/", ConfigurationName:="SyncServiceReference.SyncServiceSoap")>  _
    Public Interface SyncServiceSoap
        
        'CODEGEN: Generating message contract since element name HelloWorldResult from namespace http://www.vendor.example/ is not marked nillable
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/HelloWorld", ReplyAction:="*")>  _
        Function HelloWorld(ByVal request As DorveNor.SyncServiceReference.HelloWorldRequest) As DorveNor.SyncServiceReference.HelloWorldResponse
        
        'CODEGEN: Generating message contract since element name UserName from namespace http://www.vendor.example/ is not marked nillable
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Importa", ReplyAction:="*")>  _
        Function Importa(ByVal request As DorveNor.SyncServiceReference.ImportaRequest) As DorveNor.SyncServiceReference.ImportaResponse
        
        'CODEGEN: Generating message contract since element name UserName from namespace http://www.vendor.example/ is not marked nillable
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/AssociaAnagrafiche", ReplyAction:="*")>  _
        Function AssociaAnagrafiche(ByVal request As DorveNor.SyncServiceReference.AssociaAnagraficheRequest) As DorveNor.SyncServiceReference.AssociaAnagraficheResponse
        
        'CODEGEN: Generating message contract since element name UserName from namespace http://www.vendor.example/ is not marked nillable
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.vendor.example/Esporta", ReplyAction:="*")>  _
        Function Esporta(ByVal request As DorveNor.SyncServiceReference.EsportaRequest) As DorveNor.SyncServiceReference.EsportaResponse
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class HelloWorldRequest
        
        ''' <summary>
        ''' With IsWrapped false the SOAP body holds this member directly as the single element
        ''' HelloWorld, so the wire name comes from this attribute and not from the class name;
        ''' Order 0 makes it the first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorld", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.HelloWorldRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing here, so a request built this way carries no body content until
        ''' Body is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Partial Public Class HelloWorldRequestBody
        
        ''' <summary>
        ''' The HelloWorld request carries no data: the body has no members and is written as an
        ''' empty element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class HelloWorldResponse
        
        ''' <summary>
        ''' Unwrapped like the request, so the reply's HelloWorldResponse element is read straight
        ''' into Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorldResponse", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.HelloWorldResponseBody
        
        ''' <summary>
        ''' A response built here has Body Nothing, so code reading HelloWorldResult has to go
        ''' through a Body that may be unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.vendor.example/")>  _
    Partial Public Class HelloWorldResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue false leaves a Nothing result out of the XML instead of writing a nil
        ''' element; when the reply lacks the element, the field stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public HelloWorldResult As String
        
        ''' <summary>
        ''' Nothing is set here, so HelloWorldResult is Nothing until it is read from a reply or
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ImportaRequest
        
        ''' <summary>
        ''' The body element is named Importa, in the same unwrapped layout as HelloWorld; the
        ''' server sees this element name, not the class name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Importa", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.ImportaRequestBody
        
        ''' <summary>
        ''' As with the other requests, Body is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.vendor.example/")>  _
    Partial Public Class ImportaRequestBody
        
        ''' <summary>
        ''' UserName has no Order, and the data contract serializer writes members without an Order
        ''' before those with one, so UserName always precedes Password. EmitDefaultValue false
        ''' drops it from the XML when it is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Order 1 puts Password after UserName; a Nothing value is omitted rather than sent empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' Both credentials start as Nothing and are left out of the request unless assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ImportaResponse
        
        ''' <summary>
        ''' The reply element ImportaResponse maps onto Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ImportaResponse", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.ImportaResponseBody
        
        ''' <summary>
        ''' Body is Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.vendor.example/")>  _
    Partial Public Class ImportaResponseBody
        
        ''' <summary>
        ''' The outcome of Importa. Because of EmitDefaultValue false, a reply without this element
        ''' leaves it Nothing even though the call itself returned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public ImportaResult As DorveNor.SyncServiceReference.SyncResult
        
        ''' <summary>
        ''' ImportaResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AssociaAnagraficheRequest
        
        ''' <summary>
        ''' The body element is named AssociaAnagrafiche; otherwise this request has the same shape
        ''' as Importa and Esporta and differs only in this name and the Action.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AssociaAnagrafiche", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.AssociaAnagraficheRequestBody
        
        ''' <summary>
        ''' Body is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.vendor.example/")>  _
    Partial Public Class AssociaAnagraficheRequestBody
        
        ''' <summary>
        ''' Written first, since it has no Order; omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Order 1 places Password after UserName; omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' Both credentials start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class AssociaAnagraficheResponse
        
        ''' <summary>
        ''' The reply element AssociaAnagraficheResponse maps onto Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AssociaAnagraficheResponse", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.AssociaAnagraficheResponseBody
        
        ''' <summary>
        ''' Body is Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.vendor.example/")>  _
    Partial Public Class AssociaAnagraficheResponseBody
        
        ''' <summary>
        ''' The SyncResult of AssociaAnagrafiche; Nothing when the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public AssociaAnagraficheResult As DorveNor.SyncServiceReference.SyncResult
        
        ''' <summary>
        ''' AssociaAnagraficheResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EsportaRequest
        
        ''' <summary>
        ''' The body element is named Esporta, in the same unwrapped layout as the other requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Esporta", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.EsportaRequestBody
        
        ''' <summary>
        ''' Body is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.vendor.example/")>  _
    Partial Public Class EsportaRequestBody
        
        ''' <summary>
        ''' Written before Password, since it has no Order; omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public UserName As String
        
        ''' <summary>
        ''' Order 1 places Password second; omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' Both credentials start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class EsportaResponse
        
        ''' <summary>
        ''' The reply element EsportaResponse maps onto Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="EsportaResponse", [Namespace]:="http://www.vendor.example/", Order:=0)>  _
        Public Body As DorveNor.SyncServiceReference.EsportaResponseBody
        
        ''' <summary>
        ''' Body is Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.vendor.example/")>  _
    Partial Public Class EsportaResponseBody
        
        ''' <summary>
        ''' The SyncResult of Esporta; Nothing when the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public EsportaResult As DorveNor.SyncServiceReference.SyncResult
        
        ''' <summary>
        ''' EsportaResult starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
