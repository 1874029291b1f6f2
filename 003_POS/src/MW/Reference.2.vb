Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace MW

    ''' <summary>
    ''' Body of a void request. The contract namespace must equal the service's, or every member is
    ''' written under a different namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class VoidRequestBody

        ''' <summary>
        ''' EmitDefaultValue False leaves a member that is Nothing out of the XML entirely rather
        ''' than sending an empty or nil element. Order makes the serializer write members in
        ''' ascending sequence, so renumbering or inserting one changes the element order on the
        ''' wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public merchantName As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public merchantSiteId As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public merchantKey As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>  _
        Public token As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>  _
        Public registerNumber As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)>  _
        Public merchantTransactionId As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies each argument straight into its field with no checks. Any argument passed as
        ''' Nothing is omitted from the request, per EmitDefaultValue.
        ''' </summary>
        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal token As String, ByVal registerNumber As String, ByVal merchantTransactionId As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.token = token
            Me.registerNumber = registerNumber
            Me.merchantTransactionId = merchantTransactionId
        End Sub
    End Class

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members. EditorBrowsable Advanced
    ''' lets the editor hide the type from ordinary completion lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class VoidResponse

        ''' <summary>
        ''' With IsWrapped False this Body member is itself the single element of the SOAP body,
        ''' named VoidResponse in the service namespace. Changing Name or Namespace means the reply
        ''' element no longer maps onto it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="VoidResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As VoidResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As VoidResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class VoidResponseBody

        ''' <summary>
        ''' Holds the outcome of the void. It stays Nothing when the reply carries no VoidResult
        ''' element, so read it only after checking.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public VoidResult As CreditResponse4

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal VoidResult As CreditResponse4)
            MyBase.New
            Me.VoidResult = VoidResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class CaptureSignatureTiffRequest

        ''' <summary>
        ''' Unwrapped request: the body element sent is named CaptureSignatureTiff, and its content
        ''' comes from the data contract below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CaptureSignatureTiff", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As CaptureSignatureTiffRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As CaptureSignatureTiffRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CaptureSignatureTiffRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public merchantName As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public merchantSiteId As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public merchantKey As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>  _
        Public token As String

        ''' <summary>
        ''' The string is sent exactly as given. Nothing here checks or converts its content.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>  _
        Public imageData As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal token As String, ByVal imageData As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.token = token
            Me.imageData = imageData
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CaptureSignatureTiffResponseBody

        ''' <summary>
        ''' Stays Nothing when the reply lacks a CaptureSignatureTiffResult element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public CaptureSignatureTiffResult As SignatureResponse4

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CaptureSignatureTiffResult As SignatureResponse4)
            MyBase.New
            Me.CaptureSignatureTiffResult = CaptureSignatureTiffResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class CaptureSignatureVectorRequest

        ''' <summary>
        ''' The body element sent for a vector capture is named CaptureSignatureVector. Apart from
        ''' that name it has the same shape as the Tiff request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CaptureSignatureVector", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As CaptureSignatureVectorRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As CaptureSignatureVectorRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CaptureSignatureVectorRequestBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public merchantName As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public merchantSiteId As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public merchantKey As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>  _
        Public token As String

        ''' <summary>
        ''' Member names and order match the Tiff request body. A change made to one of the two
        ''' bodies is not reflected in the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>  _
        Public imageData As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Like the other constructors, this stores its arguments unchecked. Credentials left
        ''' Nothing are simply absent from the request.
        ''' </summary>
        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal token As String, ByVal imageData As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.token = token
            Me.imageData = imageData
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class CaptureSignatureVectorResponse

        ''' <summary>
        ''' Reply body element expected under the name CaptureSignatureVectorResponse in the service
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CaptureSignatureVectorResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As CaptureSignatureVectorResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As CaptureSignatureVectorResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

End Namespace
