Option Strict On
Option Explicit On


Namespace SelvavioWebService
    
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
    
End Namespace
