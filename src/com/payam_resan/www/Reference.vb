' Wraps a remote SOAP service so the rest of the program can call its message-sending, status,
' credit and message-listing operations as ordinary Visual Basic methods. Each operation appears
' three ways: a blocking method that calls Invoke and casts the returned object array, an Async
' overload pair that calls InvokeAsync with a cached callback, and a private completion handler
' that wraps the framework's InvokeCompletedEventArgs in a typed event args object and raises the
' matching event. The constructor takes the endpoint address from application settings. The
' shadowed Url and UseDefaultCredentials properties share one flag, which decides whether default
' credentials are switched off when the address changes. The typed event args classes at the end
' hold the raw result array and hand out values only after errors and cancellation have been
' checked.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.payam_resan.www
    
    ''' <summary>
    ''' Proxy deriving from SoapHttpClientProtocol, which does the HTTP transport and XML
    ''' serialization. The binding attribute ties every SoapDocumentMethod below to the named
    ''' binding and namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SmsV2Soap", [Namespace]:="http://www.sms-webservice.ir")>  _
    Public Class SmsV2
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached callback per operation. Each stays Nothing until the first async call of that
        ''' operation, and is then reused for every later call, so no delegate is allocated per
        ''' request.
        ''' </summary>
        Private SendMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMessageMultipleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMessagesStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GeCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllMessagesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Throw_errorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the credential setting counts as the caller's choice. False means the
        ''' constructor turned default credentials on only because the endpoint looked local, so the
        ''' Url setter may switch them back off. True means the current setting must be left alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Loads the endpoint from settings. It then sets the credential flag one of two ways,
        ''' depending on whether that address is localhost on a port of 1024 or above.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter, not MyBase.Url. The flag is still False here,
            ' so the setter's reset branch depends only on the old and new addresses.
            Me.Url = Global.BelneNix.My.MySettings.Default.WindowsApplication1_com_payam_resan_www_SmsV2
            ' Example: a setting pointing at localhost on port 8080 takes this branch. Default
            ' credentials are turned on and the flag is left False, so a later move to a remote
            ' address turns them back off.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Writes through the shadowed property, which sets the flag to True. The next line
                ' must come after it to put the flag back to False.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other address, including a Nothing setting, counts as an explicit choice.
                ' The Url setter then never resets credentials for this instance, because nothing
                ' else sets the flag back to False.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the address can also undo default credentials that
        ''' were enabled only because the old address was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Resets only when all three conditions hold: the current address is local, the
                ' flag is False, and the new address is not local. Example: moving from
                ' localhost:8080 to a remote host resets credentials to False, while moving from
                ' localhost:8080 to localhost:9000 keeps them. Because AndAlso short-circuits,
                ' value is parsed only when the first two conditions hold. If it is then not an
                ' absolute URI, the Uri constructor throws and the base Url stays unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property, not the shadowed one, so this automatic reset is
                    ' not recorded as the caller's explicit choice.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that the caller has chosen. Any assignment,
        ''' even of the current value, sets the flag and disables the automatic reset in the Url
        ''' setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Must follow the base write. From this point the Url setter's reset condition can
                ' never be true again for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' One completion event per operation, raised by the private On...OperationCompleted
        ''' handlers. Handlers run where the event-based async machinery posts the completion,
        ''' normally the synchronization context that was current when the Async method was called.
        ''' </summary>
        Public Event SendMessageCompleted As SendMessageCompletedEventHandler
        
        Public Event SendMessageMultipleCompleted As SendMessageMultipleCompletedEventHandler
        
        Public Event GetMessagesStatusCompleted As GetMessagesStatusCompletedEventHandler
        
        Public Event GetCreditCompleted As GetCreditCompletedEventHandler
        
        Public Event GeCreditCompleted As GeCreditCompletedEventHandler
        
        Public Event GetAllMessagesCompleted As GetAllMessagesCompletedEventHandler
        
        Public Event Throw_errorCompleted As Throw_errorCompletedEventHandler
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction and the request and response namespaces. With
        ''' Literal use and Wrapped style, the parameters become child elements of one request
        ''' element named after the operation, in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sms-webservice.ir/SendMessage", RequestNamespace:="http://www.sms-webservice.i"& _ 
            "r", ResponseNamespace:="http://www.sms-webservice.ir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMessage(ByVal Username As String, ByVal PassWord As String, ByVal MessageBodie As String, ByVal RecipientNumbers() As String, ByVal SenderNumber As String, ByVal Type As Integer, ByVal AllowedDelay As Integer) As Long()
            ' Invoke finds this method's attribute through the operation name passed as a string
            ' and matches the array to the parameters by position. Renaming the method without
            ' changing the string, or reordering the array, breaks the call. It blocks until the
            ' response arrives and throws a SoapException when the service returns a fault.
            Dim results() As Object = Me.Invoke("SendMessage", New Object() {Username, PassWord, MessageBodie, RecipientNumbers, SenderNumber, Type, AllowedDelay})
            ' results(0) holds the return value already deserialized as Long(), so the cast only
            ' changes the static type.
            Return CType(results(0),Long())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The result arrives through SendMessageCompleted, not as a
        ''' return value.
        ''' </summary>
        Public Overloads Sub SendMessageAsync(ByVal Username As String, ByVal PassWord As String, ByVal MessageBodie As String, ByVal RecipientNumbers() As String, ByVal SenderNumber As String, ByVal Type As Integer, ByVal AllowedDelay As Integer)
            Me.SendMessageAsync(Username, PassWord, MessageBodie, RecipientNumbers, SenderNumber, Type, AllowedDelay, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once. userState is handed back on the completion event
        ''' and is the key CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub SendMessageAsync(ByVal Username As String, ByVal PassWord As String, ByVal MessageBodie As String, ByVal RecipientNumbers() As String, ByVal SenderNumber As String, ByVal Type As Integer, ByVal AllowedDelay As Integer, ByVal userState As Object)
            If (Me.SendMessageOperationCompleted Is Nothing) Then
                Me.SendMessageOperationCompleted = AddressOf Me.OnSendMessageOperationCompleted
            End If
            ' Uses the same operation name string and argument order as the blocking SendMessage,
            ' so the framework reads that method's SOAP attribute.
            Me.InvokeAsync("SendMessage", New Object() {Username, PassWord, MessageBodie, RecipientNumbers, SenderNumber, Type, AllowedDelay}, Me.SendMessageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call ends, whether it succeeded, failed or was cancelled. The base
        ''' class passes an InvokeCompletedEventArgs as arg, so the cast is direct.
        ''' </summary>
        Private Sub OnSendMessageOperationCompleted(ByVal arg As Object)
            ' SendMessageCompletedEvent is the hidden backing field Visual Basic creates for the
            ' event. With no subscriber, the result and any error are dropped without notice.
            If (Not (Me.SendMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. An error is
                ' rethrown only when the handler reads Result.
                RaiseEvent SendMessageCompleted(Me, New SendMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as SendMessage, but every argument after the credentials is an array. Each
        ''' array is serialized as one wrapper element with a child per item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sms-webservice.ir/SendMessageMultiple", RequestNamespace:="http://www.sms-we"& _ 
            "bservice.ir", ResponseNamespace:="http://www.sms-webservice.ir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMessageMultiple(ByVal Username As String, ByVal PassWord As String, ByVal MessageBodie() As String, ByVal RecipientNumbers() As String, ByVal SenderNumber() As String, ByVal AllowedDelay() As Integer) As Long()
            ' The arrays are sent as given. Nothing here checks that their lengths match, so any
            ' such rule is enforced only by the service.
            Dim results() As Object = Me.Invoke("SendMessageMultiple", New Object() {Username, PassWord, MessageBodie, RecipientNumbers, SenderNumber, AllowedDelay})
            Return CType(results(0),Long())
        End Function
        
        Public Overloads Sub SendMessageMultipleAsync(ByVal Username As String, ByVal PassWord As String, ByVal MessageBodie() As String, ByVal RecipientNumbers() As String, ByVal SenderNumber() As String, ByVal AllowedDelay() As Integer)
            Me.SendMessageMultipleAsync(Username, PassWord, MessageBodie, RecipientNumbers, SenderNumber, AllowedDelay, Nothing)
        End Sub
        
        Public Overloads Sub SendMessageMultipleAsync(ByVal Username As String, ByVal PassWord As String, ByVal MessageBodie() As String, ByVal RecipientNumbers() As String, ByVal SenderNumber() As String, ByVal AllowedDelay() As Integer, ByVal userState As Object)
            If (Me.SendMessageMultipleOperationCompleted Is Nothing) Then
                Me.SendMessageMultipleOperationCompleted = AddressOf Me.OnSendMessageMultipleOperationCompleted
            End If
            Me.InvokeAsync("SendMessageMultiple", New Object() {Username, PassWord, MessageBodie, RecipientNumbers, SenderNumber, AllowedDelay}, Me.SendMessageMultipleOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMessageMultipleOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMessageMultipleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMessageMultipleCompleted(Me, New SendMessageMultipleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an array of Long, the same element type the two send operations return, and
        ''' returns a Long array the same way they do.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sms-webservice.ir/GetMessagesStatus", RequestNamespace:="http://www.sms-webs"& _ 
            "ervice.ir", ResponseNamespace:="http://www.sms-webservice.ir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMessagesStatus(ByVal Username As String, ByVal PassWord As String, ByVal messagesId() As Long) As Long()
            Dim results() As Object = Me.Invoke("GetMessagesStatus", New Object() {Username, PassWord, messagesId})
            Return CType(results(0),Long())
        End Function
        
        Public Overloads Sub GetMessagesStatusAsync(ByVal Username As String, ByVal PassWord As String, ByVal messagesId() As Long)
            Me.GetMessagesStatusAsync(Username, PassWord, messagesId, Nothing)
        End Sub
        
        Public Overloads Sub GetMessagesStatusAsync(ByVal Username As String, ByVal PassWord As String, ByVal messagesId() As Long, ByVal userState As Object)
            If (Me.GetMessagesStatusOperationCompleted Is Nothing) Then
                Me.GetMessagesStatusOperationCompleted = AddressOf Me.OnGetMessagesStatusOperationCompleted
            End If
            Me.InvokeAsync("GetMessagesStatus", New Object() {Username, PassWord, messagesId}, Me.GetMessagesStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMessagesStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMessagesStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMessagesStatusCompleted(Me, New GetMessagesStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only credentials are sent. The single Double in the response is unboxed from results(0).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sms-webservice.ir/GetCredit", RequestNamespace:="http://www.sms-webservice.i"& _ 
            "r", ResponseNamespace:="http://www.sms-webservice.ir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCredit(ByVal Username As String, ByVal PassWord As String) As Double
            Dim results() As Object = Me.Invoke("GetCredit", New Object() {Username, PassWord})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub GetCreditAsync(ByVal Username As String, ByVal PassWord As String)
            Me.GetCreditAsync(Username, PassWord, Nothing)
        End Sub
        
        Public Overloads Sub GetCreditAsync(ByVal Username As String, ByVal PassWord As String, ByVal userState As Object)
            If (Me.GetCreditOperationCompleted Is Nothing) Then
                Me.GetCreditOperationCompleted = AddressOf Me.OnGetCreditOperationCompleted
            End If
            Me.InvokeAsync("GetCredit", New Object() {Username, PassWord}, Me.GetCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCreditCompleted(Me, New GetCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature and return type as GetCredit, but with its own SOAPAction and operation
        ''' name, so the two are separate service calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sms-webservice.ir/GeCredit", RequestNamespace:="http://www.sms-webservice."& _ 
            "ir", ResponseNamespace:="http://www.sms-webservice.ir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GeCredit(ByVal Username As String, ByVal PassWord As String) As Double
            Dim results() As Object = Me.Invoke("GeCredit", New Object() {Username, PassWord})
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub GeCreditAsync(ByVal Username As String, ByVal PassWord As String)
            Me.GeCreditAsync(Username, PassWord, Nothing)
        End Sub
        
        Public Overloads Sub GeCreditAsync(ByVal Username As String, ByVal PassWord As String, ByVal userState As Object)
            If (Me.GeCreditOperationCompleted Is Nothing) Then
                Me.GeCreditOperationCompleted = AddressOf Me.OnGeCreditOperationCompleted
            End If
            Me.InvokeAsync("GeCredit", New Object() {Username, PassWord}, Me.GeCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnGeCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.GeCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GeCreditCompleted(Me, New GeCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return attributes describe a jagged array. Items at the outer level are elements
        ''' named ArrayOfString, and NestingLevel 1 applies to the inner string arrays, so each
        ''' inner String() arrives as one nested element list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sms-webservice.ir/GetAllMessages", RequestNamespace:="http://www.sms-webserv"& _ 
            "ice.ir", ResponseNamespace:="http://www.sms-webservice.ir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllMessages(ByVal Username As String, ByVal PassWord As String, ByVal numberOfMessages As Integer, ByVal destNumber As String, ByRef ErrNum As Integer) As <System.Xml.Serialization.XmlArrayItemAttribute("ArrayOfString"),  _
         System.Xml.Serialization.XmlArrayItemAttribute(NestingLevel:=1)> String()()
            ' ErrNum is sent with its incoming value and is also read back from the response,
            ' because a ByRef parameter is both an input and an output element of the wrapped
            ' message.
            Dim results() As Object = Me.Invoke("GetAllMessages", New Object() {Username, PassWord, numberOfMessages, destNumber, ErrNum})
            ' Invoke places output values of ByRef parameters after the return value, so
            ' results(1) is ErrNum and results(0) is the message array. This assignment is what
            ' the caller sees through its ByRef variable.
            ErrNum = CType(results(1),Integer)
            Return CType(results(0),String()())
        End Function
        
        ''' <summary>
        ''' ErrNum is ByVal here, so on the async path its returned value comes from
        ''' GetAllMessagesCompletedEventArgs.ErrNum, not from the caller's variable.
        ''' </summary>
        Public Overloads Sub GetAllMessagesAsync(ByVal Username As String, ByVal PassWord As String, ByVal numberOfMessages As Integer, ByVal destNumber As String, ByVal ErrNum As Integer)
            Me.GetAllMessagesAsync(Username, PassWord, numberOfMessages, destNumber, ErrNum, Nothing)
        End Sub
        
        Public Overloads Sub GetAllMessagesAsync(ByVal Username As String, ByVal PassWord As String, ByVal numberOfMessages As Integer, ByVal destNumber As String, ByVal ErrNum As Integer, ByVal userState As Object)
            If (Me.GetAllMessagesOperationCompleted Is Nothing) Then
                Me.GetAllMessagesOperationCompleted = AddressOf Me.OnGetAllMessagesOperationCompleted
            End If
            Me.InvokeAsync("GetAllMessages", New Object() {Username, PassWord, numberOfMessages, destNumber, ErrNum}, Me.GetAllMessagesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllMessagesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllMessagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllMessagesCompleted(Me, New GetAllMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, so the request is an empty wrapper element. The reply is read back
        ''' as a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.sms-webservice.ir/Throw_error", RequestNamespace:="http://www.sms-webservice."& _ 
            "ir", ResponseNamespace:="http://www.sms-webservice.ir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Throw_error() As Boolean
            ' New Object(-1) {} has upper bound -1, which makes it a zero-length argument array
            ' matching a method with no parameters.
            Dim results() As Object = Me.Invoke("Throw_error", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Throw_errorAsync()
            Me.Throw_errorAsync(Nothing)
        End Sub
        
        Public Overloads Sub Throw_errorAsync(ByVal userState As Object)
            If (Me.Throw_errorOperationCompleted Is Nothing) Then
                Me.Throw_errorOperationCompleted = AddressOf Me.OnThrow_errorOperationCompleted
            End If
            Me.InvokeAsync("Throw_error", New Object(-1) {}, Me.Throw_errorOperationCompleted, userState)
        End Sub
        
        Private Sub OnThrow_errorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Throw_errorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Throw_errorCompleted(Me, New Throw_errorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the base class. userState must be the same object that was passed to the
        ''' Async overload that started the call.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an address as local when its host equals localhost, ignoring case, and its port
        ''' is 1024 or above. The constructor and the Url setter both use this test to decide when
        ''' default credentials are switched on or back off.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before any parsing, so an unset address is treated as not
            ' local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a relative or malformed string. That exception
            ' reaches whoever set Url or constructed the proxy.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Typed results for SendMessageCompleted. Exposes results(0) as Long() after the base class
    ''' has checked for an error or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The whole Results array from the completion, stored as received.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so code outside this assembly cannot construct it. The base constructor keeps
        ''' the error, the cancel flag and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Long()
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException if the call was
                ' cancelled, and TargetInvocationException wrapping Error if it failed. The array
                ' is therefore read only after a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Long())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the SendMessage args. Result returns the Long() from SendMessageMultiple.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMessageMultipleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Long()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Long())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed results for GetMessagesStatusCompleted. Result reads the Long() at index 0 once errors
    ''' and cancellation are ruled out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMessagesStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Long()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Long())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed results for GetCreditCompleted. Result unboxes the Double at index 0 after the same
    ''' check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCreditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Double
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the GetCredit args, but filled by the GeCredit completion handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GeCreditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Double
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries two values: the jagged message array at index 0 and ErrNum at index 1, in the order
    ''' Invoke uses in the blocking GetAllMessages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllMessagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String()())
            End Get
        End Property
        
        ''' <summary>
        ''' Guarded like Result, so a failed or cancelled call throws here instead of returning 0.
        ''' </summary>
        Public ReadOnly Property ErrNum() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed results for Throw_errorCompleted, with Result as the Boolean at index 0. A SOAP fault
    ''' from the service arrives as Error and is rethrown when Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Throw_errorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
