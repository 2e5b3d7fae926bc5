' Wraps a SOAP service contract, Service1Soap, in a WCF client built on ClientBase, which creates
' the channel that carries every call. Each operation has two members. One takes a whole request
' object and passes it straight to the channel. The other builds that request from plain
' arguments, sends it through the Service1Soap interface, and returns the result field (and any
' ByRef values) from the response body. The constructor chosen decides endpoint, binding and
' address. The channel is created on first use. No member catches exceptions, so service faults
' and communication errors reach the caller.
Option Strict On
Option Explicit On


Namespace SelvavioWebService
    
    ''' <summary>
    ''' DebuggerStepThrough makes Step Into skip the bodies of this class, so inspect arguments in
    ''' the caller. The class inherits ClientBase and also implements Service1Soap itself. That is
    ''' what allows each convenience overload to cast Me to the interface and reach the member that
    ''' implements the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class Service1SoapClient
        Inherits System.ServiceModel.ClientBase(Of MelsaVio.SelvavioWebService.Service1Soap)
        Implements MelsaVio.SelvavioWebService.Service1Soap
        
        ''' <summary>
        ''' Uses the single client endpoint that the application configuration declares for the
        ''' Service1Soap contract. ClientBase throws InvalidOperationException when there is no such
        ''' endpoint, or when there are several and none is picked. In that case one of the named
        ''' constructors is needed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured client endpoint whose name equals endpointConfigurationName;
        ''' binding and address both come from that entry. A name that matches no entry fails here,
        ''' before any request is sent.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration entry but replaces its address with
        ''' remoteAddress, which ClientBase turns into an EndpointAddress. A string that is not an
        ''' absolute URI is rejected at construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that the caller builds the EndpointAddress. That
        ''' object can carry an identity or headers that a bare URI string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration. Binding and address both come from code, so the binding's
        ''' message version and security must match what the service expects, or the first call
        ''' fails.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced keeps this message-form overload out of ordinary IntelliSense
        ''' lists, but it stays public and callable. Both members share the name HelloWorld, so
        ''' overload resolution picks this one only for a HelloWorldRequest argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function HelloWorld(ByVal request As MelsaVio.SelvavioWebService.HelloWorldRequest) As MelsaVio.SelvavioWebService.HelloWorldResponse Implements MelsaVio.SelvavioWebService.Service1Soap.HelloWorld
            ' Channel is the proxy ClientBase creates on first access and reuses for later calls.
            ' If it faults, later calls on this instance throw until a new client is built.
            Return MyBase.Channel.HelloWorld(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, builds the request itself and returns only the result string, so the
        ''' caller never handles the message types.
        ''' </summary>
        Public Function HelloWorld() As String
            Dim inValue As MelsaVio.SelvavioWebService.HelloWorldRequest = New MelsaVio.SelvavioWebService.HelloWorldRequest()
            ' A body is attached even though there is nothing to copy into it. This gives the
            ' request the same request-plus-body shape that every wrapper in the class sends.
            inValue.Body = New MelsaVio.SelvavioWebService.HelloWorldRequestBody()
            ' The call goes through the Service1Soap interface rather than by name on the class.
            ' Several message-form methods carry a SelvavioWebService_Service1Soap_ prefix and
            ' cannot be reached by the operation name alone. Routing every overload this way means
            ' both entry points send the same request through the same code.
            Dim retVal As MelsaVio.SelvavioWebService.HelloWorldResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).HelloWorld(inValue)
            ' Only HelloWorldResult is read and the rest of the response is dropped. Body is read
            ' without a Nothing check, so the response must carry a body.
            Return retVal.Body.HelloWorldResult
        End Function
        
        ''' <summary>
        ''' This prefixed member implements Service1Soap.fewrds6435er. Code holding the class type
        ''' reaches it only by the prefixed name. Code holding a Service1Soap reference calls it as
        ''' fewrds6435er. Both paths end in the same channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fewrds6435er(ByVal request As MelsaVio.SelvavioWebService.fewrds6435erRequest) As MelsaVio.SelvavioWebService.fewrds6435erResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fewrds6435er
            Return MyBase.Channel.fewrds6435er(request)
        End Function
        
        ''' <summary>
        ''' Puts the single string th543fged into a new request body, sends it, and returns the
        ''' strucSelvavioStartLoad from the response. The argument is not checked here, so Nothing
        ''' or an empty string is sent as given.
        ''' </summary>
        Public Function fewrds6435er(ByVal th543fged As String) As MelsaVio.SelvavioWebService.strucSelvavioStartLoad
            Dim inValue As MelsaVio.SelvavioWebService.fewrds6435erRequest = New MelsaVio.SelvavioWebService.fewrds6435erRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fewrds6435erRequestBody()
            inValue.Body.th543fged = th543fged
            Dim retVal As MelsaVio.SelvavioWebService.fewrds6435erResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fewrds6435er(inValue)
            Return retVal.Body.fewrds6435erResult
        End Function
        
        ''' <summary>
        ''' Implements Service1Soap.fdsfw4646tewr435 under the prefixed name. On this class, the
        ''' plain name belongs only to the ULong overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fdsfw4646tewr435(ByVal request As MelsaVio.SelvavioWebService.fdsfw4646tewr435Request) As MelsaVio.SelvavioWebService.fdsfw4646tewr435Response Implements MelsaVio.SelvavioWebService.Service1Soap.fdsfw4646tewr435
            Return MyBase.Channel.fdsfw4646tewr435(request)
        End Function
        
        ''' <summary>
        ''' Sends one ULong and returns the strucSelvavioHeartBeat from the response. ULong covers 0
        ''' through 18,446,744,073,709,551,615. A caller holding a Long must convert explicitly
        ''' under Option Strict, and CULng(-1L) throws OverflowException before any request is
        ''' built.
        ''' </summary>
        Public Function fdsfw4646tewr435(ByVal fdase44edst4 As ULong) As MelsaVio.SelvavioWebService.strucSelvavioHeartBeat
            Dim inValue As MelsaVio.SelvavioWebService.fdsfw4646tewr435Request = New MelsaVio.SelvavioWebService.fdsfw4646tewr435Request()
            inValue.Body = New MelsaVio.SelvavioWebService.fdsfw4646tewr435RequestBody()
            inValue.Body.fdase44edst4 = fdase44edst4
            Dim retVal As MelsaVio.SelvavioWebService.fdsfw4646tewr435Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdsfw4646tewr435(inValue)
            Return retVal.Body.fdsfw4646tewr435Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_dfsa4tt5gasretgfadst34(ByVal request As MelsaVio.SelvavioWebService.dfsa4tt5gasretgfadst34Request) As MelsaVio.SelvavioWebService.dfsa4tt5gasretgfadst34Response Implements MelsaVio.SelvavioWebService.Service1Soap.dfsa4tt5gasretgfadst34
            Return MyBase.Channel.dfsa4tt5gasretgfadst34(request)
        End Function
        
        ''' <summary>
        ''' Follows the same one-ULong pattern but returns a strucSelvavioStateOnly. The argument is
        ''' stored in dfwetr43444frete; the body type, not this method, decides how that field is
        ''' written into the message.
        ''' </summary>
        Public Function dfsa4tt5gasretgfadst34(ByVal dfwetr43444frete As ULong) As MelsaVio.SelvavioWebService.strucSelvavioStateOnly
            Dim inValue As MelsaVio.SelvavioWebService.dfsa4tt5gasretgfadst34Request = New MelsaVio.SelvavioWebService.dfsa4tt5gasretgfadst34Request()
            inValue.Body = New MelsaVio.SelvavioWebService.dfsa4tt5gasretgfadst34RequestBody()
            inValue.Body.dfwetr43444frete = dfwetr43444frete
            Dim retVal As MelsaVio.SelvavioWebService.dfsa4tt5gasretgfadst34Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).dfsa4tt5gasretgfadst34(inValue)
            Return retVal.Body.dfsa4tt5gasretgfadst34Result
        End Function
        
        ''' <summary>
        ''' Unlike the prefixed members, this message-form method keeps the plain name
        ''' fdsaq435wfdsgew, so the class has two overloads with that name. A fdsaq435wfdsgewRequest
        ''' argument selects this one, and a ULong plus a String selects the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function fdsaq435wfdsgew(ByVal request As MelsaVio.SelvavioWebService.fdsaq435wfdsgewRequest) As MelsaVio.SelvavioWebService.fdsaq435wfdsgewResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fdsaq435wfdsgew
            Return MyBase.Channel.fdsaq435wfdsgew(request)
        End Function
        
        ''' <summary>
        ''' Takes a ULong and a String and returns a strucSelvavioStageInfo. Both values go into one
        ''' request body, so they travel in a single message.
        ''' </summary>
        Public Function fdsaq435wfdsgew(ByVal fdwe4t3tgf As ULong, ByVal fsda46t4twdsatrf As String) As MelsaVio.SelvavioWebService.strucSelvavioStageInfo
            Dim inValue As MelsaVio.SelvavioWebService.fdsaq435wfdsgewRequest = New MelsaVio.SelvavioWebService.fdsaq435wfdsgewRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fdsaq435wfdsgewRequestBody()
            ' The order of these two assignments has no effect. The body is complete only after
            ' both have run, and only then is it sent.
            inValue.Body.fdwe4t3tgf = fdwe4t3tgf
            inValue.Body.fsda46t4twdsatrf = fsda46t4twdsatrf
            Dim retVal As MelsaVio.SelvavioWebService.fdsaq435wfdsgewResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdsaq435wfdsgew(inValue)
            Return retVal.Body.fdsaq435wfdsgewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fdasts4etgsdg(ByVal request As MelsaVio.SelvavioWebService.fdasts4etgsdgRequest) As MelsaVio.SelvavioWebService.fdasts4etgsdgResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fdasts4etgsdg
            Return MyBase.Channel.fdasts4etgsdg(request)
        End Function
        
        ''' <summary>
        ''' Returns a strucSelvavioColorHash for one ULong. fdas3fsadfasd takes that same type
        ''' ByRef, so a value obtained here fits that parameter directly.
        ''' </summary>
        Public Function fdasts4etgsdg(ByVal fdsatr645fsda As ULong) As MelsaVio.SelvavioWebService.strucSelvavioColorHash
            Dim inValue As MelsaVio.SelvavioWebService.fdasts4etgsdgRequest = New MelsaVio.SelvavioWebService.fdasts4etgsdgRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fdasts4etgsdgRequestBody()
            inValue.Body.fdsatr645fsda = fdsatr645fsda
            Dim retVal As MelsaVio.SelvavioWebService.fdasts4etgsdgResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdasts4etgsdg(inValue)
            ' The result field is returned as is; nothing in this method checks or alters it.
            Return retVal.Body.fdasts4etgsdgResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fdas4tt5rsadfsa(ByVal request As MelsaVio.SelvavioWebService.fdas4tt5rsadfsaRequest) As MelsaVio.SelvavioWebService.fdas4tt5rsadfsaResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fdas4tt5rsadfsa
            Return MyBase.Channel.fdas4tt5rsadfsa(request)
        End Function
        
        ''' <summary>
        ''' This is the first of six consecutive wrappers with the same shape: one ULong in, one
        ''' String out. They differ only in operation, message and field names, so a change to the
        ''' pattern has to be made in all six.
        ''' </summary>
        Public Function fdas4tt5rsadfsa(ByVal dfsaqa4fds As ULong) As String
            Dim inValue As MelsaVio.SelvavioWebService.fdas4tt5rsadfsaRequest = New MelsaVio.SelvavioWebService.fdas4tt5rsadfsaRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fdas4tt5rsadfsaRequestBody()
            inValue.Body.dfsaqa4fds = dfsaqa4fds
            Dim retVal As MelsaVio.SelvavioWebService.fdas4tt5rsadfsaResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdas4tt5rsadfsa(inValue)
            ' The String is returned exactly as the response body holds it, with no trimming and
            ' no Nothing check.
            Return retVal.Body.fdas4tt5rsadfsaResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fdaw4t5fsdasd(ByVal request As MelsaVio.SelvavioWebService.fdaw4t5fsdasdRequest) As MelsaVio.SelvavioWebService.fdaw4t5fsdasdResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fdaw4t5fsdasd
            Return MyBase.Channel.fdaw4t5fsdasd(request)
        End Function
        
        ''' <summary>
        ''' This is the second ULong-to-String wrapper. The argument goes into fdase4wtrfsdawa and
        ''' the result comes from fdaw4t5fsdasdResult.
        ''' </summary>
        Public Function fdaw4t5fsdasd(ByVal fdase4wtrfsdawa As ULong) As String
            Dim inValue As MelsaVio.SelvavioWebService.fdaw4t5fsdasdRequest = New MelsaVio.SelvavioWebService.fdaw4t5fsdasdRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fdaw4t5fsdasdRequestBody()
            inValue.Body.fdase4wtrfsdawa = fdase4wtrfsdawa
            Dim retVal As MelsaVio.SelvavioWebService.fdaw4t5fsdasdResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdaw4t5fsdasd(inValue)
            Return retVal.Body.fdaw4t5fsdasdResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fdase4wtf34dasfssfdat43(ByVal request As MelsaVio.SelvavioWebService.fdase4wtf34dasfssfdat43Request) As MelsaVio.SelvavioWebService.fdase4wtf34dasfssfdat43Response Implements MelsaVio.SelvavioWebService.Service1Soap.fdase4wtf34dasfssfdat43
            Return MyBase.Channel.fdase4wtf34dasfssfdat43(request)
        End Function
        
        ''' <summary>
        ''' This is the third ULong-to-String wrapper. Its request body field is fdae4fds4r.
        ''' </summary>
        Public Function fdase4wtf34dasfssfdat43(ByVal fdae4fds4r As ULong) As String
            Dim inValue As MelsaVio.SelvavioWebService.fdase4wtf34dasfssfdat43Request = New MelsaVio.SelvavioWebService.fdase4wtf34dasfssfdat43Request()
            inValue.Body = New MelsaVio.SelvavioWebService.fdase4wtf34dasfssfdat43RequestBody()
            inValue.Body.fdae4fds4r = fdae4fds4r
            Dim retVal As MelsaVio.SelvavioWebService.fdase4wtf34dasfssfdat43Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdase4wtf34dasfssfdat43(inValue)
            Return retVal.Body.fdase4wtf34dasfssfdat43Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fasd453wrtfadsgqew(ByVal request As MelsaVio.SelvavioWebService.fasd453wrtfadsgqewRequest) As MelsaVio.SelvavioWebService.fasd453wrtfadsgqewResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fasd453wrtfadsgqew
            Return MyBase.Channel.fasd453wrtfadsgqew(request)
        End Function
        
        ''' <summary>
        ''' This is the fourth ULong-to-String wrapper. Its request body field is
        ''' dfa43tgsfdty4ewrwq.
        ''' </summary>
        Public Function fasd453wrtfadsgqew(ByVal dfa43tgsfdty4ewrwq As ULong) As String
            Dim inValue As MelsaVio.SelvavioWebService.fasd453wrtfadsgqewRequest = New MelsaVio.SelvavioWebService.fasd453wrtfadsgqewRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fasd453wrtfadsgqewRequestBody()
            inValue.Body.dfa43tgsfdty4ewrwq = dfa43tgsfdty4ewrwq
            Dim retVal As MelsaVio.SelvavioWebService.fasd453wrtfadsgqewResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fasd453wrtfadsgqew(inValue)
            Return retVal.Body.fasd453wrtfadsgqewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_dsat643qyfdsataq(ByVal request As MelsaVio.SelvavioWebService.dsat643qyfdsataqRequest) As MelsaVio.SelvavioWebService.dsat643qyfdsataqResponse Implements MelsaVio.SelvavioWebService.Service1Soap.dsat643qyfdsataq
            Return MyBase.Channel.dsat643qyfdsataq(request)
        End Function
        
        ''' <summary>
        ''' This is the fifth ULong-to-String wrapper. Its request body field is dfa45wfgtq34.
        ''' </summary>
        Public Function dsat643qyfdsataq(ByVal dfa45wfgtq34 As ULong) As String
            Dim inValue As MelsaVio.SelvavioWebService.dsat643qyfdsataqRequest = New MelsaVio.SelvavioWebService.dsat643qyfdsataqRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.dsat643qyfdsataqRequestBody()
            inValue.Body.dfa45wfgtq34 = dfa45wfgtq34
            Dim retVal As MelsaVio.SelvavioWebService.dsat643qyfdsataqResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).dsat643qyfdsataq(inValue)
            Return retVal.Body.dsat643qyfdsataqResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_fdast46tfdsa(ByVal request As MelsaVio.SelvavioWebService.fdast46tfdsaRequest) As MelsaVio.SelvavioWebService.fdast46tfdsaResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fdast46tfdsa
            Return MyBase.Channel.fdast46tfdsa(request)
        End Function
        
        ''' <summary>
        ''' This is the last of the six ULong-to-String wrappers. Its request body field is
        ''' fdast4wtr43fdsf.
        ''' </summary>
        Public Function fdast46tfdsa(ByVal fdast4wtr43fdsf As ULong) As String
            Dim inValue As MelsaVio.SelvavioWebService.fdast46tfdsaRequest = New MelsaVio.SelvavioWebService.fdast46tfdsaRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fdast46tfdsaRequestBody()
            inValue.Body.fdast4wtr43fdsf = fdast4wtr43fdsf
            Dim retVal As MelsaVio.SelvavioWebService.fdast46tfdsaResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdast46tfdsa(inValue)
            Return retVal.Body.fdast46tfdsaResult
        End Function
        
        ''' <summary>
        ''' This member keeps the plain name, so it overloads the wrapper below. Its response
        ''' carries fda43wt5qawfdaf back as well as the Boolean result, and the wrapper reads both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function fdas3fsadfasd(ByVal request As MelsaVio.SelvavioWebService.fdas3fsadfasdRequest) As MelsaVio.SelvavioWebService.fdas3fsadfasdResponse Implements MelsaVio.SelvavioWebService.Service1Soap.fdas3fsadfasd
            Return MyBase.Channel.fdas3fsadfasd(request)
        End Function
        
        ''' <summary>
        ''' Sends the caller's strucSelvavioColorHash together with the string fda4tdfsada and
        ''' returns a Boolean. fda43wt5qawfdaf is ByRef: when the call returns, the value in that
        ''' response field replaces the caller's variable.
        ''' </summary>
        Public Function fdas3fsadfasd(ByRef fda43wt5qawfdaf As strucSelvavioColorHash, ByVal fda4tdfsada As String) As Boolean
            Dim inValue As MelsaVio.SelvavioWebService.fdas3fsadfasdRequest = New MelsaVio.SelvavioWebService.fdas3fsadfasdRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.fdas3fsadfasdRequestBody()
            inValue.Body.fda43wt5qawfdaf = fda43wt5qawfdaf
            inValue.Body.fda4tdfsada = fda4tdfsada
            Dim retVal As MelsaVio.SelvavioWebService.fdas3fsadfasdResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdas3fsadfasd(inValue)
            ' This write-back runs only after the channel call returns. If the call throws, the
            ' caller's variable keeps its earlier value. When it runs, it replaces the whole value
            ' with the response's value rather than merging fields.
            fda43wt5qawfdaf = retVal.Body.fda43wt5qawfdaf
            Return retVal.Body.fdas3fsadfasdResult
        End Function
        
        ''' <summary>
        ''' This message-form member keeps the plain name, so it and the two-string wrapper below
        ''' are told apart only by argument types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function fdase4afdsewf344344(ByVal request As MelsaVio.SelvavioWebService.fdase4afdsewf344344Request) As MelsaVio.SelvavioWebService.fdase4afdsewf344344Response Implements MelsaVio.SelvavioWebService.Service1Soap.fdase4afdsewf344344
            Return MyBase.Channel.fdase4afdsewf344344(request)
        End Function
        
        ''' <summary>
        ''' Two strings in, one string out. Each argument goes into its own body field of the same
        ''' name.
        ''' </summary>
        Public Function fdase4afdsewf344344(ByVal fda4tdfsaasfas As String, ByVal fdas45tfdqa3r As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.fdase4afdsewf344344Request = New MelsaVio.SelvavioWebService.fdase4afdsewf344344Request()
            inValue.Body = New MelsaVio.SelvavioWebService.fdase4afdsewf344344RequestBody()
            inValue.Body.fda4tdfsaasfas = fda4tdfsaasfas
            inValue.Body.fdas45tfdqa3r = fdas45tfdqa3r
            Dim retVal As MelsaVio.SelvavioWebService.fdase4afdsewf344344Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdase4afdsewf344344(inValue)
            Return retVal.Body.fdase4afdsewf344344Result
        End Function
        
        ''' <summary>
        ''' This message-form member also keeps the plain name. Passing a prepared
        ''' fdaer34rdfsgtwa3Request here avoids the thirteen-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function fdaer34rdfsgtwa3(ByVal request As MelsaVio.SelvavioWebService.fdaer34rdfsgtwa3Request) As MelsaVio.SelvavioWebService.fdaer34rdfsgtwa3Response Implements MelsaVio.SelvavioWebService.Service1Soap.fdaer34rdfsgtwa3
            Return MyBase.Channel.fdaer34rdfsgtwa3(request)
        End Function
        
        ''' <summary>
        ''' Packs thirteen String arguments into one request body and returns a String. Every
        ''' argument is copied across unchecked, so Nothing and empty strings reach the service as
        ''' given. Because all thirteen are String, swapping two at a call site still compiles; only
        ''' the service's reply would reveal the mistake.
        ''' </summary>
        Public Function fdaer34rdfsgtwa3(ByVal dfa4rawerfwa As String, ByVal fda4eqa34we4fa As String, ByVal dfa4faesfdsa As String, ByVal datt43443 As String, ByVal da333dt4t As String, ByVal dfsa444f3qfq As String, ByVal ta1 As String, ByVal ta2 As String, ByVal tci As String, ByVal ts As String, ByVal tp As String, ByVal tcn As String, ByVal pop As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.fdaer34rdfsgtwa3Request = New MelsaVio.SelvavioWebService.fdaer34rdfsgtwa3Request()
            inValue.Body = New MelsaVio.SelvavioWebService.fdaer34rdfsgtwa3RequestBody()
            inValue.Body.dfa4rawerfwa = dfa4rawerfwa
            inValue.Body.fda4eqa34we4fa = fda4eqa34we4fa
            inValue.Body.dfa4faesfdsa = dfa4faesfdsa
            inValue.Body.datt43443 = datt43443
            inValue.Body.da333dt4t = da333dt4t
            inValue.Body.dfsa444f3qfq = dfsa444f3qfq
            inValue.Body.ta1 = ta1
            inValue.Body.ta2 = ta2
            inValue.Body.tci = tci
            inValue.Body.ts = ts
            inValue.Body.tp = tp
            inValue.Body.tcn = tcn
            inValue.Body.pop = pop
            Dim retVal As MelsaVio.SelvavioWebService.fdaer34rdfsgtwa3Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).fdaer34rdfsgtwa3(inValue)
            Return retVal.Body.fdaer34rdfsgtwa3Result
        End Function
        
        ''' <summary>
        ''' This message-form member keeps the plain name, alongside the thirteen-argument wrapper
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function hnjiudfsalkwi67789ijj(ByVal request As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjRequest) As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjResponse Implements MelsaVio.SelvavioWebService.Service1Soap.hnjiudfsalkwi67789ijj
            Return MyBase.Channel.hnjiudfsalkwi67789ijj(request)
        End Function
        
        ''' <summary>
        ''' The first twelve parameters match fdaer34rdfsgtwa3 in name and type; the last is a Short
        ''' named imode instead of the String pop. Each operation has its own body type, so the
        ''' shared names do not link the two messages.
        ''' </summary>
        Public Function hnjiudfsalkwi67789ijj(ByVal dfa4rawerfwa As String, ByVal fda4eqa34we4fa As String, ByVal dfa4faesfdsa As String, ByVal datt43443 As String, ByVal da333dt4t As String, ByVal dfsa444f3qfq As String, ByVal ta1 As String, ByVal ta2 As String, ByVal tci As String, ByVal ts As String, ByVal tp As String, ByVal tcn As String, ByVal imode As Short) As String
            Dim inValue As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjRequest = New MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjRequestBody()
            inValue.Body.dfa4rawerfwa = dfa4rawerfwa
            inValue.Body.fda4eqa34we4fa = fda4eqa34we4fa
            inValue.Body.dfa4faesfdsa = dfa4faesfdsa
            inValue.Body.datt43443 = datt43443
            inValue.Body.da333dt4t = da333dt4t
            inValue.Body.dfsa444f3qfq = dfsa444f3qfq
            inValue.Body.ta1 = ta1
            inValue.Body.ta2 = ta2
            inValue.Body.tci = tci
            inValue.Body.ts = ts
            inValue.Body.tp = tp
            inValue.Body.tcn = tcn
            ' imode ranges from -32,768 to 32,767. An Integer argument must be narrowed explicitly
            ' under Option Strict, and CShort(40000) throws OverflowException before the send.
            inValue.Body.imode = imode
            Dim retVal As MelsaVio.SelvavioWebService.hnjiudfsalkwi67789ijjResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).hnjiudfsalkwi67789ijj(inValue)
            Return retVal.Body.hnjiudfsalkwi67789ijjResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function jihiuyw8787fdsaie(ByVal request As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieRequest) As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieResponse Implements MelsaVio.SelvavioWebService.Service1Soap.jihiuyw8787fdsaie
            Return MyBase.Channel.jihiuyw8787fdsaie(request)
        End Function
        
        ''' <summary>
        ''' Here fda4eqa34we4fa is a Short, while the two thirteen-argument wrappers use that name
        ''' for a String. Each body type defines its own field, so the name alone does not fix the
        ''' type. The result is an Integer.
        ''' </summary>
        Public Function jihiuyw8787fdsaie(ByVal dfa4rawerfwa As String, ByVal fda4eqa34we4fa As Short) As Integer
            Dim inValue As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieRequest = New MelsaVio.SelvavioWebService.jihiuyw8787fdsaieRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.jihiuyw8787fdsaieRequestBody()
            inValue.Body.dfa4rawerfwa = dfa4rawerfwa
            inValue.Body.fda4eqa34we4fa = fda4eqa34we4fa
            Dim retVal As MelsaVio.SelvavioWebService.jihiuyw8787fdsaieResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).jihiuyw8787fdsaie(inValue)
            Return retVal.Body.jihiuyw8787fdsaieResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function dfaserwtrafds(ByVal request As MelsaVio.SelvavioWebService.dfaserwtrafdsRequest) As MelsaVio.SelvavioWebService.dfaserwtrafdsResponse Implements MelsaVio.SelvavioWebService.Service1Soap.dfaserwtrafds
            Return MyBase.Channel.dfaserwtrafds(request)
        End Function
        
        ''' <summary>
        ''' Returns a ULong from two strings. A result above Long.MaxValue throws OverflowException
        ''' if converted to Long, so holding it as ULong keeps the full range.
        ''' </summary>
        Public Function dfaserwtrafds(ByVal fgsdr4ew5ewgtwe As String, ByVal fdafweawrfa As String) As ULong
            Dim inValue As MelsaVio.SelvavioWebService.dfaserwtrafdsRequest = New MelsaVio.SelvavioWebService.dfaserwtrafdsRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.dfaserwtrafdsRequestBody()
            inValue.Body.fgsdr4ew5ewgtwe = fgsdr4ew5ewgtwe
            inValue.Body.fdafweawrfa = fdafweawrfa
            Dim retVal As MelsaVio.SelvavioWebService.dfaserwtrafdsResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).dfaserwtrafds(inValue)
            Return retVal.Body.dfaserwtrafdsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function kjdfsaaehkfdjhau(ByVal request As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauRequest) As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauResponse Implements MelsaVio.SelvavioWebService.Service1Soap.kjdfsaaehkfdjhau
            Return MyBase.Channel.kjdfsaaehkfdjhau(request)
        End Function
        
        ''' <summary>
        ''' Two strings in, one string out. fda4tafds and fdaewtr534q3 fill the two body fields
        ''' unchanged.
        ''' </summary>
        Public Function kjdfsaaehkfdjhau(ByVal fda4tafds As String, ByVal fdaewtr534q3 As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauRequest = New MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauRequestBody()
            inValue.Body.fda4tafds = fda4tafds
            inValue.Body.fdaewtr534q3 = fdaewtr534q3
            Dim retVal As MelsaVio.SelvavioWebService.kjdfsaaehkfdjhauResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).kjdfsaaehkfdjhau(inValue)
            Return retVal.Body.kjdfsaaehkfdjhauResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function datre4q5435fdsaffe(ByVal request As MelsaVio.SelvavioWebService.datre4q5435fdsaffeRequest) As MelsaVio.SelvavioWebService.datre4q5435fdsaffeResponse Implements MelsaVio.SelvavioWebService.Service1Soap.datre4q5435fdsaffe
            Return MyBase.Channel.datre4q5435fdsaffe(request)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean from three strings. A False result raises no exception, so the caller
        ''' has to test the returned value.
        ''' </summary>
        Public Function datre4q5435fdsaffe(ByVal fdast4et34qwfaew As String, ByVal fdasr4afasdf As String, ByVal fda4tedfas As String) As Boolean
            Dim inValue As MelsaVio.SelvavioWebService.datre4q5435fdsaffeRequest = New MelsaVio.SelvavioWebService.datre4q5435fdsaffeRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.datre4q5435fdsaffeRequestBody()
            inValue.Body.fdast4et34qwfaew = fdast4et34qwfaew
            inValue.Body.fdasr4afasdf = fdasr4afasdf
            inValue.Body.fda4tedfas = fda4tedfas
            Dim retVal As MelsaVio.SelvavioWebService.datre4q5435fdsaffeResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).datre4q5435fdsaffe(inValue)
            Return retVal.Body.datre4q5435fdsaffeResult
        End Function
        
        ''' <summary>
        ''' This prefixed member implements Service1Soap.dfa4tgergfsdaacxcawe. It still returns a
        ''' response object even though the wrapper below discards it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SelvavioWebService_Service1Soap_dfa4tgergfsdaacxcawe(ByVal request As MelsaVio.SelvavioWebService.dfa4tgergfsdaacxcaweRequest) As MelsaVio.SelvavioWebService.dfa4tgergfsdaacxcaweResponse Implements MelsaVio.SelvavioWebService.Service1Soap.dfa4tgergfsdaacxcawe
            Return MyBase.Channel.dfa4tgergfsdaacxcawe(request)
        End Function
        
        ''' <summary>
        ''' This is the only Sub among the wrappers. It sends one string and gives the caller
        ''' nothing back, although the operation still has a response type.
        ''' </summary>
        Public Sub dfa4tgergfsdaacxcawe(ByVal fdasetwqarwrewarfw23qrsadfaf As String)
            Dim inValue As MelsaVio.SelvavioWebService.dfa4tgergfsdaacxcaweRequest = New MelsaVio.SelvavioWebService.dfa4tgergfsdaacxcaweRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.dfa4tgergfsdaacxcaweRequestBody()
            inValue.Body.fdasetwqarwrewarfw23qrsadfaf = fdasetwqarwrewarfw23qrsadfaf
            ' retVal is never read, but the call still waits for the reply, up to the binding's
            ' send timeout. A fault in that reply still surfaces here as an exception.
            Dim retVal As MelsaVio.SelvavioWebService.dfa4tgergfsdaacxcaweResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).dfa4tgergfsdaacxcawe(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function dfat44agfw4t(ByVal request As MelsaVio.SelvavioWebService.dfat44agfw4tRequest) As MelsaVio.SelvavioWebService.dfat44agfw4tResponse Implements MelsaVio.SelvavioWebService.Service1Soap.dfat44agfw4t
            Return MyBase.Channel.dfat44agfw4t(request)
        End Function
        
        ''' <summary>
        ''' Returns a strucCustProfile built by the service from two strings. The strings go into
        ''' fdaste4wqtrasdgafas and daf34treaq.
        ''' </summary>
        Public Function dfat44agfw4t(ByVal fdaste4wqtrasdgafas As String, ByVal daf34treaq As String) As strucCustProfile
            Dim inValue As MelsaVio.SelvavioWebService.dfat44agfw4tRequest = New MelsaVio.SelvavioWebService.dfat44agfw4tRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.dfat44agfw4tRequestBody()
            inValue.Body.fdaste4wqtrasdgafas = fdaste4wqtrasdgafas
            inValue.Body.daf34treaq = daf34treaq
            Dim retVal As MelsaVio.SelvavioWebService.dfat44agfw4tResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).dfat44agfw4t(inValue)
            Return retVal.Body.dfat44agfw4tResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function f0023(ByVal request As MelsaVio.SelvavioWebService.f0023Request) As MelsaVio.SelvavioWebService.f0023Response Implements MelsaVio.SelvavioWebService.Service1Soap.f0023
            Return MyBase.Channel.f0023(request)
        End Function
        
        ''' <summary>
        ''' Mixes three types in one body: String k01, ULong k03 and UShort k05. k05 accepts 0
        ''' through 65,535, so CUShort(70000) throws OverflowException before the request exists.
        ''' </summary>
        Public Function f0023(ByVal k01 As String, ByVal k03 As ULong, ByVal k05 As UShort) As String
            Dim inValue As MelsaVio.SelvavioWebService.f0023Request = New MelsaVio.SelvavioWebService.f0023Request()
            inValue.Body = New MelsaVio.SelvavioWebService.f0023RequestBody()
            inValue.Body.k01 = k01
            inValue.Body.k03 = k03
            inValue.Body.k05 = k05
            Dim retVal As MelsaVio.SelvavioWebService.f0023Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).f0023(inValue)
            Return retVal.Body.f0023Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function f0982(ByVal request As MelsaVio.SelvavioWebService.f0982Request) As MelsaVio.SelvavioWebService.f0982Response Implements MelsaVio.SelvavioWebService.Service1Soap.f0982
            Return MyBase.Channel.f0982(request)
        End Function
        
        ''' <summary>
        ''' Three strings in, one string out. t0a, t0i and ttt go into body fields of the same
        ''' names.
        ''' </summary>
        Public Function f0982(ByVal t0a As String, ByVal t0i As String, ByVal ttt As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.f0982Request = New MelsaVio.SelvavioWebService.f0982Request()
            inValue.Body = New MelsaVio.SelvavioWebService.f0982RequestBody()
            inValue.Body.t0a = t0a
            inValue.Body.t0i = t0i
            inValue.Body.ttt = ttt
            Dim retVal As MelsaVio.SelvavioWebService.f0982Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).f0982(inValue)
            Return retVal.Body.f0982Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function mp9968juhg8i6t(ByVal request As MelsaVio.SelvavioWebService.mp9968juhg8i6tRequest) As MelsaVio.SelvavioWebService.mp9968juhg8i6tResponse Implements MelsaVio.SelvavioWebService.Service1Soap.mp9968juhg8i6t
            Return MyBase.Channel.mp9968juhg8i6t(request)
        End Function
        
        ''' <summary>
        ''' Four positional String arguments, i001 through i004. Nothing stops a call site from
        ''' passing them in the wrong order.
        ''' </summary>
        Public Function mp9968juhg8i6t(ByVal i001 As String, ByVal i002 As String, ByVal i003 As String, ByVal i004 As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.mp9968juhg8i6tRequest = New MelsaVio.SelvavioWebService.mp9968juhg8i6tRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.mp9968juhg8i6tRequestBody()
            inValue.Body.i001 = i001
            inValue.Body.i002 = i002
            inValue.Body.i003 = i003
            inValue.Body.i004 = i004
            Dim retVal As MelsaVio.SelvavioWebService.mp9968juhg8i6tResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).mp9968juhg8i6t(inValue)
            Return retVal.Body.mp9968juhg8i6tResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function min9089790(ByVal request As MelsaVio.SelvavioWebService.min9089790Request) As MelsaVio.SelvavioWebService.min9089790Response Implements MelsaVio.SelvavioWebService.Service1Soap.min9089790
            Return MyBase.Channel.min9089790(request)
        End Function
        
        ''' <summary>
        ''' abc is input only. cde, def, ghi, jkl, mno and pqr are ByRef: they are sent with their
        ''' current values and then overwritten from the response. The Integer result comes from
        ''' min9089790Result.
        ''' </summary>
        Public Function min9089790(ByVal abc As String, ByRef cde As String, ByRef def As String, ByRef ghi As String, ByRef jkl As String, ByRef mno As String, ByRef pqr As String) As Integer
            Dim inValue As MelsaVio.SelvavioWebService.min9089790Request = New MelsaVio.SelvavioWebService.min9089790Request()
            inValue.Body = New MelsaVio.SelvavioWebService.min9089790RequestBody()
            inValue.Body.abc = abc
            ' The ByRef strings are sent as well, so whatever the caller's variables hold, Nothing
            ' included, goes into the request before any result comes back.
            inValue.Body.cde = cde
            inValue.Body.def = def
            inValue.Body.ghi = ghi
            inValue.Body.jkl = jkl
            inValue.Body.mno = mno
            inValue.Body.pqr = pqr
            Dim retVal As MelsaVio.SelvavioWebService.min9089790Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).min9089790(inValue)
            ' These six write-backs run only after the call returns; if the channel throws, none
            ' of the caller's variables change. Each one takes the response field of the same
            ' name, even if that field equals what was sent.
            cde = retVal.Body.cde
            def = retVal.Body.def
            ghi = retVal.Body.ghi
            jkl = retVal.Body.jkl
            mno = retVal.Body.mno
            pqr = retVal.Body.pqr
            Return retVal.Body.min9089790Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function max485d48(ByVal request As MelsaVio.SelvavioWebService.max485d48Request) As MelsaVio.SelvavioWebService.max485d48Response Implements MelsaVio.SelvavioWebService.Service1Soap.max485d48
            Return MyBase.Channel.max485d48(request)
        End Function
        
        ''' <summary>
        ''' Two strings in, Integer out. abc and cde also appear in other operations here, each time
        ''' as a field of that operation's own body type.
        ''' </summary>
        Public Function max485d48(ByVal abc As String, ByVal cde As String) As Integer
            Dim inValue As MelsaVio.SelvavioWebService.max485d48Request = New MelsaVio.SelvavioWebService.max485d48Request()
            inValue.Body = New MelsaVio.SelvavioWebService.max485d48RequestBody()
            inValue.Body.abc = abc
            inValue.Body.cde = cde
            Dim retVal As MelsaVio.SelvavioWebService.max485d48Response = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).max485d48(inValue)
            Return retVal.Body.max485d48Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function p0khdsaiPOP(ByVal request As MelsaVio.SelvavioWebService.p0khdsaiPOPRequest) As MelsaVio.SelvavioWebService.p0khdsaiPOPResponse Implements MelsaVio.SelvavioWebService.Service1Soap.p0khdsaiPOP
            Return MyBase.Channel.p0khdsaiPOP(request)
        End Function
        
        ''' <summary>
        ''' Returns a ULong from two strings, the second operation here with a ULong result besides
        ''' dfaserwtrafds.
        ''' </summary>
        Public Function p0khdsaiPOP(ByVal abc As String, ByVal cde As String) As ULong
            Dim inValue As MelsaVio.SelvavioWebService.p0khdsaiPOPRequest = New MelsaVio.SelvavioWebService.p0khdsaiPOPRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.p0khdsaiPOPRequestBody()
            inValue.Body.abc = abc
            inValue.Body.cde = cde
            Dim retVal As MelsaVio.SelvavioWebService.p0khdsaiPOPResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).p0khdsaiPOP(inValue)
            Return retVal.Body.p0khdsaiPOPResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function hkfdsaidsafjksa(ByVal request As MelsaVio.SelvavioWebService.hkfdsaidsafjksaRequest) As MelsaVio.SelvavioWebService.hkfdsaidsafjksaResponse Implements MelsaVio.SelvavioWebService.Service1Soap.hkfdsaidsafjksa
            Return MyBase.Channel.hkfdsaidsafjksa(request)
        End Function
        
        ''' <summary>
        ''' Three strings in, one string out. The fields are abc, bcd and cde.
        ''' </summary>
        Public Function hkfdsaidsafjksa(ByVal abc As String, ByVal bcd As String, ByVal cde As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.hkfdsaidsafjksaRequest = New MelsaVio.SelvavioWebService.hkfdsaidsafjksaRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.hkfdsaidsafjksaRequestBody()
            inValue.Body.abc = abc
            inValue.Body.bcd = bcd
            inValue.Body.cde = cde
            Dim retVal As MelsaVio.SelvavioWebService.hkfdsaidsafjksaResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).hkfdsaidsafjksa(inValue)
            Return retVal.Body.hkfdsaidsafjksaResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function inbhllihf43tgfewli(ByVal request As MelsaVio.SelvavioWebService.inbhllihf43tgfewliRequest) As MelsaVio.SelvavioWebService.inbhllihf43tgfewliResponse Implements MelsaVio.SelvavioWebService.Service1Soap.inbhllihf43tgfewli
            Return MyBase.Channel.inbhllihf43tgfewli(request)
        End Function
        
        ''' <summary>
        ''' Four strings in, one string out. opik978k89ew has exactly the same parameter names and
        ''' types, so the compiler cannot catch a call to the wrong one of the two.
        ''' </summary>
        Public Function inbhllihf43tgfewli(ByVal abc As String, ByVal bcd As String, ByVal cde As String, ByVal def As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.inbhllihf43tgfewliRequest = New MelsaVio.SelvavioWebService.inbhllihf43tgfewliRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.inbhllihf43tgfewliRequestBody()
            inValue.Body.abc = abc
            inValue.Body.bcd = bcd
            inValue.Body.cde = cde
            inValue.Body.def = def
            Dim retVal As MelsaVio.SelvavioWebService.inbhllihf43tgfewliResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).inbhllihf43tgfewli(inValue)
            Return retVal.Body.inbhllihf43tgfewliResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function opik978k89ew(ByVal request As MelsaVio.SelvavioWebService.opik978k89ewRequest) As MelsaVio.SelvavioWebService.opik978k89ewResponse Implements MelsaVio.SelvavioWebService.Service1Soap.opik978k89ew
            Return MyBase.Channel.opik978k89ew(request)
        End Function
        
        ''' <summary>
        ''' Same shape as inbhllihf43tgfewli, but a separate operation with its own request and
        ''' response types. Its result comes from opik978k89ewResult.
        ''' </summary>
        Public Function opik978k89ew(ByVal abc As String, ByVal bcd As String, ByVal cde As String, ByVal def As String) As String
            Dim inValue As MelsaVio.SelvavioWebService.opik978k89ewRequest = New MelsaVio.SelvavioWebService.opik978k89ewRequest()
            inValue.Body = New MelsaVio.SelvavioWebService.opik978k89ewRequestBody()
            inValue.Body.abc = abc
            inValue.Body.bcd = bcd
            inValue.Body.cde = cde
            inValue.Body.def = def
            Dim retVal As MelsaVio.SelvavioWebService.opik978k89ewResponse = CType(Me,MelsaVio.SelvavioWebService.Service1Soap).opik978k89ew(inValue)
            Return retVal.Body.opik978k89ewResult
        End Function
    End Class
    
End Namespace
