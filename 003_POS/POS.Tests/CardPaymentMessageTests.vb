Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.Xml
Imports System.Xml.Linq

Public Class CardPaymentMessageTests

    ''' <summary>
    ''' Every type in the assembly holding MW.SaleKeyedRequest whose namespace is exactly "POS.MW"
    ''' and that carries MessageContractAttribute. Both tests split this set by name suffix, so a
    ''' contract that ends in neither "Request" nor "Response" is checked by neither.
    ''' </summary>
    Private Shared ReadOnly Contracts As Type() = GetType(MW.SaleKeyedRequest).Assembly.GetTypes().
        Where(Function(t) t.Namespace = "POS.MW" AndAlso t.GetCustomAttribute(Of MessageContractAttribute)() IsNot Nothing).ToArray()

    ''' <summary>
    ''' Reads the XML namespace from the body type's DataContractAttribute. If a body type lacks
    ''' that attribute, GetCustomAttribute returns Nothing and reading Namespace throws
    ''' NullReferenceException.
    ''' </summary>
    Private Shared Function ContractNamespace(ByVal body As Type) As String
        Return body.GetCustomAttribute(Of DataContractAttribute)().Namespace
    End Function

    <Fact>
    Public Sub P7_EachRequestIsItsOperationsBodyElementWithMembersInOrderAndNothingLeftOut()
        Dim requests = Contracts.Where(Function(t) t.Name.EndsWith("Request")).ToArray()
        Assert.Equal(9, requests.Length)
        For Each contract In requests
            Dim bodyField = contract.GetField("Body")
            Dim element = bodyField.GetCustomAttribute(Of MessageBodyMemberAttribute)()
            Dim members = bodyField.FieldType.GetFields()
            Dim body = Activator.CreateInstance(bodyField.FieldType)
            For Each member In members.Where(Function(m) m.Name <> "merchantKey")
                member.SetValue(body, member.Name & " value")
            Next
            ' The action "urn:<contract name>" is made up only for the converter. Activator passes
            ' the body as the single constructor argument, so each request contract needs a
            ' constructor that takes its body.
            Dim message = TypedMessageConverter.Create(contract, "urn:" & contract.Name).ToMessage(Activator.CreateInstance(contract, body))
            ' GetReaderAtBodyContents is positioned on the body member's element, so written is
            ' that element and its children are the fields.
            Dim written = XElement.Load(message.GetReaderAtBodyContents())

            Dim ns = ContractNamespace(bodyField.FieldType)
            Assert.EndsWith("/CreditMagensa10/", ns)
            Assert.Equal(XName.Get(element.Name, ns), written.Name)
            ' Ties the names together: a body element named "SaleKeyed" must belong to the
            ' contract "SaleKeyedRequest".
            Assert.Equal(contract.Name, element.Name & "Request")
            ' Fields must be written in the order GetFields returns them, in the body namespace,
            ' and the unset merchantKey must not appear at all.
            Assert.Equal(members.Where(Function(m) m.Name <> "merchantKey").Select(Function(m) XName.Get(m.Name, ns)), written.Elements().Select(Function(e) e.Name))
            Assert.All(written.Elements(), Sub(e) Assert.Equal(e.Name.LocalName & " value", e.Value))
        Next
    End Sub

    <Fact>
    Public Sub P7_EachReplyIsReadBackIntoBodyWithItsResult()
        Dim replies = Contracts.Where(Function(t) t.Name.EndsWith("Response")).ToArray()
        Assert.Equal(8, replies.Length)
        For Each contract In replies
            Dim bodyField = contract.GetField("Body")
            ' Single throws unless the reply body has exactly one field, its result.
            Dim result = bodyField.FieldType.GetFields().Single()
            Dim ns = ContractNamespace(bodyField.FieldType)
            ' Builds a reply by hand: an element named after the contract in the body namespace,
            ' holding one empty element named after the result field.
            Dim xml = New XElement(XName.Get(contract.Name, ns), New XElement(XName.Get(result.Name, ns))).ToString()
            Dim reply = Message.CreateMessage(MessageVersion.Soap11, "urn:" & contract.Name, XmlReader.Create(New StringReader(xml)))
            Dim read = TypedMessageConverter.Create(contract, "urn:" & contract.Name).FromMessage(reply)
            Dim body = bodyField.GetValue(read)
            Assert.NotNull(body)
            ' Even an empty result element must come back as an instance of the field's type, not
            ' Nothing.
            Assert.IsType(result.FieldType, result.GetValue(body))
        Next
    End Sub

End Class
