' Defines the WCF message and data contract types for a SOAP credit service: keyed and encrypted
' sales, post-authorization, pre-authorization voids, voids, refunds, repeat sales and signature
' capture. Each request class is a message contract with a single Body member, and that member
' names the operation element. The body it holds is a data contract of ordered String fields.
' Reply classes have the same shape, but their body holds one result object of type
' CreditResponse4 or SignatureResponse4. A caller fills a request body, wraps it in its request
' class and passes it to the channel; deserialization fills the reply's body and then its result
' field. No type holds shared state, and the serializer matches elements by the name, namespace
' and Order values declared here, so these must stay in line with the service schema.
Namespace MW
    
    ''' <summary>
    ''' Reply body for the encrypted keyed pre-authorization call, with the single result field as
    ''' its whole payload. The DataContract namespace must equal the namespace of the incoming reply
    ''' element. If they differ, DataContractSerializer does not match the child element, and the
    ''' result field stays Nothing without raising an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class PreAuthorizationKeyedEncryptedResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue false leaves this element out when the field is Nothing, so a round
        ''' trip of an empty body writes no child element at all. The field is not marked
        ''' IsRequired, so a reply that lacks the element also deserializes without error and leaves
        ''' the field Nothing; callers should test for Nothing before reading it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public PreAuthorizationKeyedEncryptedResult As CreditResponse4
        
        ''' <summary>
        ''' DataContractSerializer builds data contract instances without running constructors, so
        ''' this constructor runs only when code creates the body itself and sets the field
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference it is given without copying it, so later changes made through the
        ''' caller's variable show up in this body.
        ''' </summary>
        Public Sub New(ByVal PreAuthorizationKeyedEncryptedResult As CreditResponse4)
            MyBase.New
            Me.PreAuthorizationKeyedEncryptedResult = PreAuthorizationKeyedEncryptedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for the keyed sale call. With IsWrapped false, WCF writes no wrapper
    ''' element of its own, so the only element in the SOAP body is the one named by the Body
    ''' member's attribute. Renaming this class does not change what goes on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SaleKeyedRequest
        
        ''' <summary>
        ''' The Name "SaleKeyed" plus the namespace form the qualified name of the operation element
        ''' the service receives. Changing either one makes the service see a different or unknown
        ''' element. Order 0 has no effect on sequence here, because this is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaleKeyed", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As SaleKeyedRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing, so it must be assigned before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a body that is already filled in, which is the shortest way to build a ready
        ''' request.
        ''' </summary>
        Public Sub New(ByVal Body As SaleKeyedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields of a keyed sale, serialized as child elements in ascending Order from 0 to 13. All of
    ''' them are Strings, so card number, expiry, amount and flags go out exactly as the caller
    ''' formatted them; nothing here parses, trims or checks them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class SaleKeyedRequestBody
        
        ''' <summary>
        ''' merchantName, merchantSiteId and merchantKey hold Order 0, 1 and 2 in every request body
        ''' in this namespace. As a result, the credential elements always open the operation
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public merchantName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public merchantSiteId As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public merchantKey As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public invoiceNumber As String
        
        ''' <summary>
        ''' The amount is passed as text with no numeric conversion, so the caller decides the
        ''' format; a value set to "12.50" is written as exactly those characters.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public amount As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public cardNumber As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public expirationDate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public cardholder As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public avsStreetAddress As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public avsStreetZipCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public cardSecurityCode As String
        
        ''' <summary>
        ''' Declared as String rather than Boolean, so the serializer sends whatever text the caller
        ''' puts in and applies no true or false mapping.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public forceDuplicate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public registerNumber As String
        
        ''' <summary>
        ''' Has the highest Order, 13, so it is the last child element. Because of EmitDefaultValue
        ''' false, leaving it Nothing drops the element instead of sending it empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public merchantTransactionId As String
        
        ''' <summary>
        ''' Leaves all fourteen fields Nothing. Each unset field is left out of the message, because
        ''' every field uses EmitDefaultValue false.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters are positional and all of type String, and their order matches the Order
        ''' values. For example, the fifth argument lands in amount, which has Order 4. Swapping two
        ''' arguments still compiles and silently sends the values under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal invoiceNumber As String, ByVal amount As String, ByVal cardNumber As String, ByVal expirationDate As String, ByVal cardholder As String, ByVal avsStreetAddress As String, ByVal avsStreetZipCode As String, ByVal cardSecurityCode As String, ByVal forceDuplicate As String, ByVal registerNumber As String, ByVal merchantTransactionId As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.invoiceNumber = invoiceNumber
            Me.amount = amount
            Me.cardNumber = cardNumber
            Me.expirationDate = expirationDate
            Me.cardholder = cardholder
            Me.avsStreetAddress = avsStreetAddress
            Me.avsStreetZipCode = avsStreetZipCode
            Me.cardSecurityCode = cardSecurityCode
            Me.forceDuplicate = forceDuplicate
            Me.registerNumber = registerNumber
            Me.merchantTransactionId = merchantTransactionId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for the keyed sale call. As with the request, IsWrapped false means the body
    ''' holds only the element named by the Body attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SaleKeyedResponse
        
        ''' <summary>
        ''' The reply element is expected under the name "SaleKeyedResponse". If the service returns
        ''' a different name, Body is not matched and stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaleKeyedResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As SaleKeyedResponseBody
        
        ''' <summary>
        ''' Body starts as Nothing and is filled only when a matching reply element is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets code or tests build a reply around an existing body.
        ''' </summary>
        Public Sub New(ByVal Body As SaleKeyedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the keyed sale reply, holding one CreditResponse4 under the element name
    ''' SaleKeyedResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class SaleKeyedResponseBody
        
        ''' <summary>
        ''' This field is Nothing when the reply omits the element, so code that reads it must test
        ''' for Nothing first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaleKeyedResult As CreditResponse4
        
        ''' <summary>
        ''' Used only when the body is built in code, since deserialization does not run
        ''' constructors.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the result object it is given and does not copy it.
        ''' </summary>
        Public Sub New(ByVal SaleKeyedResult As CreditResponse4)
            MyBase.New
            Me.SaleKeyedResult = SaleKeyedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for the encrypted keyed sale call. It follows the same unwrapped layout as
    ''' the keyed sale request, but its body carries encrypted track fields in place of a plain card
    ''' number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SaleKeyedEncryptedRequest
        
        ''' <summary>
        ''' The element name "SaleKeyedEncrypted" selects the operation on the service, so it must
        ''' match the service name exactly, including case.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaleKeyedEncrypted", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As SaleKeyedEncryptedRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing until a caller assigns one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes a filled body and stores it as the single body member.
        ''' </summary>
        Public Sub New(ByVal Body As SaleKeyedEncryptedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields of an encrypted sale, ordered from 0 to 15. encryptedTrack1 to encryptedTrack3 and
    ''' ksn take the places where the keyed sale body has cardNumber and expirationDate. The later
    ''' fields, from cardholder onward, therefore sit two Order positions further along than their
    ''' counterparts in SaleKeyedRequestBody.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class SaleKeyedEncryptedRequestBody
        
        ''' <summary>
        ''' The same credential trio at Order 0 to 2 as in every other request body here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public merchantName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public merchantSiteId As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public merchantKey As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public invoiceNumber As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public amount As String
        
        ''' <summary>
        ''' The three track fields are independent Strings. Any of them left Nothing is omitted from
        ''' the message, so a caller can send only the tracks it holds.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public encryptedTrack1 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public encryptedTrack2 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public encryptedTrack3 As String
        
        ''' <summary>
        ''' ksn sits at Order 8, directly after the three track fields, and like them it is sent as
        ''' the text given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public ksn As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public cardholder As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public avsStreetAddress As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public avsStreetZipCode As String
        
        ''' <summary>
        ''' cardSecurityCode is at Order 12 here, compared with Order 10 in the keyed sale body,
        ''' because four track and ksn fields come before it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public cardSecurityCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public forceDuplicate As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public registerNumber As String
        
        ''' <summary>
        ''' The last element, at Order 15. It is omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public merchantTransactionId As String
        
        ''' <summary>
        ''' Leaves all sixteen fields Nothing, for callers that set only the fields they need.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sixteen String parameters in Order sequence, split across two source lines by the line
        ''' continuation. For example, the ninth argument lands in ksn (Order 8) and the thirteenth
        ''' in cardSecurityCode (Order 12). Because every parameter is a String, a misplaced
        ''' argument is not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal invoiceNumber As String, ByVal amount As String, ByVal encryptedTrack1 As String, ByVal encryptedTrack2 As String, ByVal encryptedTrack3 As String, ByVal ksn As String, ByVal cardholder As String, ByVal avsStreetAddress As String, ByVal avsStreetZipCode As String, _
                       ByVal cardSecurityCode As String, ByVal forceDuplicate As String, ByVal registerNumber As String, ByVal merchantTransactionId As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.invoiceNumber = invoiceNumber
            Me.amount = amount
            Me.encryptedTrack1 = encryptedTrack1
            Me.encryptedTrack2 = encryptedTrack2
            Me.encryptedTrack3 = encryptedTrack3
            Me.ksn = ksn
            Me.cardholder = cardholder
            Me.avsStreetAddress = avsStreetAddress
            Me.avsStreetZipCode = avsStreetZipCode
            Me.cardSecurityCode = cardSecurityCode
            Me.forceDuplicate = forceDuplicate
            Me.registerNumber = registerNumber
            Me.merchantTransactionId = merchantTransactionId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for the encrypted keyed sale. Its body element name must match
    ''' "SaleKeyedEncryptedResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SaleKeyedEncryptedResponse
        
        ''' <summary>
        ''' A reply element with any other name or namespace leaves Body Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaleKeyedEncryptedResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As SaleKeyedEncryptedResponseBody
        
        ''' <summary>
        ''' Body is Nothing until it is set or deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body reference.
        ''' </summary>
        Public Sub New(ByVal Body As SaleKeyedEncryptedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the encrypted sale reply, holding one CreditResponse4 under the element name
    ''' SaleKeyedEncryptedResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class SaleKeyedEncryptedResponseBody
        
        ''' <summary>
        ''' This field is Nothing if the reply lacks SaleKeyedEncryptedResult, so callers should
        ''' check it before use.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SaleKeyedEncryptedResult As CreditResponse4
        
        ''' <summary>
        ''' Deserialization skips constructors, so this runs only for bodies built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal SaleKeyedEncryptedResult As CreditResponse4)
            MyBase.New
            Me.SaleKeyedEncryptedResult = SaleKeyedEncryptedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for post-authorization, written as the unwrapped element
    ''' "PostAuthorization".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class PostAuthorizationRequest
        
        ''' <summary>
        ''' Order 0 does not matter here, since this is the only body member; the Name and Namespace
        ''' alone decide the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PostAuthorization", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As PostAuthorizationRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a prepared post-authorization body.
        ''' </summary>
        Public Sub New(ByVal Body As PostAuthorizationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields of a post-authorization, ordered from 0 to 7. It carries a token with no card or
    ''' track fields, so the card is identified only by that token string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class PostAuthorizationRequestBody
        
        ''' <summary>
        ''' Credentials at Order 0 to 2, as in every request body here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public merchantName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public merchantSiteId As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public merchantKey As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public invoiceNumber As String
        
        ''' <summary>
        ''' token comes at Order 4, before amount at Order 5. This is the reverse of the sale
        ''' bodies, where amount comes directly after invoiceNumber, so the two positions must not
        ''' be mixed up when editing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public token As String
        
        ''' <summary>
        ''' amount is sent as the caller's text, with no parsing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public amount As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public registerNumber As String
        
        ''' <summary>
        ''' merchantTransactionId is the last element, at Order 7.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public merchantTransactionId As String
        
        ''' <summary>
        ''' All eight fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight String parameters in Order sequence. Here token is the fifth argument and amount
        ''' the sixth, the opposite of the keyed sale constructor, where amount is fifth.
        ''' </summary>
        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal invoiceNumber As String, ByVal token As String, ByVal amount As String, ByVal registerNumber As String, ByVal merchantTransactionId As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.invoiceNumber = invoiceNumber
            Me.token = token
            Me.amount = amount
            Me.registerNumber = registerNumber
            Me.merchantTransactionId = merchantTransactionId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for post-authorization, expecting the element "PostAuthorizationResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class PostAuthorizationResponse
        
        ''' <summary>
        ''' Body stays Nothing if the reply element name or namespace does not match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="PostAuthorizationResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As PostAuthorizationResponseBody
        
        ''' <summary>
        ''' Body is Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body reference.
        ''' </summary>
        Public Sub New(ByVal Body As PostAuthorizationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the post-authorization reply, with one CreditResponse4 under the element name
    ''' PostAuthorizationResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class PostAuthorizationResponseBody
        
        ''' <summary>
        ''' This field is Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public PostAuthorizationResult As CreditResponse4
        
        ''' <summary>
        ''' Runs only for bodies built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal PostAuthorizationResult As CreditResponse4)
            MyBase.New
            Me.PostAuthorizationResult = PostAuthorizationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for voiding a pre-authorization, written as the element
    ''' "VoidPreAuthorization".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class VoidPreAuthorizationRequest
        
        ''' <summary>
        ''' The element name selects the operation; the Order value has no effect with a single
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="VoidPreAuthorization", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As VoidPreAuthorizationRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a prepared void pre-authorization body.
        ''' </summary>
        Public Sub New(ByVal Body As VoidPreAuthorizationRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields of a pre-authorization void, ordered from 0 to 5. There is no invoiceNumber or
    ''' amount, so the token alone identifies what is voided.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class VoidPreAuthorizationRequestBody
        
        ''' <summary>
        ''' The credential trio at Order 0 to 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public merchantName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public merchantSiteId As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public merchantKey As String
        
        ''' <summary>
        ''' token moves up to Order 3 because this body has no invoiceNumber.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public token As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public registerNumber As String
        
        ''' <summary>
        ''' merchantTransactionId is last, at Order 5.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public merchantTransactionId As String
        
        ''' <summary>
        ''' Leaves all six fields Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six String parameters in Order sequence: the fourth argument is the token and the fifth
        ''' is the register number.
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
    ''' Reply envelope for the pre-authorization void, expecting the element
    ''' "VoidPreAuthorizationResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class VoidPreAuthorizationResponse
        
        ''' <summary>
        ''' Body stays Nothing when no element with this name and namespace is present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="VoidPreAuthorizationResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As VoidPreAuthorizationResponseBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body.
        ''' </summary>
        Public Sub New(ByVal Body As VoidPreAuthorizationResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the pre-authorization void reply, with one CreditResponse4 under the element name
    ''' VoidPreAuthorizationResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class VoidPreAuthorizationResponseBody
        
        ''' <summary>
        ''' This field is Nothing if the element is missing from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public VoidPreAuthorizationResult As CreditResponse4
        
        ''' <summary>
        ''' Runs only when the body is built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal VoidPreAuthorizationResult As CreditResponse4)
            MyBase.New
            Me.VoidPreAuthorizationResult = VoidPreAuthorizationResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for refunds, written as the unwrapped element "Refund".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RefundRequest
        
        ''' <summary>
        ''' Name and Namespace together form the operation element's qualified name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Refund", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As RefundRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a prepared refund body.
        ''' </summary>
        Public Sub New(ByVal Body As RefundRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields of a refund, ordered from 0 to 7, with the same layout as the post-authorization body
    ''' except that overrideAmount takes the place of amount at Order 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class RefundRequestBody
        
        ''' <summary>
        ''' The credential trio at Order 0 to 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public merchantName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public merchantSiteId As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public merchantKey As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public invoiceNumber As String
        
        ''' <summary>
        ''' token at Order 4 identifies the transaction to refund.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public token As String
        
        ''' <summary>
        ''' overrideAmount is optional on the wire. Leaving it Nothing omits the element entirely,
        ''' while any set text is sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public overrideAmount As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public registerNumber As String
        
        ''' <summary>
        ''' merchantTransactionId is last, at Order 7.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public merchantTransactionId As String
        
        ''' <summary>
        ''' All eight fields start as Nothing, so overrideAmount stays off the message unless it is
        ''' set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight String parameters in Order sequence: token is fifth and overrideAmount sixth.
        ''' Passing Nothing for overrideAmount leaves that element out of the message.
        ''' </summary>
        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal invoiceNumber As String, ByVal token As String, ByVal overrideAmount As String, ByVal registerNumber As String, ByVal merchantTransactionId As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.invoiceNumber = invoiceNumber
            Me.token = token
            Me.overrideAmount = overrideAmount
            Me.registerNumber = registerNumber
            Me.merchantTransactionId = merchantTransactionId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for refunds, expecting the element "RefundResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RefundResponse
        
        ''' <summary>
        ''' Body stays Nothing on a name or namespace mismatch.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RefundResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As RefundResponseBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body.
        ''' </summary>
        Public Sub New(ByVal Body As RefundResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the refund reply, with one CreditResponse4 under the element name RefundResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class RefundResponseBody
        
        ''' <summary>
        ''' This field is Nothing when the reply lacks RefundResult.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public RefundResult As CreditResponse4
        
        ''' <summary>
        ''' Runs only for bodies built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal RefundResult As CreditResponse4)
            MyBase.New
            Me.RefundResult = RefundResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for repeat sales, written as the element "RepeatSale".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RepeatSaleRequest
        
        ''' <summary>
        ''' The element name selects the operation on the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RepeatSale", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As RepeatSaleRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a prepared repeat sale body.
        ''' </summary>
        Public Sub New(ByVal Body As RepeatSaleRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Fields of a repeat sale, ordered from 0 to 10. It carries a token plus optional override,
    ''' expiry and address fields. None of these is checked here, and any left Nothing is omitted
    ''' from the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class RepeatSaleRequestBody
        
        ''' <summary>
        ''' The credential trio at Order 0 to 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public merchantName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public merchantSiteId As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public merchantKey As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public invoiceNumber As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public token As String
        
        ''' <summary>
        ''' overrideAmount at Order 5 follows the token, as in the refund body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public overrideAmount As String
        
        ''' <summary>
        ''' expirationDate at Order 6 is sent as plain text, so the caller's format reaches the
        ''' service unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public expirationDate As String
        
        ''' <summary>
        ''' The two address fields at Order 7 and 8 sit directly before registerNumber.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public avsStreetAddress As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public avsStreetZipCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public registerNumber As String
        
        ''' <summary>
        ''' merchantTransactionId is last, at Order 10.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public merchantTransactionId As String
        
        ''' <summary>
        ''' Leaves all eleven fields Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eleven String parameters in Order sequence. For example, the seventh argument lands in
        ''' expirationDate (Order 6) and the ninth in avsStreetZipCode (Order 8). Because all
        ''' parameters are Strings, swapped arguments still compile.
        ''' </summary>
        Public Sub New(ByVal merchantName As String, ByVal merchantSiteId As String, ByVal merchantKey As String, ByVal invoiceNumber As String, ByVal token As String, ByVal overrideAmount As String, ByVal expirationDate As String, ByVal avsStreetAddress As String, ByVal avsStreetZipCode As String, ByVal registerNumber As String, ByVal merchantTransactionId As String)
            MyBase.New
            Me.merchantName = merchantName
            Me.merchantSiteId = merchantSiteId
            Me.merchantKey = merchantKey
            Me.invoiceNumber = invoiceNumber
            Me.token = token
            Me.overrideAmount = overrideAmount
            Me.expirationDate = expirationDate
            Me.avsStreetAddress = avsStreetAddress
            Me.avsStreetZipCode = avsStreetZipCode
            Me.registerNumber = registerNumber
            Me.merchantTransactionId = merchantTransactionId
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope for repeat sales, expecting the element "RepeatSaleResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RepeatSaleResponse
        
        ''' <summary>
        ''' Body stays Nothing if the reply element does not match this name and namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RepeatSaleResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As RepeatSaleResponseBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body.
        ''' </summary>
        Public Sub New(ByVal Body As RepeatSaleResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the repeat sale reply, with one CreditResponse4 under the element name
    ''' RepeatSaleResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class RepeatSaleResponseBody
        
        ''' <summary>
        ''' This field is Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public RepeatSaleResult As CreditResponse4
        
        ''' <summary>
        ''' Runs only for bodies built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal RepeatSaleResult As CreditResponse4)
            MyBase.New
            Me.RepeatSaleResult = RepeatSaleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for voids, written as the unwrapped element "Void".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class VoidRequest
        
        ''' <summary>
        ''' The Name "Void" plus the namespace identify the operation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Void", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As VoidRequestBody
        
        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a prepared void body.
        ''' </summary>
        Public Sub New(ByVal Body As VoidRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Fields of a void, ordered from 0 to 5. The layout matches the pre-authorization void body
    ''' field for field, and only the operation element differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class VoidRequestBody

        ''' <summary>
        ''' The credential trio at Order 0 to 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public merchantName As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public merchantSiteId As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public merchantKey As String

        ''' <summary>
        ''' token at Order 3 identifies the transaction to void.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>  _
        Public token As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>  _
        Public registerNumber As String

        ''' <summary>
        ''' merchantTransactionId is last, at Order 5.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=5)>  _
        Public merchantTransactionId As String

        ''' <summary>
        ''' All six fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Six String parameters in Order sequence, matching the pre-authorization void
        ''' constructor.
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
    ''' Reply envelope for voids, expecting the element "VoidResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class VoidResponse

        ''' <summary>
        ''' Body stays Nothing on a name or namespace mismatch.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="VoidResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As VoidResponseBody

        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given body.
        ''' </summary>
        Public Sub New(ByVal Body As VoidResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Body of the void reply, with one CreditResponse4 under the element name VoidResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class VoidResponseBody

        ''' <summary>
        ''' This field is Nothing if the reply omits VoidResult.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public VoidResult As CreditResponse4

        ''' <summary>
        ''' Runs only for bodies built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal VoidResult As CreditResponse4)
            MyBase.New
            Me.VoidResult = VoidResult
        End Sub
    End Class

    ''' <summary>
    ''' Request envelope for the TIFF signature capture call, written as the element
    ''' "CaptureSignatureTiff".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class CaptureSignatureTiffRequest

        ''' <summary>
        ''' The element name selects the TIFF variant. The vector request uses the same body layout
        ''' under a different name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CaptureSignatureTiff", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As CaptureSignatureTiffRequestBody

        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Wraps a prepared TIFF signature body.
        ''' </summary>
        Public Sub New(ByVal Body As CaptureSignatureTiffRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Fields of the TIFF signature capture, ordered from 0 to 4. It has no register or transaction
    ''' id fields, so a signature is tied to a transaction only through the token.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CaptureSignatureTiffRequestBody

        ''' <summary>
        ''' The credential trio at Order 0 to 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public merchantName As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public merchantSiteId As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public merchantKey As String

        ''' <summary>
        ''' token at Order 3 names the transaction the signature belongs to.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>  _
        Public token As String

        ''' <summary>
        ''' imageData is a String, so the image must already be in text form when assigned; nothing
        ''' here encodes it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>  _
        Public imageData As String

        ''' <summary>
        ''' All five fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Five String parameters in Order sequence, ending with imageData.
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

    ''' <summary>
    ''' Reply body for the TIFF signature capture. Its result type is SignatureResponse4, not
    ''' CreditResponse4, so it cannot be handled with the credit result types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CaptureSignatureTiffResponseBody

        ''' <summary>
        ''' This field is Nothing when the reply lacks CaptureSignatureTiffResult.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public CaptureSignatureTiffResult As SignatureResponse4

        ''' <summary>
        ''' Runs only for bodies built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal CaptureSignatureTiffResult As SignatureResponse4)
            MyBase.New
            Me.CaptureSignatureTiffResult = CaptureSignatureTiffResult
        End Sub
    End Class

    ''' <summary>
    ''' Request envelope for the vector signature capture call, written as the element
    ''' "CaptureSignatureVector".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class CaptureSignatureVectorRequest

        ''' <summary>
        ''' This name is the only thing on the wire that tells the service this is the vector
        ''' variant rather than the TIFF one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CaptureSignatureVector", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As CaptureSignatureVectorRequestBody

        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Wraps a prepared vector signature body.
        ''' </summary>
        Public Sub New(ByVal Body As CaptureSignatureVectorRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Fields of the vector signature capture, with the same five fields and Order values as the
    ''' TIFF body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CaptureSignatureVectorRequestBody

        ''' <summary>
        ''' The credential trio at Order 0 to 2.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public merchantName As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)>  _
        Public merchantSiteId As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=2)>  _
        Public merchantKey As String

        ''' <summary>
        ''' token at Order 3 names the transaction being signed.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=3)>  _
        Public token As String

        ''' <summary>
        ''' imageData is sent as the text given, with no encoding applied here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=4)>  _
        Public imageData As String

        ''' <summary>
        ''' All five fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Five String parameters in Order sequence, the same as the TIFF constructor.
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

    ''' <summary>
    ''' Reply envelope for the vector signature capture, expecting the element
    ''' "CaptureSignatureVectorResponse".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class CaptureSignatureVectorResponse

        ''' <summary>
        ''' Body stays Nothing when the reply element name or namespace does not match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CaptureSignatureVectorResponse", [Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/", Order:=0)>  _
        Public Body As CaptureSignatureVectorResponseBody

        ''' <summary>
        ''' Body starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given body.
        ''' </summary>
        Public Sub New(ByVal Body As CaptureSignatureVectorResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Result of a credit call, carried by every credit reply body. Nothing reads its members.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CreditResponse4
    End Class

    ''' <summary>
    ''' Result type for both signature reply bodies. It declares no data members, so after
    ''' deserialization the only thing it tells a caller is whether the result element was present,
    ''' which shows as a non-Nothing reference.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class SignatureResponse4
    End Class

    ''' <summary>
    ''' Reply body for the vector signature capture, with one SignatureResponse4 under the element
    ''' name CaptureSignatureVectorResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.merchantwarehouse.com/merchantware/40/CreditMagensa10/")>  _
    Public Class CaptureSignatureVectorResponseBody

        ''' <summary>
        ''' This field is Nothing if the reply omits the element; otherwise it refers to a
        ''' SignatureResponse4 instance with no members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>  _
        Public CaptureSignatureVectorResult As SignatureResponse4

        ''' <summary>
        ''' Runs only for bodies built in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the given result reference.
        ''' </summary>
        Public Sub New(ByVal CaptureSignatureVectorResult As SignatureResponse4)
            MyBase.New
            Me.CaptureSignatureVectorResult = CaptureSignatureVectorResult
        End Sub
    End Class

End Namespace
