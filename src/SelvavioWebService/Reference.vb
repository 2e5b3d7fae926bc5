Option Strict On
Option Explicit On


Namespace SelvavioWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://service.example/", ConfigurationName:="SelvavioWebService.Service1Soap")>  _
    Public Interface Service1Soap
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/HelloWorld", ReplyAction:="*")>  _
        Function HelloWorld(ByVal request As HelloWorldRequest) As HelloWorldResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fewrds6435er", ReplyAction:="*")>  _
        Function fewrds6435er(ByVal request As fewrds6435erRequest) As fewrds6435erResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdsfw4646tewr435", ReplyAction:="*")>  _
        Function fdsfw4646tewr435(ByVal request As fdsfw4646tewr435Request) As fdsfw4646tewr435Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/dfsa4tt5gasretgfadst34", ReplyAction:="*")>  _
        Function dfsa4tt5gasretgfadst34(ByVal request As dfsa4tt5gasretgfadst34Request) As dfsa4tt5gasretgfadst34Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdsaq435wfdsgew", ReplyAction:="*")>  _
        Function fdsaq435wfdsgew(ByVal request As fdsaq435wfdsgewRequest) As fdsaq435wfdsgewResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdasts4etgsdg", ReplyAction:="*")>  _
        Function fdasts4etgsdg(ByVal request As fdasts4etgsdgRequest) As fdasts4etgsdgResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdas4tt5rsadfsa", ReplyAction:="*")>  _
        Function fdas4tt5rsadfsa(ByVal request As fdas4tt5rsadfsaRequest) As fdas4tt5rsadfsaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdaw4t5fsdasd", ReplyAction:="*")>  _
        Function fdaw4t5fsdasd(ByVal request As fdaw4t5fsdasdRequest) As fdaw4t5fsdasdResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdase4wtf34dasfssfdat43", ReplyAction:="*")>  _
        Function fdase4wtf34dasfssfdat43(ByVal request As fdase4wtf34dasfssfdat43Request) As fdase4wtf34dasfssfdat43Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fasd453wrtfadsgqew", ReplyAction:="*")>  _
        Function fasd453wrtfadsgqew(ByVal request As fasd453wrtfadsgqewRequest) As fasd453wrtfadsgqewResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/dsat643qyfdsataq", ReplyAction:="*")>  _
        Function dsat643qyfdsataq(ByVal request As dsat643qyfdsataqRequest) As dsat643qyfdsataqResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdast46tfdsa", ReplyAction:="*")>  _
        Function fdast46tfdsa(ByVal request As fdast46tfdsaRequest) As fdast46tfdsaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdas3fsadfasd", ReplyAction:="*")>  _
        Function fdas3fsadfasd(ByVal request As fdas3fsadfasdRequest) As fdas3fsadfasdResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdase4afdsewf344344", ReplyAction:="*")>  _
        Function fdase4afdsewf344344(ByVal request As fdase4afdsewf344344Request) As fdase4afdsewf344344Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/fdaer34rdfsgtwa3", ReplyAction:="*")>  _
        Function fdaer34rdfsgtwa3(ByVal request As fdaer34rdfsgtwa3Request) As fdaer34rdfsgtwa3Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/hnjiudfsalkwi67789ijj", ReplyAction:="*")>  _
        Function hnjiudfsalkwi67789ijj(ByVal request As hnjiudfsalkwi67789ijjRequest) As hnjiudfsalkwi67789ijjResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/jihiuyw8787fdsaie", ReplyAction:="*")>  _
        Function jihiuyw8787fdsaie(ByVal request As jihiuyw8787fdsaieRequest) As jihiuyw8787fdsaieResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/dfaserwtrafds", ReplyAction:="*")>  _
        Function dfaserwtrafds(ByVal request As dfaserwtrafdsRequest) As dfaserwtrafdsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/kjdfsaaehkfdjhau", ReplyAction:="*")>  _
        Function kjdfsaaehkfdjhau(ByVal request As kjdfsaaehkfdjhauRequest) As kjdfsaaehkfdjhauResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/datre4q5435fdsaffe", ReplyAction:="*")>  _
        Function datre4q5435fdsaffe(ByVal request As datre4q5435fdsaffeRequest) As datre4q5435fdsaffeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/dfa4tgergfsdaacxcawe", ReplyAction:="*")>  _
        Function dfa4tgergfsdaacxcawe(ByVal request As dfa4tgergfsdaacxcaweRequest) As dfa4tgergfsdaacxcaweResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/dfat44agfw4t", ReplyAction:="*")>  _
        Function dfat44agfw4t(ByVal request As dfat44agfw4tRequest) As dfat44agfw4tResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/f0023", ReplyAction:="*")>  _
        Function f0023(ByVal request As f0023Request) As f0023Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/f0982", ReplyAction:="*")>  _
        Function f0982(ByVal request As f0982Request) As f0982Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/mp9968juhg8i6t", ReplyAction:="*")>  _
        Function mp9968juhg8i6t(ByVal request As mp9968juhg8i6tRequest) As mp9968juhg8i6tResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/min9089790", ReplyAction:="*")>  _
        Function min9089790(ByVal request As min9089790Request) As min9089790Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/max485d48", ReplyAction:="*")>  _
        Function max485d48(ByVal request As max485d48Request) As max485d48Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://usagewatch.example/p0khdsaiPOP", ReplyAction:="*")>  _
        Function p0khdsaiPOP(ByVal request As p0khdsaiPOPRequest) As p0khdsaiPOPResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/hkfdsaidsafjksa", ReplyAction:="*")>  _
        Function hkfdsaidsafjksa(ByVal request As hkfdsaidsafjksaRequest) As hkfdsaidsafjksaResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://service.example/inbhllihf43tgfewli", ReplyAction:="*")>  _
        Function inbhllihf43tgfewli(ByVal request As inbhllihf43tgfewliRequest) As inbhllihf43tgfewliResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://usagewatch.example/opik978k89ew", ReplyAction:="*")>  _
        Function opik978k89ew(ByVal request As opik978k89ewRequest) As opik978k89ewResponse
        
    End Interface
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class datre4q5435fdsaffeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="datre4q5435fdsaffe", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As datre4q5435fdsaffeRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As datre4q5435fdsaffeRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class datre4q5435fdsaffeRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdast4et34qwfaew As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fdasr4afasdf As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public fda4tedfas As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdast4et34qwfaew As String, ByVal fdasr4afasdf As String, ByVal fda4tedfas As String)
            MyBase.New
            Me.fdast4et34qwfaew = fdast4et34qwfaew
            Me.fdasr4afasdf = fdasr4afasdf
            Me.fda4tedfas = fda4tedfas
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class datre4q5435fdsaffeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="datre4q5435fdsaffeResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As datre4q5435fdsaffeResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As datre4q5435fdsaffeResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class datre4q5435fdsaffeResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public datre4q5435fdsaffeResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal datre4q5435fdsaffeResult As Boolean)
            MyBase.New
            Me.datre4q5435fdsaffeResult = datre4q5435fdsaffeResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfa4tgergfsdaacxcaweRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfa4tgergfsdaacxcawe", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfa4tgergfsdaacxcaweRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfa4tgergfsdaacxcaweRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dfa4tgergfsdaacxcaweRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdasetwqarwrewarfw23qrsadfaf As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdasetwqarwrewarfw23qrsadfaf As String)
            MyBase.New
            Me.fdasetwqarwrewarfw23qrsadfaf = fdasetwqarwrewarfw23qrsadfaf
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfa4tgergfsdaacxcaweResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfa4tgergfsdaacxcaweResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfa4tgergfsdaacxcaweResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfa4tgergfsdaacxcaweResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute()>  _
    Partial Public Class dfa4tgergfsdaacxcaweResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfaserwtrafdsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfaserwtrafds", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfaserwtrafdsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfaserwtrafdsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dfaserwtrafdsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fgsdr4ew5ewgtwe As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fdafweawrfa As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fgsdr4ew5ewgtwe As String, ByVal fdafweawrfa As String)
            MyBase.New
            Me.fgsdr4ew5ewgtwe = fgsdr4ew5ewgtwe
            Me.fdafweawrfa = fdafweawrfa
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfaserwtrafdsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfaserwtrafdsResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfaserwtrafdsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfaserwtrafdsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dfaserwtrafdsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public dfaserwtrafdsResult As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfaserwtrafdsResult As ULong)
            MyBase.New
            Me.dfaserwtrafdsResult = dfaserwtrafdsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfat44agfw4tRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfat44agfw4t", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfat44agfw4tRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfat44agfw4tRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dfat44agfw4tRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdaste4wqtrasdgafas As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public daf34treaq As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdaste4wqtrasdgafas As String, ByVal daf34treaq As String)
            MyBase.New
            Me.fdaste4wqtrasdgafas = fdaste4wqtrasdgafas
            Me.daf34treaq = daf34treaq
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfat44agfw4tResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfat44agfw4tResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfat44agfw4tResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfat44agfw4tResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dfat44agfw4tResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public dfat44agfw4tResult As strucCustProfile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfat44agfw4tResult As strucCustProfile)
            MyBase.New
            Me.dfat44agfw4tResult = dfat44agfw4tResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfsa4tt5gasretgfadst34Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfsa4tt5gasretgfadst34", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfsa4tt5gasretgfadst34RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfsa4tt5gasretgfadst34RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dfsa4tt5gasretgfadst34RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public dfwetr43444frete As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfwetr43444frete As ULong)
            MyBase.New
            Me.dfwetr43444frete = dfwetr43444frete
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dfsa4tt5gasretgfadst34Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dfsa4tt5gasretgfadst34Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dfsa4tt5gasretgfadst34ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dfsa4tt5gasretgfadst34ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dfsa4tt5gasretgfadst34ResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public dfsa4tt5gasretgfadst34Result As strucSelvavioStateOnly
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfsa4tt5gasretgfadst34Result As strucSelvavioStateOnly)
            MyBase.New
            Me.dfsa4tt5gasretgfadst34Result = dfsa4tt5gasretgfadst34Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dsat643qyfdsataqRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dsat643qyfdsataq", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dsat643qyfdsataqRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dsat643qyfdsataqRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dsat643qyfdsataqRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public dfa45wfgtq34 As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfa45wfgtq34 As ULong)
            MyBase.New
            Me.dfa45wfgtq34 = dfa45wfgtq34
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class dsat643qyfdsataqResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="dsat643qyfdsataqResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As dsat643qyfdsataqResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As dsat643qyfdsataqResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class dsat643qyfdsataqResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public dsat643qyfdsataqResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dsat643qyfdsataqResult As String)
            MyBase.New
            Me.dsat643qyfdsataqResult = dsat643qyfdsataqResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class f0023Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="f0023", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As f0023RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As f0023RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class f0023RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public k01 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public k03 As ULong
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public k05 As UShort
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal k01 As String, ByVal k03 As ULong, ByVal k05 As UShort)
            MyBase.New
            Me.k01 = k01
            Me.k03 = k03
            Me.k05 = k05
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class f0023Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="f0023Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As f0023ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As f0023ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class f0023ResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public f0023Result As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal f0023Result As String)
            MyBase.New
            Me.f0023Result = f0023Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class f0982Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="f0982", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As f0982RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As f0982RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class f0982RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public t0a As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public t0i As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ttt As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal t0a As String, ByVal t0i As String, ByVal ttt As String)
            MyBase.New
            Me.t0a = t0a
            Me.t0i = t0i
            Me.ttt = ttt
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class f0982Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="f0982Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As f0982ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As f0982ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class f0982ResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public f0982Result As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal f0982Result As String)
            MyBase.New
            Me.f0982Result = f0982Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fasd453wrtfadsgqewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fasd453wrtfadsgqew", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fasd453wrtfadsgqewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fasd453wrtfadsgqewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fasd453wrtfadsgqewRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public dfa43tgsfdty4ewrwq As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfa43tgsfdty4ewrwq As ULong)
            MyBase.New
            Me.dfa43tgsfdty4ewrwq = dfa43tgsfdty4ewrwq
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fasd453wrtfadsgqewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fasd453wrtfadsgqewResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fasd453wrtfadsgqewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fasd453wrtfadsgqewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fasd453wrtfadsgqewResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fasd453wrtfadsgqewResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fasd453wrtfadsgqewResult As String)
            MyBase.New
            Me.fasd453wrtfadsgqewResult = fasd453wrtfadsgqewResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdaer34rdfsgtwa3Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdaer34rdfsgtwa3", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdaer34rdfsgtwa3RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdaer34rdfsgtwa3RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdaer34rdfsgtwa3RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public dfa4rawerfwa As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fda4eqa34we4fa As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public dfa4faesfdsa As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public datt43443 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public da333dt4t As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public dfsa444f3qfq As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public ta1 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public ta2 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public tci As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public ts As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public tp As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public tcn As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public pop As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfa4rawerfwa As String, ByVal fda4eqa34we4fa As String, ByVal dfa4faesfdsa As String, ByVal datt43443 As String, ByVal da333dt4t As String, ByVal dfsa444f3qfq As String, ByVal ta1 As String, ByVal ta2 As String, ByVal tci As String, ByVal ts As String, ByVal tp As String, ByVal tcn As String, ByVal pop As String)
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
            Me.pop = pop
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdaer34rdfsgtwa3Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdaer34rdfsgtwa3Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdaer34rdfsgtwa3ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdaer34rdfsgtwa3ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdaer34rdfsgtwa3ResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdaer34rdfsgtwa3Result As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdaer34rdfsgtwa3Result As String)
            MyBase.New
            Me.fdaer34rdfsgtwa3Result = fdaer34rdfsgtwa3Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdas3fsadfasdRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdas3fsadfasd", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdas3fsadfasdRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdas3fsadfasdRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdas3fsadfasdRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fda43wt5qawfdaf As strucSelvavioColorHash
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fda4tdfsada As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fda43wt5qawfdaf As strucSelvavioColorHash, ByVal fda4tdfsada As String)
            MyBase.New
            Me.fda43wt5qawfdaf = fda43wt5qawfdaf
            Me.fda4tdfsada = fda4tdfsada
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdas3fsadfasdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdas3fsadfasdResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdas3fsadfasdResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdas3fsadfasdResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdas3fsadfasdResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public fdas3fsadfasdResult As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fda43wt5qawfdaf As strucSelvavioColorHash
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdas3fsadfasdResult As Boolean, ByVal fda43wt5qawfdaf As strucSelvavioColorHash)
            MyBase.New
            Me.fdas3fsadfasdResult = fdas3fsadfasdResult
            Me.fda43wt5qawfdaf = fda43wt5qawfdaf
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdas4tt5rsadfsaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdas4tt5rsadfsa", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdas4tt5rsadfsaRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdas4tt5rsadfsaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdas4tt5rsadfsaRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public dfsaqa4fds As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dfsaqa4fds As ULong)
            MyBase.New
            Me.dfsaqa4fds = dfsaqa4fds
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdas4tt5rsadfsaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdas4tt5rsadfsaResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdas4tt5rsadfsaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdas4tt5rsadfsaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdas4tt5rsadfsaResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdas4tt5rsadfsaResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdas4tt5rsadfsaResult As String)
            MyBase.New
            Me.fdas4tt5rsadfsaResult = fdas4tt5rsadfsaResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdase4afdsewf344344Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdase4afdsewf344344", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdase4afdsewf344344RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdase4afdsewf344344RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdase4afdsewf344344RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fda4tdfsaasfas As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fdas45tfdqa3r As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fda4tdfsaasfas As String, ByVal fdas45tfdqa3r As String)
            MyBase.New
            Me.fda4tdfsaasfas = fda4tdfsaasfas
            Me.fdas45tfdqa3r = fdas45tfdqa3r
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdase4afdsewf344344Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdase4afdsewf344344Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdase4afdsewf344344ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdase4afdsewf344344ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdase4afdsewf344344ResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdase4afdsewf344344Result As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdase4afdsewf344344Result As String)
            MyBase.New
            Me.fdase4afdsewf344344Result = fdase4afdsewf344344Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdase4wtf34dasfssfdat43Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdase4wtf34dasfssfdat43", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdase4wtf34dasfssfdat43RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdase4wtf34dasfssfdat43RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdase4wtf34dasfssfdat43RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public fdae4fds4r As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdae4fds4r As ULong)
            MyBase.New
            Me.fdae4fds4r = fdae4fds4r
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdase4wtf34dasfssfdat43Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdase4wtf34dasfssfdat43Response", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdase4wtf34dasfssfdat43ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdase4wtf34dasfssfdat43ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdase4wtf34dasfssfdat43ResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdase4wtf34dasfssfdat43Result As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdase4wtf34dasfssfdat43Result As String)
            MyBase.New
            Me.fdase4wtf34dasfssfdat43Result = fdase4wtf34dasfssfdat43Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdast46tfdsaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdast46tfdsa", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdast46tfdsaRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdast46tfdsaRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdast46tfdsaRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public fdast4wtr43fdsf As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdast4wtr43fdsf As ULong)
            MyBase.New
            Me.fdast4wtr43fdsf = fdast4wtr43fdsf
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdast46tfdsaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdast46tfdsaResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdast46tfdsaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdast46tfdsaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdast46tfdsaResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdast46tfdsaResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdast46tfdsaResult As String)
            MyBase.New
            Me.fdast46tfdsaResult = fdast46tfdsaResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdasts4etgsdgRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdasts4etgsdg", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdasts4etgsdgRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdasts4etgsdgRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdasts4etgsdgRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public fdsatr645fsda As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdsatr645fsda As ULong)
            MyBase.New
            Me.fdsatr645fsda = fdsatr645fsda
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdasts4etgsdgResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdasts4etgsdgResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdasts4etgsdgResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdasts4etgsdgResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdasts4etgsdgResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdasts4etgsdgResult As strucSelvavioColorHash
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdasts4etgsdgResult As strucSelvavioColorHash)
            MyBase.New
            Me.fdasts4etgsdgResult = fdasts4etgsdgResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdaw4t5fsdasdRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdaw4t5fsdasd", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdaw4t5fsdasdRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdaw4t5fsdasdRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdaw4t5fsdasdRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public fdase4wtrfsdawa As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdase4wtrfsdawa As ULong)
            MyBase.New
            Me.fdase4wtrfsdawa = fdase4wtrfsdawa
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdaw4t5fsdasdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdaw4t5fsdasdResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdaw4t5fsdasdResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdaw4t5fsdasdResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdaw4t5fsdasdResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdaw4t5fsdasdResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdaw4t5fsdasdResult As String)
            MyBase.New
            Me.fdaw4t5fsdasdResult = fdaw4t5fsdasdResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdsaq435wfdsgewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdsaq435wfdsgew", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdsaq435wfdsgewRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdsaq435wfdsgewRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdsaq435wfdsgewRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public fdwe4t3tgf As ULong
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fsda46t4twdsatrf As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdwe4t3tgf As ULong, ByVal fsda46t4twdsatrf As String)
            MyBase.New
            Me.fdwe4t3tgf = fdwe4t3tgf
            Me.fsda46t4twdsatrf = fsda46t4twdsatrf
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdsaq435wfdsgewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdsaq435wfdsgewResponse", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdsaq435wfdsgewResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdsaq435wfdsgewResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdsaq435wfdsgewResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public fdsaq435wfdsgewResult As strucSelvavioStageInfo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdsaq435wfdsgewResult As strucSelvavioStageInfo)
            MyBase.New
            Me.fdsaq435wfdsgewResult = fdsaq435wfdsgewResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class fdsfw4646tewr435Request
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="fdsfw4646tewr435", [Namespace]:="http://service.example/", Order:=0)>  _
        Public Body As fdsfw4646tewr435RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As fdsfw4646tewr435RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://service.example/")>  _
    Partial Public Class fdsfw4646tewr435RequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public fdase44edst4 As ULong
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal fdase44edst4 As ULong)
            MyBase.New
            Me.fdase44edst4 = fdase44edst4
        End Sub
    End Class
    
End Namespace
