' Defines the SOAP message shapes for three service operations: request and response envelopes for
' two of them and a response envelope for the third. Each envelope class is an unwrapped message
' contract holding one body part. The body part is a data-contract class whose ordered fields
' become the child elements of the operation's element. A caller fills a body, passes it to the
' envelope's constructor, and reads the result field from the body of the response envelope. All
' elements share one XML namespace, so that namespace and the Name values must match what the
' service expects.
Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace SelvavioWebService

    ''' <summary>
    ''' IsWrapped is false, so no extra wrapper element is added around the body. The single Body
    ''' member itself becomes the operation's response element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class mp9968juhg8i6tResponse

        ''' <summary>
        ''' Order 0 makes Body the first and only element in the SOAP body. Its Name must equal the
        ''' element the service returns, or deserialization leaves Body Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="mp9968juhg8i6tResponse", Namespace:="http://usagewatch.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.mp9968juhg8i6tResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given body as is. Passing Nothing produces a message with no response
        ''' element.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.mp9968juhg8i6tResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://usagewatch.example/")>  _
    Public Class mp9968juhg8i6tResponseBody

        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing result is left out of the XML rather than written
        ''' as a nil element. On reading, an absent element leaves this field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public mp9968juhg8i6tResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal mp9968juhg8i6tResult As String)
            MyBase.New
            Me.mp9968juhg8i6tResult = mp9968juhg8i6tResult
        End Sub
    End Class

    ''' <summary>
    ''' Same unwrapped pattern as the first response envelope. It differs only in the element name
    ''' and the body type it carries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class opik978k89ewResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="opik978k89ewResponse", Namespace:="http://usagewatch.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.opik978k89ewResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.opik978k89ewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://usagewatch.example/")>  _
    Public Class opik978k89ewResponseBody

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public opik978k89ewResult As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal opik978k89ewResult As String)
            MyBase.New
            Me.opik978k89ewResult = opik978k89ewResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class p0khdsaiPOPResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="p0khdsaiPOPResponse", Namespace:="http://usagewatch.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.p0khdsaiPOPResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.p0khdsaiPOPResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the other response bodies, this one returns a number rather than a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://usagewatch.example/")>  _
    Public Class p0khdsaiPOPResponseBody

        ''' <summary>
        ''' EmitDefaultValue is not set here, so a result of 0 is still written. A ULong cannot be
        ''' Nothing, so a missing element reads as 0 and cannot be told apart from a real 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public p0khdsaiPOPResult As ULong

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal p0khdsaiPOPResult As ULong)
            MyBase.New
            Me.p0khdsaiPOPResult = p0khdsaiPOPResult
        End Sub
    End Class

    ''' <summary>
    ''' The request element name is the bare operation name. The matching response element adds the
    ''' Response suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class opik978k89ewRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="opik978k89ew", Namespace:="http://usagewatch.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.opik978k89ewRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.opik978k89ewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://usagewatch.example/")>  _
    Public Class opik978k89ewRequestBody

        ''' <summary>
        ''' Order values 0 to 3 fix the element sequence as abc, bcd, cde, def. Reordering these
        ''' attributes changes the XML the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public abc As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public bcd As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public cde As String

        ''' <summary>
        ''' Any of the four strings left Nothing is omitted from the request. It is not sent as
        ''' empty, so the service sees the field as absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public def As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are assigned positionally. Swapping two string arguments compiles cleanly but
        ''' sends the values under the wrong element names.
        ''' </summary>
        Public Sub New(ByVal abc As String, ByVal bcd As String, ByVal cde As String, ByVal def As String)
            MyBase.New
            Me.abc = abc
            Me.bcd = bcd
            Me.cde = cde
            Me.def = def
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class p0khdsaiPOPRequest

        ''' <summary>
        ''' The body element carries the operation name. The element's Namespace must match the one
        ''' its data contract declares.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="p0khdsaiPOP", Namespace:="http://usagewatch.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.p0khdsaiPOPRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.p0khdsaiPOPRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://usagewatch.example/")>  _
    Public Class p0khdsaiPOPRequestBody

        ''' <summary>
        ''' Uses the same field names abc and cde as the four-field request. Here they sit at orders
        ''' 0 and 1, with nothing between them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public abc As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public cde As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Either argument may be Nothing. Because EmitDefaultValue is false, that argument's
        ''' element is then dropped from the outgoing message.
        ''' </summary>
        Public Sub New(ByVal abc As String, ByVal cde As String)
            MyBase.New
            Me.abc = abc
            Me.cde = cde
        End Sub
    End Class
End Namespace
