' Wraps a SOAP RPC messaging web service in a client proxy with eight remote operations:
' registering a user, sending one or several messages, and querying credit, details, permission,
' last sends and status. Each operation has a blocking method that calls Invoke and casts
' results(0), and two Async overloads that call InvokeAsync with a cached per-operation callback.
' When an asynchronous call finishes, the callback wraps the outcome in a typed event-args object
' and raises the matching Completed event. Each args' Result property rethrows any error or
' cancellation before casting. Url and UseDefaultCredentials shadow the base members and share one
' flag, so default credentials that were switched on only because the endpoint is localhost are
' dropped when the endpoint moves off localhost.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Webreference
    
    ''' <summary>
    ''' The binding name and urn namespace here are used by the base protocol to build SOAP
    ''' messages, and DebuggerStepThrough makes the debugger step over these members instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SendBinding", [Namespace]:="urn:Send")>  _
    Public Class Send
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these eight callback fields starts as Nothing and is created the first time its
        ''' Async overload runs; later calls reuse the same delegate, so no new delegate is
        ''' allocated per call.
        ''' </summary>
        Private registeruserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMultiSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCreditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private detailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getpermOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLastSendOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor switched on default credentials itself because the URL
        ''' is a localhost endpoint on a high port. True after any assignment through the shadowed
        ''' UseDefaultCredentials setter, or when the configured URL is not local. The Url setter
        ''' reads it to decide whether it may switch credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings and enables the current Windows credentials
        ''' only for a localhost service, recording that this was an implicit choice. If the stored
        ''' URL is not a valid absolute URI, the Uri parse in IsLocalFileSystemWebService throws and
        ''' construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This goes through the shadowed Url setter. The base URL is still unset here, so its
            ' local-endpoint test is false and the value is simply stored.
            Me.Url = My.MySettings.Default.gharzolhasane_Webreference_smsserver
            ' Example: host localhost with port 8080 passes, because 8080 is at least 1024. Plain
            ' localhost without a port gets the http default of 80 and fails, so that case takes
            ' the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed setter marks the flag as explicit, which is why the next line must
                ' run after this one to reset it to False. Swapping the two lines would leave
                ' credentials looking user-chosen, and the Url setter would then never remove
                ' them.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as already decided, so a later Url change never
                ' touches UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving the proxy away from a localhost endpoint can undo
        ''' credentials that were turned on only for that endpoint.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three must hold: the old URL was localhost on a high port, the credentials
                ' were enabled implicitly, and the new URL is not local. Example: moving from
                ' localhost:8080 to a remote host turns credentials off, while moving from
                ' localhost:8080 to localhost:9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False. Going
                    ' through the shadowed setter here would mark the choice as the caller's.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even False, marks the choice as explicit, and from then on the Url
        ''' setter leaves the credentials alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These events are raised only from the On...OperationCompleted callbacks. Subscribe
        ''' before starting the matching Async call, or its result is dropped.
        ''' </summary>
        Public Event registeruserCompleted As registeruserCompletedEventHandler
        
        Public Event SendMultiSMSCompleted As SendMultiSMSCompletedEventHandler
        
        Public Event SendSMSCompleted As SendSMSCompletedEventHandler
        
        Public Event GetCreditCompleted As GetCreditCompletedEventHandler
        
        Public Event detailsCompleted As detailsCompletedEventHandler
        
        Public Event getpermCompleted As getpermCompletedEventHandler
        
        Public Event GetLastSendCompleted As GetLastSendCompletedEventHandler
        
        Public Event GetStatusCompleted As GetStatusCompletedEventHandler
        
        ''' <summary>
        ''' RPC-style call. The thirteen arguments are serialized in array order under the Send_API
        ''' namespace, so the order must match the remote operation. The reply element named return
        ''' comes back as results(0). A SOAP fault surfaces as a SoapException from Invoke, and a
        ''' reply of another type fails the cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("registeruser", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function registeruser(ByVal uname As String, ByVal pass As String, ByVal pass2 As String, ByVal name As String, ByVal melliCode As String, ByVal shShenasname As String, ByVal postalCode As String, ByVal phoneNumber As String, ByVal mobileNumber As String, ByVal mail As String, ByVal addres As String, ByVal modir As String, ByVal package As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            Dim results() As Object = Me.Invoke("registeruser", New Object() {uname, pass, pass2, name, melliCode, shShenasname, postalCode, phoneNumber, mobileNumber, mail, addres, modir, package})
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Starts the call with no userState. The outcome arrives only through the
        ''' registeruserCompleted event.
        ''' </summary>
        Public Overloads Sub registeruserAsync(ByVal uname As String, ByVal pass As String, ByVal pass2 As String, ByVal name As String, ByVal melliCode As String, ByVal shShenasname As String, ByVal postalCode As String, ByVal phoneNumber As String, ByVal mobileNumber As String, ByVal mail As String, ByVal addres As String, ByVal modir As String, ByVal package As String)
            Me.registeruserAsync(uname, pass, pass2, name, melliCode, shShenasname, postalCode, phoneNumber, mobileNumber, mail, addres, modir, package, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged in the event args' UserState, and it is the key
        ''' CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub registeruserAsync(ByVal uname As String, ByVal pass As String, ByVal pass2 As String, ByVal name As String, ByVal melliCode As String, ByVal shShenasname As String, ByVal postalCode As String, ByVal phoneNumber As String, ByVal mobileNumber As String, ByVal mail As String, ByVal addres As String, ByVal modir As String, ByVal package As String, ByVal userState As Object)
            ' Lazy creation of the callback that the base class invokes once the call finishes.
            If (Me.registeruserOperationCompleted Is Nothing) Then
                Me.registeruserOperationCompleted = AddressOf Me.OnregisteruserOperationCompleted
            End If
            Me.InvokeAsync("registeruser", New Object() {uname, pass, pass2, name, melliCode, shShenasname, postalCode, phoneNumber, mobileNumber, mail, addres, modir, package}, Me.registeruserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs built by the base class. registeruserCompletedEvent
        ''' is the backing field VB creates for the event, and it is Nothing when no handler is
        ''' attached. In that case the result, including any error, is discarded without raising
        ''' anything.
        ''' </summary>
        Private Sub OnregisteruserOperationCompleted(ByVal arg As Object)
            If (Not (Me.registeruserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are, and reading the
                ' Result of the new args later rethrows Error.
                RaiseEvent registeruserCompleted(Me, New registeruserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four parallel arrays plus the account name and password. The arrays go to the
        ''' service as given, with no check here that their lengths agree or that they are
        ''' non-empty. The reply is returned as a string array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("SendMultiSMS", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function SendMultiSMS(ByVal fromNum() As String, ByVal toNum() As String, ByVal Content() As String, ByVal Type() As String, ByVal Username As String, ByVal Password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            ' Argument order here is the wire order, so it must match the operation's parameter
            ' order.
            Dim results() As Object = Me.Invoke("SendMultiSMS", New Object() {fromNum, toNum, Content, Type, Username, Password})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub SendMultiSMSAsync(ByVal fromNum() As String, ByVal toNum() As String, ByVal Content() As String, ByVal Type() As String, ByVal Username As String, ByVal Password As String)
            Me.SendMultiSMSAsync(fromNum, toNum, Content, Type, Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same asynchronous pattern as registeruserAsync: cached callback, InvokeAsync, and the
        ''' result raised through SendMultiSMSCompleted.
        ''' </summary>
        Public Overloads Sub SendMultiSMSAsync(ByVal fromNum() As String, ByVal toNum() As String, ByVal Content() As String, ByVal Type() As String, ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SendMultiSMSOperationCompleted Is Nothing) Then
                Me.SendMultiSMSOperationCompleted = AddressOf Me.OnSendMultiSMSOperationCompleted
            End If
            Me.InvokeAsync("SendMultiSMS", New Object() {fromNum, toNum, Content, Type, Username, Password}, Me.SendMultiSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMultiSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMultiSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendMultiSMSCompleted(Me, New SendMultiSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one sender string, one content string and one type string, but an array of
        ''' recipients. It returns the service's string array unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("SendSMS", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function SendSMS(ByVal fromNum As String, ByVal toNum() As String, ByVal Content As String, ByVal Type As String, ByVal Username As String, ByVal Password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            Dim results() As Object = Me.Invoke("SendSMS", New Object() {fromNum, toNum, Content, Type, Username, Password})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub SendSMSAsync(ByVal fromNum As String, ByVal toNum() As String, ByVal Content As String, ByVal Type As String, ByVal Username As String, ByVal Password As String)
            Me.SendSMSAsync(fromNum, toNum, Content, Type, Username, Password, Nothing)
        End Sub
        
        Public Overloads Sub SendSMSAsync(ByVal fromNum As String, ByVal toNum() As String, ByVal Content As String, ByVal Type As String, ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SendSMSOperationCompleted Is Nothing) Then
                Me.SendSMSOperationCompleted = AddressOf Me.OnSendSMSOperationCompleted
            End If
            Me.InvokeAsync("SendSMS", New Object() {fromNum, toNum, Content, Type, Username, Password}, Me.SendSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSMSCompleted(Me, New SendSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single string rather than an array, so the cast is to String. Nothing is
        ''' parsed here, and any numeric meaning is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("GetCredit", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function GetCredit(ByVal Username As String, ByVal Password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            Dim results() As Object = Me.Invoke("GetCredit", New Object() {Username, Password})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCreditAsync(ByVal Username As String, ByVal Password As String)
            Me.GetCreditAsync(Username, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState flows through to GetCreditCompletedEventArgs.UserState, which lets a handler
        ''' tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub GetCreditAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetCreditOperationCompleted Is Nothing) Then
                Me.GetCreditOperationCompleted = AddressOf Me.OnGetCreditOperationCompleted
            End If
            Me.InvokeAsync("GetCredit", New Object() {Username, Password}, Me.GetCreditOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCreditCompleted only when a handler is attached, otherwise the reply is
        ''' dropped.
        ''' </summary>
        Private Sub OnGetCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCreditCompleted(Me, New GetCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same two arguments as GetCredit and likewise returns the raw single string
        ''' from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("details", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function details(ByVal Username As String, ByVal Password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            Dim results() As Object = Me.Invoke("details", New Object() {Username, Password})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub detailsAsync(ByVal Username As String, ByVal Password As String)
            Me.detailsAsync(Username, Password, Nothing)
        End Sub
        
        Public Overloads Sub detailsAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.detailsOperationCompleted Is Nothing) Then
                Me.detailsOperationCompleted = AddressOf Me.OndetailsOperationCompleted
            End If
            Me.InvokeAsync("details", New Object() {Username, Password}, Me.detailsOperationCompleted, userState)
        End Sub
        
        Private Sub OndetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.detailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent detailsCompleted(Me, New detailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation sent with a user name alone, so its argument array has one element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("getperm", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function getperm(ByVal Username As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
            Dim results() As Object = Me.Invoke("getperm", New Object() {Username})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getpermAsync(ByVal Username As String)
            Me.getpermAsync(Username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts getperm asynchronously, and the string result arrives through getpermCompleted.
        ''' </summary>
        Public Overloads Sub getpermAsync(ByVal Username As String, ByVal userState As Object)
            If (Me.getpermOperationCompleted Is Nothing) Then
                Me.getpermOperationCompleted = AddressOf Me.OngetpermOperationCompleted
            End If
            Me.InvokeAsync("getperm", New Object() {Username}, Me.getpermOperationCompleted, userState)
        End Sub
        
        Private Sub OngetpermOperationCompleted(ByVal arg As Object)
            If (Not (Me.getpermCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getpermCompleted(Me, New getpermCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a string array, and results(0) may be Nothing if the reply carries no array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("GetLastSend", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function GetLastSend(ByVal Username As String, ByVal Password As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            Dim results() As Object = Me.Invoke("GetLastSend", New Object() {Username, Password})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetLastSendAsync(ByVal Username As String, ByVal Password As String)
            Me.GetLastSendAsync(Username, Password, Nothing)
        End Sub
        
        Public Overloads Sub GetLastSendAsync(ByVal Username As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetLastSendOperationCompleted Is Nothing) Then
                Me.GetLastSendOperationCompleted = AddressOf Me.OnGetLastSendOperationCompleted
            End If
            Me.InvokeAsync("GetLastSend", New Object() {Username, Password}, Me.GetLastSendOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLastSendOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLastSendCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLastSendCompleted(Me, New GetLastSendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the credentials plus an array of ids and returns a string array. Any mapping
        ''' between input ids and returned entries is defined by the service, not by this code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("GetStatus", RequestNamespace:="Send_API", ResponseNamespace:="Send_API")>  _
        Public Function GetStatus(ByVal Username As String, ByVal Password As String, ByVal Unique_ids() As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String()
            Dim results() As Object = Me.Invoke("GetStatus", New Object() {Username, Password, Unique_ids})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetStatusAsync(ByVal Username As String, ByVal Password As String, ByVal Unique_ids() As String)
            Me.GetStatusAsync(Username, Password, Unique_ids, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same asynchronous pattern. The ids array is passed by reference into the argument array,
        ''' so changing it before the call is serialized can affect what is sent.
        ''' </summary>
        Public Overloads Sub GetStatusAsync(ByVal Username As String, ByVal Password As String, ByVal Unique_ids() As String, ByVal userState As Object)
            If (Me.GetStatusOperationCompleted Is Nothing) Then
                Me.GetStatusOperationCompleted = AddressOf Me.OnGetStatusOperationCompleted
            End If
            Me.InvokeAsync("GetStatus", New Object() {Username, Password, Unique_ids}, Me.GetStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetStatusCompleted only when someone listens.
        ''' </summary>
        Private Sub OnGetStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusCompleted(Me, New GetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the pending asynchronous call started with
        ''' this same userState. Its Completed event then reports Cancelled, and reading Result
        ''' throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URI whose host equals localhost in any letter case and
        ''' whose port is 1024 or higher. Null or empty input returns False before parsing.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Throws UriFormatException for a relative or malformed URL, so both the constructor
            ' and the Url setter propagate that failure.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port falls back to the scheme default when none is written, so localhost over
            ' http gives 80 and over https gives 443, and both return False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Carries a registeruser outcome to event handlers. It holds the raw result array alongside
    ''' the error, cancellation flag and userState kept by the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class registeruserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The deserialized reply values in the order the service returned them; only element 0 is
        ''' read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this after a failed or cancelled call throws, so check Error and Cancelled
        ''' first.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                ' The base helper throws an InvalidOperationException when the call was cancelled,
                ' and throws a TargetInvocationException wrapping Error when there was one. The
                ' cast below therefore runs only for a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as registeruserCompletedEventArgs, and Result likewise yields the string array
    ''' from SendMultiSMS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMultiSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the SendSMS outcome, and Result returns results(0) cast to a string array after the
    ''' error check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendSMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a single String here, matching GetCredit's return type, and it still throws first
    ''' on error or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCreditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' For details, Result returns results(0) as a String once RaiseExceptionIfNecessary finds no
    ''' error or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class detailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' For getperm, Result is a String and follows the same throw-then-cast order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getpermCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' For GetLastSend, Result returns the string array after the same error and cancellation
    ''' check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetLastSendCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' For GetStatus, Result yields results(0) as a string array, or throws if the call failed or
    ''' was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Each delegate fixes the handler signature for one Completed event: sender is the proxy that
    ''' raised it, and e carries that operation's typed Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub registeruserCompletedEventHandler(ByVal sender As Object, ByVal e As registeruserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMultiSMSCompletedEventHandler(ByVal sender As Object, ByVal e As SendMultiSMSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendSMSCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetCreditCompletedEventHandler(ByVal sender As Object, ByVal e As GetCreditCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub detailsCompletedEventHandler(ByVal sender As Object, ByVal e As detailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getpermCompletedEventHandler(ByVal sender As Object, ByVal e As getpermCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetLastSendCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastSendCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusCompletedEventArgs)
    
End Namespace
