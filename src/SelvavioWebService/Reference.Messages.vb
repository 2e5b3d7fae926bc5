Option Strict On
Option Explicit On


Namespace SelvavioWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdsfw4646tewr435Response
        
        ''' <summary>
        ''' With IsWrapped false, no wrapper element is added around this member, so the element
        ''' named here is the whole SOAP body content. Order 0 puts it first, which only matters if
        ''' more body members are added later.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdsfw4646tewr435Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.fdsfw4646tewr435ResponseBody
        
        ''' <summary>
        ''' Leaves Body as Nothing until calling code or the deserializer assigns it, so reading
        ''' Body.fdsfw4646tewr435Result on a freshly built instance throws a NullReferenceException.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference it is given rather than a copy of the body object, so later edits to
        ''' that body's fields change what this message carries.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.fdsfw4646tewr435ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdsfw4646tewr435ResponseBody
        
        ''' <summary>
        ''' The result's type has its own contract, which decides the child elements. With
        ''' EmitDefaultValue false, a value equal to its type's default (Nothing for a reference
        ''' type) produces no element at all. A reply that lacks the element leaves this field at
        ''' that default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdsfw4646tewr435Result As MelsaVio.SelvavioWebService.strucSelvavioHeartBeat
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument goes straight into the field with no checks, so passing Nothing yields a
        ''' body that serializes with no result element.
        ''' </summary>
        Public Sub New(ByVal fdsfw4646tewr435Result As MelsaVio.SelvavioWebService.strucSelvavioHeartBeat)
            MyBase.New
            Me.fdsfw4646tewr435Result = fdsfw4646tewr435Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fewrds6435erRequest
        
        ''' <summary>
        ''' Names the request element fewrds6435er, the operation name itself, while the matching
        ''' response uses fewrds6435erResponse; the service matches incoming bodies by this element
        ''' name and namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fewrds6435er", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.fewrds6435erRequestBody
        
        ''' <summary>
        ''' Body stays Nothing here; a request sent this way has no body element, so assign a
        ''' fewrds6435erRequestBody first.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience path for building a request in one expression; it stores the body by
        ''' reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.fewrds6435erRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fewrds6435erRequestBody
        
        ''' <summary>
        ''' The field name is the XML element name, since the attribute sets no Name. With
        ''' EmitDefaultValue false, Nothing sends no th543fged element at all, while an empty String
        ''' is still written as an empty element, because only Nothing is the default for String.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public th543fged As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single member in one step; the value is not checked.
        ''' </summary>
        Public Sub New(ByVal th543fged As String)
            MyBase.New
            Me.th543fged = th543fged
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fewrds6435erResponse
        
        ''' <summary>
        ''' The reply's body element must carry exactly this name and namespace for WCF to bind it
        ''' to Body; otherwise Body stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fewrds6435erResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.fewrds6435erResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.fewrds6435erResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fewrds6435erResponseBody
        
        ''' <summary>
        ''' Carries a strucSelvavioStartLoad, serialized through that type's own contract.
        ''' EmitDefaultValue false omits it when it equals the type's default, and a reply without
        ''' it leaves the field at that default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fewrds6435erResult As MelsaVio.SelvavioWebService.strucSelvavioStartLoad
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Used when building a response body directly, for example in tests; deserialization fills
        ''' the field by itself.
        ''' </summary>
        Public Sub New(ByVal fewrds6435erResult As MelsaVio.SelvavioWebService.strucSelvavioStartLoad)
            MyBase.New
            Me.fewrds6435erResult = fewrds6435erResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class HelloWorldRequest
        
        ''' <summary>
        ''' The body element is named HelloWorld. Because the body type has no members, the request
        ''' body is just this empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorld", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.HelloWorldRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.HelloWorldRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute()>  _
    Partial Public Class HelloWorldRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class HelloWorldResponse
        
        ''' <summary>
        ''' The element name HelloWorldResponse plus the namespace is what WCF looks for in the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="HelloWorldResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.HelloWorldResponseBody
        
        ''' <summary>
        ''' Body is Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.HelloWorldResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class HelloWorldResponseBody
        
        ''' <summary>
        ''' A String result. A reply with no HelloWorldResult element leaves it Nothing, the same as
        ''' an explicit default, so Nothing cannot tell the two cases apart.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public HelloWorldResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given text as the result.
        ''' </summary>
        Public Sub New(ByVal HelloWorldResult As String)
            MyBase.New
            Me.HelloWorldResult = HelloWorldResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class hkfdsaidsafjksaRequest
        
        ''' <summary>
        ''' Request element named hkfdsaidsafjksa in the service namespace; its children come from
        ''' hkfdsaidsafjksaRequestBody.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="hkfdsaidsafjksa", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.hkfdsaidsafjksaRequestBody
        
        ''' <summary>
        ''' Body stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.hkfdsaidsafjksaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class hkfdsaidsafjksaRequestBody
        
        ''' <summary>
        ''' Order 0, so abc is written before bcd and cde. A Nothing value is left out, which shifts
        ''' no other element's Order but removes this one from the sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public abc As String
        
        ''' <summary>
        ''' Order 1 places bcd between abc and cde whatever the field's position in source.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public bcd As String
        
        ''' <summary>
        ''' Order 2 makes cde the last child. Adding a field needs a higher Order, or a deliberate
        ''' renumbering agreed with the service, because the sequence is part of the contract.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public cde As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are taken by position. All three are String, so swapping two of them compiles
        ''' under Option Strict and silently sends each value under the other's element name.
        ''' </summary>
        Public Sub New(ByVal abc As String, ByVal bcd As String, ByVal cde As String)
            MyBase.New
            Me.abc = abc
            Me.bcd = bcd
            Me.cde = cde
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class hkfdsaidsafjksaResponse
        
        ''' <summary>
        ''' Reply element hkfdsaidsafjksaResponse; if absent or differently named, Body is not
        ''' populated.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="hkfdsaidsafjksaResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.hkfdsaidsafjksaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.hkfdsaidsafjksaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class hkfdsaidsafjksaResponseBody
        
        ''' <summary>
        ''' A null-able String result: Nothing both when the service returns no element and when it
        ''' returns the default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public hkfdsaidsafjksaResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Direct assignment; no validation.
        ''' </summary>
        Public Sub New(ByVal hkfdsaidsafjksaResult As String)
            MyBase.New
            Me.hkfdsaidsafjksaResult = hkfdsaidsafjksaResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class hnjiudfsalkwi67789ijjRequest
        
        ''' <summary>
        ''' Request element hnjiudfsalkwi67789ijj, the largest request body here with thirteen
        ''' members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="hnjiudfsalkwi67789ijj", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjRequestBody
        
        ''' <summary>
        ''' Body stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class hnjiudfsalkwi67789ijjRequestBody
        
        ''' <summary>
        ''' Order 0 starts the sequence. The thirteen members run from Order 0 to 12 with no gaps,
        ''' so dfa4rawerfwa is written first and imode last.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public dfa4rawerfwa As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fda4eqa34we4fa As String
        
        ''' <summary>
        ''' Order 2; as with every String member here, Nothing omits the element entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public dfa4faesfdsa As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public datt43443 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public da333dt4t As String
        
        ''' <summary>
        ''' Order 5, the last of the six longer-named fields before the short ta1 to tcn group.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public dfsa444f3qfq As String
        
        ''' <summary>
        ''' Order 6 starts the group ta1, ta2, tci, ts, tp and tcn, which follow in that sequence at
        ''' Orders 6 to 11.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public ta1 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public ta2 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public tci As String
        
        ''' <summary>
        ''' Order 9. The field name ts is written verbatim as the element name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public ts As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public tp As String
        
        ''' <summary>
        ''' Order 11, the last String member, directly before imode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public tcn As String
        
        ''' <summary>
        ''' This member does not set EmitDefaultValue false, so a Short is always written; imode = 0
        ''' still produces an imode element holding 0. Under Option Strict On, an Integer must be
        ''' converted, for example with CShort, before it can be assigned here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public imode As Short
        
        ''' <summary>
        ''' All twelve String fields start as Nothing and imode as 0, so sending this unchanged
        ''' writes only the imode element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirteen positional arguments in the same sequence as their Order values. The first
        ''' twelve are all String, so misplacing one compiles cleanly and sends it under the wrong
        ''' element. Only imode, the last, is type-checked as a Short.
        ''' </summary>
        Public Sub New(ByVal dfa4rawerfwa As String, ByVal fda4eqa34we4fa As String, ByVal dfa4faesfdsa As String, ByVal datt43443 As String, ByVal da333dt4t As String, ByVal dfsa444f3qfq As String, ByVal ta1 As String, ByVal ta2 As String, ByVal tci As String, ByVal ts As String, ByVal tp As String, ByVal tcn As String, ByVal imode As Short)
            MyBase.New
            Me.dfa4rawerfwa = dfa4rawerfwa
            Me.fda4eqa34we4fa = fda4eqa34we4fa
            Me.dfa4faesfdsa = dfa4faesfdsa
            Me.datt43443 = datt43443
            Me.da333dt4t = da333dt4t
            Me.dfsa444f3qfq = dfsa444f3qfq
            Me.ta1 = ta1
            Me.ta2 = ta2
            Me.tci = tci
            Me.ts = ts
            Me.tp = tp
            Me.tcn = tcn
            ' A Short can hold -32768 through 32767; a larger Integer passed with CShort raises an
            ' OverflowException before this line runs.
            Me.imode = imode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class hnjiudfsalkwi67789ijjResponse
        
        ''' <summary>
        ''' Reply element name for this operation; WCF binds it to Body only on an exact name and
        ''' namespace match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="hnjiudfsalkwi67789ijjResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class hnjiudfsalkwi67789ijjResponseBody
        
        ''' <summary>
        ''' String result, left Nothing when the reply has no such element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public hnjiudfsalkwi67789ijjResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Direct assignment of the result text.
        ''' </summary>
        Public Sub New(ByVal hnjiudfsalkwi67789ijjResult As String)
            MyBase.New
            Me.hnjiudfsalkwi67789ijjResult = hnjiudfsalkwi67789ijjResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class inbhllihf43tgfewliRequest
        
        ''' <summary>
        ''' Request element inbhllihf43tgfewli in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="inbhllihf43tgfewli", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.inbhllihf43tgfewliRequestBody
        
        ''' <summary>
        ''' Body is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.inbhllihf43tgfewliRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class inbhllihf43tgfewliRequestBody
        
        ''' <summary>
        ''' Shares field names with other request bodies, but each body's elements sit under a
        ''' different operation element, so the names do not collide in the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public abc As String
        
        ''' <summary>
        ''' Order 1, written after abc.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public bcd As String
        
        ''' <summary>
        ''' Order 2, written after bcd.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public cde As String
        
        ''' <summary>
        ''' Order 3. An extra field in this body, unlike hkfdsaidsafjksaRequestBody, which stops at
        ''' cde.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public def As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four String arguments taken by position; their sequence matches Order 0 to 3.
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
    Partial Public Class inbhllihf43tgfewliResponse
        
        ''' <summary>
        ''' The reply element inbhllihf43tgfewliResponse must match for Body to be filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="inbhllihf43tgfewliResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.inbhllihf43tgfewliResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.inbhllihf43tgfewliResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class inbhllihf43tgfewliResponseBody
        
        ''' <summary>
        ''' String result; Nothing covers both an absent and a default value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public inbhllihf43tgfewliResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result with no checks.
        ''' </summary>
        Public Sub New(ByVal inbhllihf43tgfewliResult As String)
            MyBase.New
            Me.inbhllihf43tgfewliResult = inbhllihf43tgfewliResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class jihiuyw8787fdsaieRequest
        
        ''' <summary>
        ''' Request element jihiuyw8787fdsaie; its body mixes a String and a Short.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="jihiuyw8787fdsaie", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieRequestBody
        
        ''' <summary>
        ''' Body stays Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class jihiuyw8787fdsaieRequestBody
        
        ''' <summary>
        ''' Order 0, omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public dfa4rawerfwa As String
        
        ''' <summary>
        ''' Order 1 with no EmitDefaultValue false, so this Short is always sent, even when 0. Its
        ''' String-looking name aside, it is numeric on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public fda4eqa34we4fa As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments differ in type, so passing them in the wrong sequence fails to compile
        ''' under Option Strict rather than silently swapping.
        ''' </summary>
        Public Sub New(ByVal dfa4rawerfwa As String, ByVal fda4eqa34we4fa As Short)
            MyBase.New
            Me.dfa4rawerfwa = dfa4rawerfwa
            Me.fda4eqa34we4fa = fda4eqa34we4fa
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class jihiuyw8787fdsaieResponse
        
        ''' <summary>
        ''' Reply element jihiuyw8787fdsaieResponse, bound to Body on an exact match.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="jihiuyw8787fdsaieResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class jihiuyw8787fdsaieResponseBody
        
        ''' <summary>
        ''' An Integer result that is always written. A reply that lacks the element leaves it at 0,
        ''' so a returned 0 and a missing value look the same to the caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public jihiuyw8787fdsaieResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the numeric result directly.
        ''' </summary>
        Public Sub New(ByVal jihiuyw8787fdsaieResult As Integer)
            MyBase.New
            Me.jihiuyw8787fdsaieResult = jihiuyw8787fdsaieResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class kjdfsaaehkfdjhauRequest
        
        ''' <summary>
        ''' Request element kjdfsaaehkfdjhau with two String children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="kjdfsaaehkfdjhau", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauRequestBody
        
        ''' <summary>
        ''' Body stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class kjdfsaaehkfdjhauRequestBody
        
        ''' <summary>
        ''' Order 0, omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fda4tafds As String
        
        ''' <summary>
        ''' Order 1, written second, omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fdaewtr534q3 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two String arguments by position; swapping them still compiles.
        ''' </summary>
        Public Sub New(ByVal fda4tafds As String, ByVal fdaewtr534q3 As String)
            MyBase.New
            Me.fda4tafds = fda4tafds
            Me.fdaewtr534q3 = fdaewtr534q3
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class kjdfsaaehkfdjhauResponse
        
        ''' <summary>
        ''' Reply element kjdfsaaehkfdjhauResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="kjdfsaaehkfdjhauResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class kjdfsaaehkfdjhauResponseBody
        
        ''' <summary>
        ''' String result, Nothing when absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public kjdfsaaehkfdjhauResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Direct assignment.
        ''' </summary>
        Public Sub New(ByVal kjdfsaaehkfdjhauResult As String)
            MyBase.New
            Me.kjdfsaaehkfdjhauResult = kjdfsaaehkfdjhauResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class max485d48Request
        
        ''' <summary>
        ''' Request element max485d48 with two String children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="max485d48", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.max485d48RequestBody
        
        ''' <summary>
        ''' Body is Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.max485d48RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class max485d48RequestBody
        
        ''' <summary>
        ''' Order 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public abc As String
        
        ''' <summary>
        ''' Order 1 makes cde the second element here; there is no bcd in this body, and element
        ''' position follows Order, not the field names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public cde As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes abc then cde, matching Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal abc As String, ByVal cde As String)
            MyBase.New
            Me.abc = abc
            Me.cde = cde
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class max485d48Response
        
        ''' <summary>
        ''' Reply element max485d48Response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="max485d48Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.max485d48ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.max485d48ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class max485d48ResponseBody
        
        ''' <summary>
        ''' Integer result, always written; a missing element leaves it 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public max485d48Result As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the numeric result.
        ''' </summary>
        Public Sub New(ByVal max485d48Result As Integer)
            MyBase.New
            Me.max485d48Result = max485d48Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class min9089790Request
        
        ''' <summary>
        ''' Request element min9089790; its body has seven String fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="min9089790", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.min9089790RequestBody
        
        ''' <summary>
        ''' Body is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.min9089790RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class min9089790RequestBody
        
        ''' <summary>
        ''' Order 0. abc appears only in the request; the response body carries cde through pqr but
        ''' not abc.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public abc As String
        
        ''' <summary>
        ''' Order 1. The response body also has a cde field, so a value for it can come back in the
        ''' reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public cde As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public def As String
        
        ''' <summary>
        ''' Order 3, one of the six names shared with min9089790ResponseBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ghi As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public jkl As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public mno As String
        
        ''' <summary>
        ''' Order 6, the last request element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public pqr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven String arguments by position, matching Order 0 to 6; any swap compiles and
        ''' misroutes values.
        ''' </summary>
        Public Sub New(ByVal abc As String, ByVal cde As String, ByVal def As String, ByVal ghi As String, ByVal jkl As String, ByVal mno As String, ByVal pqr As String)
            MyBase.New
            Me.abc = abc
            Me.cde = cde
            Me.def = def
            Me.ghi = ghi
            Me.jkl = jkl
            Me.mno = mno
            Me.pqr = pqr
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class min9089790Response
        
        ''' <summary>
        ''' Reply element min9089790Response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="min9089790Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.min9089790ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.min9089790ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class min9089790ResponseBody
        
        ''' <summary>
        ''' The Integer result is Order 0 and always written, so it precedes the six String
        ''' elements. A missing element leaves it at 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public min9089790Result As Integer
        
        ''' <summary>
        ''' Order 1. Together with def, ghi, jkl, mno and pqr it uses the same field names as the
        ''' request body, so the reply carries values under those names after the result.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public cde As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public def As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ghi As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public jkl As String
        
        ''' <summary>
        ''' Order 5, omitted when Nothing like every String in this body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public mno As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public pqr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The Integer comes first, then six Strings; a misplaced String among those six compiles
        ''' silently.
        ''' </summary>
        Public Sub New(ByVal min9089790Result As Integer, ByVal cde As String, ByVal def As String, ByVal ghi As String, ByVal jkl As String, ByVal mno As String, ByVal pqr As String)
            MyBase.New
            Me.min9089790Result = min9089790Result
            Me.cde = cde
            Me.def = def
            Me.ghi = ghi
            Me.jkl = jkl
            Me.mno = mno
            Me.pqr = pqr
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class mp9968juhg8i6tRequest
        
        ''' <summary>
        ''' Request element mp9968juhg8i6t with four String children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="mp9968juhg8i6t", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As MelsaVio.SelvavioWebService.mp9968juhg8i6tRequestBody
        
        ''' <summary>
        ''' Body stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As MelsaVio.SelvavioWebService.mp9968juhg8i6tRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class mp9968juhg8i6tRequestBody
        
        ''' <summary>
        ''' Order 0. The numbered names i001 to i004 match their Order values 0 to 3, but element
        ''' position follows Order, not the names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public i001 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public i002 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public i003 As String
        
        ''' <summary>
        ''' Order 3, the last element; omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public i004 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Four String arguments in Order sequence; swapping any two compiles and sends each value
        ''' under the other's element name.
        ''' </summary>
        Public Sub New(ByVal i001 As String, ByVal i002 As String, ByVal i003 As String, ByVal i004 As String)
            MyBase.New
            Me.i001 = i001
            Me.i002 = i002
            Me.i003 = i003
            Me.i004 = i004
        End Sub
    End Class
    
End Namespace
