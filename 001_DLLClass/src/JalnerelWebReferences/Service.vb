Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace JalnerelWebReferences
    
    ''' <summary>
    ''' Client proxy for a SOAP web service. Each remote operation has a blocking method that calls
    ''' Invoke, two Async overloads that call InvokeAsync, and a private completion handler that
    ''' turns the reply into a typed event. The binding attribute ties every operation to the
    ''' ServiceSoap binding. SoapHttpClientProtocol supplies the HTTP transport, XML serialization,
    ''' timeout and cancellation; this class adds the endpoint address and the default-credential
    ''' bookkeeping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://webservice.jalnerel.com/")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for ClientLogInAsync. It stays Nothing until the first async call
        ''' creates it, and later calls reuse it. Operations used only through their blocking
        ''' methods never allocate one.
        ''' </summary>
        Private ClientLogInOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the field above, this belongs to a single operation (LogInV). It is assigned only
        ''' inside that operation's userState overload, never cleared, and never shared with another
        ''' operation.
        ''' </summary>
        Private LogInVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MLogInVAsync. Its target, OnMLogInVOperationCompleted, builds
        ''' MLogInVCompletedEventArgs, so pairing it with another operation would raise the wrong
        ''' event.
        ''' </summary>
        Private MLogInVOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One delegate serves every concurrent TransferBalanceAsync call. The userState passed
        ''' with each call, not this delegate, tells the completions apart.
        ''' </summary>
        Private TransferBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSenderIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MGetSenderIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogInOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for sendSMSAsync. The same delegate instance is handed to InvokeAsync on every
        ''' call, so repeated sends do not allocate new callbacks.
        ''' </summary>
        Private sendSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MCreateBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateBatchStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for isAliveAsync. Like the others it is created on demand, so a Service
        ''' instance that never calls isAliveAsync keeps it Nothing.
        ''' </summary>
        Private isAliveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveAppContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GetDeliveryReportAsync. It is kept separate from the callback for
        ''' GetDeliveryReportWithAllStatusAsync because each handler raises a different event with a
        ''' different args type.
        ''' </summary>
        Private GetDeliveryReportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDeliveryReportWithAllStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private returnAllServerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private returnAllGroupServerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveAppContactGoupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdatePhoneBookOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteContact_GroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callbacks for the two parameterless operations (GetLastVersion, GetUpdate) are still
        ''' per-operation fields, because the handler, not the request, decides which event fires.
        ''' </summary>
        Private GetLastVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBatchStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteSMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMessageWithSenderIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMessageOrigineOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMessageChangeStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStatusOfBatchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation callbacks. Each field is paired one-to-one with an
        ''' On...OperationCompleted method and a ...Completed event declared further down.
        ''' </summary>
        Private CheckDateSyncOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the choice of UseDefaultCredentials counts as settled: either the caller
        ''' assigned the property, or the constructor found a non-local endpoint. While it is False,
        ''' the Url setter may switch default credentials off again when the endpoint moves away
        ''' from localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds a proxy aimed at the address stored in application settings. It then decides
        ''' whether the caller's default network credentials should be sent automatically.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigns through Me.Url, so the shadowing setter below runs. Its credential reset is
            ' skipped unless the base URL already held was itself a local address.
            Me.Url = Global.DLLClass.My.MySettings.Default.DLLClass_JalnerelWebReferences_Service
            ' Example: a configured address on host localhost, port 8080, passes
            ' IsLocalFileSystemWebService, so default credentials are switched on. Port 80 on
            ' localhost, or any other host, takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Goes through the shadowing UseDefaultCredentials setter, which also sets the
                ' explicit flag to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Must run after the previous line. It undoes the flag change made by the setter,
                ' recording that the credentials were enabled automatically. A later assignment of
                ' a remote Url can therefore turn them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, the base class's UseDefaultCredentials value is left
                ' as it was. Marking it explicit means the Url setter will never touch it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that every change of endpoint can re-check credentials that the
        ''' constructor enabled automatically. The getter and storage are still the base property's.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' No copy of the address is kept here; MyBase.Url is the single store read by
                ' Invoke and InvokeAsync.
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold for the reset. The current endpoint is local,
                ' credentials were not set by the caller, and the new value is not local. Example:
                ' moving from localhost port 8080 to another host clears them. Moving from
                ' localhost port 8080 to localhost port 9090 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase.UseDefaultCredentials directly rather than the shadowing
                    ' property, so the explicit flag stays False. Nothing in this class switches
                    ' them back on if the Url later returns to localhost.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored last because the check above must compare the old address, still in
                ' MyBase.Url, with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record intent. Any assignment by the caller, even of
        ''' the value already in effect, pins the setting so the Url setter no longer overrides it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value takes effect in the base class first. It applies to requests started
                ' after this point, not to calls already in flight.
                MyBase.UseDefaultCredentials = value
                ' Setting the flag here is why the constructor has to reset it after its own
                ' automatic assignment.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Events follow the event-based async pattern. Each one is raised only from its
        ''' operation's private completion handler, after the matching Async method's request
        ''' finishes, fails or is cancelled.
        ''' </summary>
        Public Event ClientLogInCompleted As ClientLogInCompletedEventHandler
        
        Public Event LogInVCompleted As LogInVCompletedEventHandler
        
        Public Event MLogInVCompleted As MLogInVCompletedEventHandler
        
        Public Event TransferBalanceCompleted As TransferBalanceCompletedEventHandler
        
        Public Event getSenderIDCompleted As getSenderIDCompletedEventHandler
        
        Public Event MGetSenderIDCompleted As MGetSenderIDCompletedEventHandler
        
        Public Event LogInCompleted As LogInCompletedEventHandler
        
        Public Event getBalanceCompleted As getBalanceCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per sendSMSAsync call. Handlers read the userState from the args to match
        ''' the event to the call that started it.
        ''' </summary>
        Public Event sendSMSCompleted As sendSMSCompletedEventHandler
        
        Public Event MCreateBatchCompleted As MCreateBatchCompletedEventHandler
        
        Public Event CreateBatchCompleted As CreateBatchCompletedEventHandler
        
        Public Event UpdateBatchStatusCompleted As UpdateBatchStatusCompletedEventHandler
        
        Public Event isAliveCompleted As isAliveCompletedEventHandler
        
        ''' <summary>
        ''' Delivers the DataSet returned by GetContactsAsync. Handlers receive it through
        ''' GetContactsCompletedEventArgs, built from the raw result array.
        ''' </summary>
        Public Event GetContactsCompleted As GetContactsCompletedEventHandler
        
        Public Event SaveAppContactsCompleted As SaveAppContactsCompletedEventHandler
        
        Public Event GetDeliveryReportCompleted As GetDeliveryReportCompletedEventHandler
        
        Public Event GetDeliveryReportWithAllStatusCompleted As GetDeliveryReportWithAllStatusCompletedEventHandler
        
        Public Event returnAllServerIDCompleted As returnAllServerIDCompletedEventHandler
        
        Public Event returnAllGroupServerIDCompleted As returnAllGroupServerIDCompletedEventHandler
        
        Public Event SaveAppContactGoupCompleted As SaveAppContactGoupCompletedEventHandler
        
        Public Event UpdatePhoneBookCompleted As UpdatePhoneBookCompletedEventHandler
        
        Public Event DeleteContact_GroupCompleted As DeleteContact_GroupCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetLastVersionAsync. That operation takes no arguments, so userState is the
        ''' only way to correlate overlapping calls.
        ''' </summary>
        Public Event GetLastVersionCompleted As GetLastVersionCompletedEventHandler
        
        Public Event GetUpdateCompleted As GetUpdateCompletedEventHandler
        
        Public Event GetBatchStatusCompleted As GetBatchStatusCompletedEventHandler
        
        Public Event deleteSMSCompleted As deleteSMSCompletedEventHandler
        
        Public Event UpdateMessageCompleted As UpdateMessageCompletedEventHandler
        
        Public Event UpdateMessageWithSenderIdCompleted As UpdateMessageWithSenderIdCompletedEventHandler
        
        Public Event UpdateMessageOrigineCompleted As UpdateMessageOrigineCompletedEventHandler
        
        Public Event UpdateMessageChangeStatusCompleted As UpdateMessageChangeStatusCompletedEventHandler
        
        Public Event GetStatusOfBatchCompleted As GetStatusOfBatchCompletedEventHandler
        
        ''' <summary>
        ''' Last event in the set. Every operation declared below has exactly one event here, and
        ''' subscribing is optional for all of them.
        ''' </summary>
        Public Event CheckDateSyncCompleted As CheckDateSyncCompletedEventHandler
        
        ''' <summary>
        ''' Sets the SOAPAction header and the request and response namespaces. Literal with Wrapped
        ''' means the body is one element named after the operation, holding one child element per
        ''' parameter in declared order. Every operation below uses the same settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/ClientLogIn", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientLogIn(ByVal userName As String, ByVal passWord As String) As String()
            ' Invoke locates this method's metadata by the name string, so the string must match
            ' the method name exactly, and the array must list arguments in parameter order. The
            ' call blocks until the reply arrives. It throws SoapException when the server returns
            ' a fault, or WebException when the HTTP exchange fails.
            Dim results() As Object = Me.Invoke("ClientLogIn", New Object() {userName, passWord})
            ' With no ByRef parameters, the response holds only the return value, at index 0. The
            ' cast to String() is therefore the whole result of the call.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completions of such calls cannot
        ''' be told apart from other Nothing-state calls, and CancelAsync cannot single one out.
        ''' </summary>
        Public Overloads Sub ClientLogInAsync(ByVal userName As String, ByVal passWord As String)
            Me.ClientLogInAsync(userName, passWord, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async entry point. userState is an arbitrary token that comes back in the completed
        ''' event and identifies the call for CancelAsync.
        ''' </summary>
        Public Overloads Sub ClientLogInAsync(ByVal userName As String, ByVal passWord As String, ByVal userState As Object)
            ' Creates the callback on first use. The check is not synchronized, so two threads
            ' starting their first call together may each create a delegate. Both point at the
            ' same handler, so either result works.
            If (Me.ClientLogInOperationCompleted Is Nothing) Then
                Me.ClientLogInOperationCompleted = AddressOf Me.OnClientLogInOperationCompleted
            End If
            ' Returns without waiting for the reply. The base class captures the caller's
            ' synchronization context, so the callback, and with it the event, runs on the
            ' starting thread when that thread has one, such as a UI thread. The base class
            ' rejects a second pending call with the same non-null userState.
            Me.InvokeAsync("ClientLogIn", New Object() {userName, passWord}, Me.ClientLogInOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs typed as Object, because
        ''' SendOrPostCallback takes a single Object argument.
        ''' </summary>
        Private Sub OnClientLogInOperationCompleted(ByVal arg As Object)
            ' ClientLogInCompletedEvent is the hidden delegate field Visual Basic creates for the
            ' event. Testing it skips building the args object when no handler is attached.
            If (Not (Me.ClientLogInCompletedEvent) Is Nothing) Then
                ' The cast cannot fail here, because only InvokeAsync invokes this callback, and
                ' it always supplies InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A server fault
                ' or network failure arrives in Error instead of being thrown as it is by the
                ' blocking ClientLogIn.
                RaiseEvent ClientLogInCompleted(Me, New ClientLogInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire shape as ClientLogIn, with a third Version element sent after the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/LogInV", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogInV(ByVal userName As String, ByVal passWord As String, ByVal Version As String) As String()
            ' Order matters: the serializer pairs array items with parameters by position.
            ' Swapping passWord and Version would send each value under the other element name.
            Dim results() As Object = Me.Invoke("LogInV", New Object() {userName, passWord, Version})
            ' Like ClientLogIn, the reply is a string array, taken from the first and only result
            ' slot.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, as the other short overloads do.
        ''' </summary>
        Public Overloads Sub LogInVAsync(ByVal userName As String, ByVal passWord As String, ByVal Version As String)
            Me.LogInVAsync(userName, passWord, Version, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Version argument travels in the same position in the async request as in the
        ''' blocking one, since both use the same LogInV metadata.
        ''' </summary>
        Public Overloads Sub LogInVAsync(ByVal userName As String, ByVal passWord As String, ByVal Version As String, ByVal userState As Object)
            If (Me.LogInVOperationCompleted Is Nothing) Then
                Me.LogInVOperationCompleted = AddressOf Me.OnLogInVOperationCompleted
            End If
            Me.InvokeAsync("LogInV", New Object() {userName, passWord, Version}, Me.LogInVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion for LogInV into LogInVCompleted. It does nothing when no
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OnLogInVOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogInVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogInVCompleted(Me, New LogInVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same two credential parameters as ClientLogIn, but the reply is declared as a
        ''' single String rather than an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/MLogInV", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MLogInV(ByVal userName As String, ByVal passWord As String) As String
            Dim results() As Object = Me.Invoke("MLogInV", New Object() {userName, passWord})
            ' The cast is to String, matching the declared return type. A response deserialized as
            ' anything else would fail the CType with InvalidCastException.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub MLogInVAsync(ByVal userName As String, ByVal passWord As String)
            Me.MLogInVAsync(userName, passWord, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback setup as the other operations, keyed to MLogInVOperationCompleted.
        ''' </summary>
        Public Overloads Sub MLogInVAsync(ByVal userName As String, ByVal passWord As String, ByVal userState As Object)
            If (Me.MLogInVOperationCompleted Is Nothing) Then
                Me.MLogInVOperationCompleted = AddressOf Me.OnMLogInVOperationCompleted
            End If
            Me.InvokeAsync("MLogInV", New Object() {userName, passWord}, Me.MLogInVOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for MLogInVAsync. Error and Cancelled are passed through for handlers to
        ''' check before using the result.
        ''' </summary>
        Private Sub OnMLogInVOperationCompleted(ByVal arg As Object)
            If (Not (Me.MLogInVCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MLogInVCompleted(Me, New MLogInVCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes value types in one request. TypeUser is written as an XML int and Balance as an
        ''' XML decimal, so an amount like 12.50 keeps its exact digits rather than being rounded as
        ''' a floating value would be.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/TransferBalance", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransferBalance(ByVal UserName As String, ByVal PassWord As String, ByVal UserInfo As String, ByVal TypeUser As Integer, ByVal Balance As Decimal) As Integer
            ' The five values are boxed into the Object array in parameter order. Decimal and
            ' Integer are boxed here and written back out by the serializer.
            Dim results() As Object = Me.Invoke("TransferBalance", New Object() {UserName, PassWord, UserInfo, TypeUser, Balance})
            ' The integer reply is unboxed from the result slot. Its meaning is defined by the
            ' server.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub TransferBalanceAsync(ByVal UserName As String, ByVal PassWord As String, ByVal UserInfo As String, ByVal TypeUser As Integer, ByVal Balance As Decimal)
            Me.TransferBalanceAsync(UserName, PassWord, UserInfo, TypeUser, Balance, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form with the same five parameters plus the correlation token.
        ''' </summary>
        Public Overloads Sub TransferBalanceAsync(ByVal UserName As String, ByVal PassWord As String, ByVal UserInfo As String, ByVal TypeUser As Integer, ByVal Balance As Decimal, ByVal userState As Object)
            If (Me.TransferBalanceOperationCompleted Is Nothing) Then
                Me.TransferBalanceOperationCompleted = AddressOf Me.OnTransferBalanceOperationCompleted
            End If
            Me.InvokeAsync("TransferBalance", New Object() {UserName, PassWord, UserInfo, TypeUser, Balance}, Me.TransferBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TransferBalanceCompleted with the raw result array. The typed Integer is read
        ''' through the args class.
        ''' </summary>
        Private Sub OnTransferBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.TransferBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TransferBalanceCompleted(Me, New TransferBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only logID. The returned string array comes straight from the first result slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/getSenderID", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSenderID(ByVal logID As String) As String()
            Dim results() As Object = Me.Invoke("getSenderID", New Object() {logID})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub getSenderIDAsync(ByVal logID As String)
            Me.getSenderIDAsync(logID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Note that the method getSenderID and the sendSMS parameter getSenderID1 are distinct.
        ''' This overload starts the getSenderID operation.
        ''' </summary>
        Public Overloads Sub getSenderIDAsync(ByVal logID As String, ByVal userState As Object)
            If (Me.getSenderIDOperationCompleted Is Nothing) Then
                Me.getSenderIDOperationCompleted = AddressOf Me.OngetSenderIDOperationCompleted
            End If
            Me.InvokeAsync("getSenderID", New Object() {logID}, Me.getSenderIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for getSenderIDAsync. The handler name keeps the operation's lowercase
        ''' spelling.
        ''' </summary>
        Private Sub OngetSenderIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSenderIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSenderIDCompleted(Me, New getSenderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same input as getSenderID, but returns one String instead of an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/MGetSenderID", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MGetSenderID(ByVal logID As String) As String
            Dim results() As Object = Me.Invoke("MGetSenderID", New Object() {logID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub MGetSenderIDAsync(ByVal logID As String)
            Me.MGetSenderIDAsync(logID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts MGetSenderID without blocking. Results arrive through MGetSenderIDCompleted.
        ''' </summary>
        Public Overloads Sub MGetSenderIDAsync(ByVal logID As String, ByVal userState As Object)
            If (Me.MGetSenderIDOperationCompleted Is Nothing) Then
                Me.MGetSenderIDOperationCompleted = AddressOf Me.OnMGetSenderIDOperationCompleted
            End If
            Me.InvokeAsync("MGetSenderID", New Object() {logID}, Me.MGetSenderIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnMGetSenderIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.MGetSenderIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MGetSenderIDCompleted(Me, New MGetSenderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument login whose reply is a single String, taken as-is from the first result
        ''' slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/LogIn", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogIn(ByVal userName As String, ByVal passWord As String) As String
            Dim results() As Object = Me.Invoke("LogIn", New Object() {userName, passWord})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LogInAsync(ByVal userName As String, ByVal passWord As String)
            Me.LogInAsync(userName, passWord, Nothing)
        End Sub
        
        Public Overloads Sub LogInAsync(ByVal userName As String, ByVal passWord As String, ByVal userState As Object)
            If (Me.LogInOperationCompleted Is Nothing) Then
                Me.LogInOperationCompleted = AddressOf Me.OnLogInOperationCompleted
            End If
            ' The request array has the same two elements, in the same order, as the blocking
            ' LogIn.
            Me.InvokeAsync("LogIn", New Object() {userName, passWord}, Me.LogInOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogInOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LogInCompleted(Me, New LogInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer. Because the deserialized value is unboxed, the reply must carry an
        ''' int element for the cast to succeed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/getBalance", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBalance(ByVal logID As String) As Integer
            Dim results() As Object = Me.Invoke("getBalance", New Object() {logID})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub getBalanceAsync(ByVal logID As String)
            Me.getBalanceAsync(logID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts getBalance asynchronously with the logID argument and the token.
        ''' </summary>
        Public Overloads Sub getBalanceAsync(ByVal logID As String, ByVal userState As Object)
            If (Me.getBalanceOperationCompleted Is Nothing) Then
                Me.getBalanceOperationCompleted = AddressOf Me.OngetBalanceOperationCompleted
            End If
            Me.InvokeAsync("getBalance", New Object() {logID}, Me.getBalanceOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.getBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBalanceCompleted(Me, New getBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElementAttribute makes getSenderID1 go on the wire as an element named
        ''' getSenderID, even though the VB parameter needs another name beside the method
        ''' getSenderID. ReceiverNumbers is written as a nested element holding one string item per
        ''' number, and sendDate as an XML dateTime.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/sendSMS", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function sendSMS(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, <System.Xml.Serialization.XmlElementAttribute("getSenderID")> ByVal getSenderID1 As String) As Integer
            ' Seven values in the declared order. Any change to the parameter list must be
            ' mirrored in this array and in the one passed to InvokeAsync.
            Dim results() As Object = Me.Invoke("sendSMS", New Object() {logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub sendSMSAsync(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, ByVal getSenderID1 As String)
            Me.sendSMSAsync(logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries no XmlElementAttribute, yet the element is still named
        ''' getSenderID. InvokeAsync uses the metadata of the sendSMS method looked up by name, not
        ''' this method's attributes.
        ''' </summary>
        Public Overloads Sub sendSMSAsync(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, ByVal getSenderID1 As String, ByVal userState As Object)
            If (Me.sendSMSOperationCompleted Is Nothing) Then
                Me.sendSMSOperationCompleted = AddressOf Me.OnsendSMSOperationCompleted
            End If
            ' The array here must stay identical in order and length to the blocking call's array.
            ' A missing item would misalign every later parameter.
            Me.InvokeAsync("sendSMS", New Object() {logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1}, Me.sendSMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for sendSMSAsync. The integer reply reaches handlers through
        ''' sendSMSCompletedEventArgs.
        ''' </summary>
        Private Sub OnsendSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendSMSCompleted(Me, New sendSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same seven parameters as sendSMS, with the same getSenderID element mapping.
        ''' It differs from sendSMS and CreateBatch only in returning a string array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/MCreateBatch", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MCreateBatch(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, <System.Xml.Serialization.XmlElementAttribute("getSenderID")> ByVal getSenderID1 As String) As String()
            ' Sent under the MCreateBatch action. The argument list matches sendSMS one for one.
            Dim results() As Object = Me.Invoke("MCreateBatch", New Object() {logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub MCreateBatchAsync(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, ByVal getSenderID1 As String)
            Me.MCreateBatchAsync(logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of MCreateBatch. The getSenderID element name again comes from the blocking
        ''' method's metadata.
        ''' </summary>
        Public Overloads Sub MCreateBatchAsync(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, ByVal getSenderID1 As String, ByVal userState As Object)
            If (Me.MCreateBatchOperationCompleted Is Nothing) Then
                Me.MCreateBatchOperationCompleted = AddressOf Me.OnMCreateBatchOperationCompleted
            End If
            Me.InvokeAsync("MCreateBatch", New Object() {logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1}, Me.MCreateBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnMCreateBatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.MCreateBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MCreateBatchCompleted(Me, New MCreateBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as MCreateBatch, but the reply is a single Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/CreateBatch", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateBatch(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, <System.Xml.Serialization.XmlElementAttribute("getSenderID")> ByVal getSenderID1 As String) As Integer
            Dim results() As Object = Me.Invoke("CreateBatch", New Object() {logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub CreateBatchAsync(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, ByVal getSenderID1 As String)
            Me.CreateBatchAsync(logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts CreateBatch asynchronously. Cancelling through CancelAsync stops waiting for the
        ''' reply; it does not tell the server to undo anything.
        ''' </summary>
        Public Overloads Sub CreateBatchAsync(ByVal logID As String, ByVal smsMessage As String, ByVal Lang As String, ByVal sendDate As Date, ByVal ReceiverNumbers() As String, ByVal MessageType As Integer, ByVal getSenderID1 As String, ByVal userState As Object)
            If (Me.CreateBatchOperationCompleted Is Nothing) Then
                Me.CreateBatchOperationCompleted = AddressOf Me.OnCreateBatchOperationCompleted
            End If
            Me.InvokeAsync("CreateBatch", New Object() {logID, smsMessage, Lang, sendDate, ReceiverNumbers, MessageType, getSenderID1}, Me.CreateBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateBatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateBatchCompleted(Me, New CreateBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the batch is identified by an Integer BatchId, after the LogId string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/UpdateBatchStatus", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateBatchStatus(ByVal LogId As String, ByVal BatchId As Integer) As Integer
            Dim results() As Object = Me.Invoke("UpdateBatchStatus", New Object() {LogId, BatchId})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateBatchStatusAsync(ByVal LogId As String, ByVal BatchId As Integer)
            Me.UpdateBatchStatusAsync(LogId, BatchId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The BatchId value is boxed into the request array, in the same position as in the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub UpdateBatchStatusAsync(ByVal LogId As String, ByVal BatchId As Integer, ByVal userState As Object)
            If (Me.UpdateBatchStatusOperationCompleted Is Nothing) Then
                Me.UpdateBatchStatusOperationCompleted = AddressOf Me.OnUpdateBatchStatusOperationCompleted
            End If
            Me.InvokeAsync("UpdateBatchStatus", New Object() {LogId, BatchId}, Me.UpdateBatchStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateBatchStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateBatchStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateBatchStatusCompleted(Me, New UpdateBatchStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a session identifier and returns a Boolean unboxed from the first result slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/isAlive", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function isAlive(ByVal sessionID As String) As Boolean
            Dim results() As Object = Me.Invoke("isAlive", New Object() {sessionID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub isAliveAsync(ByVal sessionID As String)
            Me.isAliveAsync(sessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of isAlive. A transport failure shows up in the event's Error rather than as
        ''' a False result.
        ''' </summary>
        Public Overloads Sub isAliveAsync(ByVal sessionID As String, ByVal userState As Object)
            If (Me.isAliveOperationCompleted Is Nothing) Then
                Me.isAliveOperationCompleted = AddressOf Me.OnisAliveOperationCompleted
            End If
            Me.InvokeAsync("isAlive", New Object() {sessionID}, Me.isAliveOperationCompleted, userState)
        End Sub
        
        Private Sub OnisAliveOperationCompleted(ByVal arg As Object)
            If (Not (Me.isAliveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent isAliveCompleted(Me, New isAliveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet. The XML serializer reads the embedded schema and data from the
        ''' response to rebuild the tables on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/GetContacts", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetContacts(ByVal logID As String, ByVal passkey As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetContacts", New Object() {logID, passkey})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetContactsAsync(ByVal logID As String, ByVal passkey As String)
            Me.GetContactsAsync(logID, passkey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of GetContacts. The DataSet is built on the completion path, before the event
        ''' is raised.
        ''' </summary>
        Public Overloads Sub GetContactsAsync(ByVal logID As String, ByVal passkey As String, ByVal userState As Object)
            If (Me.GetContactsOperationCompleted Is Nothing) Then
                Me.GetContactsOperationCompleted = AddressOf Me.OnGetContactsOperationCompleted
            End If
            Me.InvokeAsync("GetContacts", New Object() {logID, passkey}, Me.GetContactsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetContactsCompleted(Me, New GetContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet, with its schema and every table, as the first request element.
        ''' The reply is a single String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/SaveAppContacts", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveAppContacts(ByVal DSContacts As System.Data.DataSet, ByVal passkey As String) As String
            Dim results() As Object = Me.Invoke("SaveAppContacts", New Object() {DSContacts, passkey})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SaveAppContactsAsync(ByVal DSContacts As System.Data.DataSet, ByVal passkey As String)
            Me.SaveAppContactsAsync(DSContacts, passkey, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataSet is serialized when the request is written, not when this overload is called.
        ''' Changes made to it before then may still be sent.
        ''' </summary>
        Public Overloads Sub SaveAppContactsAsync(ByVal DSContacts As System.Data.DataSet, ByVal passkey As String, ByVal userState As Object)
            If (Me.SaveAppContactsOperationCompleted Is Nothing) Then
                Me.SaveAppContactsOperationCompleted = AddressOf Me.OnSaveAppContactsOperationCompleted
            End If
            Me.InvokeAsync("SaveAppContacts", New Object() {DSContacts, passkey}, Me.SaveAppContactsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAppContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveAppContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAppContactsCompleted(Me, New SaveAppContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most batch operations here, batchid is a String. The result is a standalone
        ''' DataTable rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/GetDeliveryReport", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeliveryReport(ByVal batchid As String, ByVal mobile As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetDeliveryReport", New Object() {batchid, mobile})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetDeliveryReportAsync(ByVal batchid As String, ByVal mobile As String)
            Me.GetDeliveryReportAsync(batchid, mobile, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of GetDeliveryReport, with the same two string arguments.
        ''' </summary>
        Public Overloads Sub GetDeliveryReportAsync(ByVal batchid As String, ByVal mobile As String, ByVal userState As Object)
            If (Me.GetDeliveryReportOperationCompleted Is Nothing) Then
                Me.GetDeliveryReportOperationCompleted = AddressOf Me.OnGetDeliveryReportOperationCompleted
            End If
            Me.InvokeAsync("GetDeliveryReport", New Object() {batchid, mobile}, Me.GetDeliveryReportOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDeliveryReportOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDeliveryReportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDeliveryReportCompleted(Me, New GetDeliveryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as GetDeliveryReport and returns the same kind of table, but goes
        ''' to a separate SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/GetDeliveryReportWithAllStatus", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeliveryReportWithAllStatus(ByVal batchid As String, ByVal mobile As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetDeliveryReportWithAllStatus", New Object() {batchid, mobile})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetDeliveryReportWithAllStatusAsync(ByVal batchid As String, ByVal mobile As String)
            Me.GetDeliveryReportWithAllStatusAsync(batchid, mobile, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetDeliveryReportWithAllStatus. Its completion is routed to its own event, not to
        ''' GetDeliveryReportCompleted.
        ''' </summary>
        Public Overloads Sub GetDeliveryReportWithAllStatusAsync(ByVal batchid As String, ByVal mobile As String, ByVal userState As Object)
            If (Me.GetDeliveryReportWithAllStatusOperationCompleted Is Nothing) Then
                Me.GetDeliveryReportWithAllStatusOperationCompleted = AddressOf Me.OnGetDeliveryReportWithAllStatusOperationCompleted
            End If
            Me.InvokeAsync("GetDeliveryReportWithAllStatus", New Object() {batchid, mobile}, Me.GetDeliveryReportWithAllStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDeliveryReportWithAllStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDeliveryReportWithAllStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDeliveryReportWithAllStatusCompleted(Me, New GetDeliveryReportWithAllStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes logID and passkey and returns one String from the first result slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/returnAllServerID", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function returnAllServerID(ByVal logID As String, ByVal passkey As String) As String
            Dim results() As Object = Me.Invoke("returnAllServerID", New Object() {logID, passkey})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub returnAllServerIDAsync(ByVal logID As String, ByVal passkey As String)
            Me.returnAllServerIDAsync(logID, passkey, Nothing)
        End Sub
        
        Public Overloads Sub returnAllServerIDAsync(ByVal logID As String, ByVal passkey As String, ByVal userState As Object)
            If (Me.returnAllServerIDOperationCompleted Is Nothing) Then
                Me.returnAllServerIDOperationCompleted = AddressOf Me.OnreturnAllServerIDOperationCompleted
            End If
            Me.InvokeAsync("returnAllServerID", New Object() {logID, passkey}, Me.returnAllServerIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnreturnAllServerIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.returnAllServerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent returnAllServerIDCompleted(Me, New returnAllServerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter pair and return type as returnAllServerID, sent under its own action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/returnAllGroupServerID", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function returnAllGroupServerID(ByVal logID As String, ByVal passkey As String) As String
            Dim results() As Object = Me.Invoke("returnAllGroupServerID", New Object() {logID, passkey})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub returnAllGroupServerIDAsync(ByVal logID As String, ByVal passkey As String)
            Me.returnAllGroupServerIDAsync(logID, passkey, Nothing)
        End Sub
        
        Public Overloads Sub returnAllGroupServerIDAsync(ByVal logID As String, ByVal passkey As String, ByVal userState As Object)
            If (Me.returnAllGroupServerIDOperationCompleted Is Nothing) Then
                Me.returnAllGroupServerIDOperationCompleted = AddressOf Me.OnreturnAllGroupServerIDOperationCompleted
            End If
            Me.InvokeAsync("returnAllGroupServerID", New Object() {logID, passkey}, Me.returnAllGroupServerIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnreturnAllGroupServerIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.returnAllGroupServerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent returnAllGroupServerIDCompleted(Me, New returnAllGroupServerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataSet in and DataSet out. The operation name is spelled SaveAppContactGoup, and the
        ''' string passed to Invoke must match that spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/SaveAppContactGoup", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveAppContactGoup(ByVal DSContacts As System.Data.DataSet, ByVal passkey As String) As System.Data.DataSet
            ' The request carries DSContacts and passkey. The reply is a new DataSet deserialized
            ' from the response, separate from the instance sent.
            Dim results() As Object = Me.Invoke("SaveAppContactGoup", New Object() {DSContacts, passkey})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaveAppContactGoupAsync(ByVal DSContacts As System.Data.DataSet, ByVal passkey As String)
            Me.SaveAppContactGoupAsync(DSContacts, passkey, Nothing)
        End Sub
        
        Public Overloads Sub SaveAppContactGoupAsync(ByVal DSContacts As System.Data.DataSet, ByVal passkey As String, ByVal userState As Object)
            If (Me.SaveAppContactGoupOperationCompleted Is Nothing) Then
                Me.SaveAppContactGoupOperationCompleted = AddressOf Me.OnSaveAppContactGoupOperationCompleted
            End If
            Me.InvokeAsync("SaveAppContactGoup", New Object() {DSContacts, passkey}, Me.SaveAppContactGoupOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveAppContactGoupOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveAppContactGoupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveAppContactGoupCompleted(Me, New SaveAppContactGoupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a DataSet followed by session and passkey strings, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/UpdatePhoneBook", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePhoneBook(ByVal ds As System.Data.DataSet, ByVal session As String, ByVal passkey As String) As Boolean
            Dim results() As Object = Me.Invoke("UpdatePhoneBook", New Object() {ds, session, passkey})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdatePhoneBookAsync(ByVal ds As System.Data.DataSet, ByVal session As String, ByVal passkey As String)
            Me.UpdatePhoneBookAsync(ds, session, passkey, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of UpdatePhoneBook, with the three arguments in the same order.
        ''' </summary>
        Public Overloads Sub UpdatePhoneBookAsync(ByVal ds As System.Data.DataSet, ByVal session As String, ByVal passkey As String, ByVal userState As Object)
            If (Me.UpdatePhoneBookOperationCompleted Is Nothing) Then
                Me.UpdatePhoneBookOperationCompleted = AddressOf Me.OnUpdatePhoneBookOperationCompleted
            End If
            Me.InvokeAsync("UpdatePhoneBook", New Object() {ds, session, passkey}, Me.UpdatePhoneBookOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePhoneBookOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatePhoneBookCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePhoneBookCompleted(Me, New UpdatePhoneBookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five string arguments, all passed as text. The server sees them only by element name and
        ''' position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/DeleteContact_Group", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteContact_Group(ByVal GroupIdStr As String, ByVal ContactIdStr As String, ByVal ContactGroupContactIdStr As String, ByVal SessionLogIn As String, ByVal passkey As String) As Boolean
            ' The order in the array must follow the declared parameters, because all five are
            ' Strings and the compiler cannot catch a swap.
            Dim results() As Object = Me.Invoke("DeleteContact_Group", New Object() {GroupIdStr, ContactIdStr, ContactGroupContactIdStr, SessionLogIn, passkey})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteContact_GroupAsync(ByVal GroupIdStr As String, ByVal ContactIdStr As String, ByVal ContactGroupContactIdStr As String, ByVal SessionLogIn As String, ByVal passkey As String)
            Me.DeleteContact_GroupAsync(GroupIdStr, ContactIdStr, ContactGroupContactIdStr, SessionLogIn, passkey, Nothing)
        End Sub
        
        Public Overloads Sub DeleteContact_GroupAsync(ByVal GroupIdStr As String, ByVal ContactIdStr As String, ByVal ContactGroupContactIdStr As String, ByVal SessionLogIn As String, ByVal passkey As String, ByVal userState As Object)
            If (Me.DeleteContact_GroupOperationCompleted Is Nothing) Then
                Me.DeleteContact_GroupOperationCompleted = AddressOf Me.OnDeleteContact_GroupOperationCompleted
            End If
            Me.InvokeAsync("DeleteContact_Group", New Object() {GroupIdStr, ContactIdStr, ContactGroupContactIdStr, SessionLogIn, passkey}, Me.DeleteContact_GroupOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteContact_GroupOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteContact_GroupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteContact_GroupCompleted(Me, New DeleteContact_GroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation whose wrapped request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/GetLastVersion", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLastVersion() As String
            ' New Object(-1) {} is a zero-length array (upper bound -1). Invoke still requires an
            ' array even when there are no parameters.
            Dim results() As Object = Me.Invoke("GetLastVersion", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetLastVersionAsync()
            Me.GetLastVersionAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetLastVersionAsync(ByVal userState As Object)
            If (Me.GetLastVersionOperationCompleted Is Nothing) Then
                Me.GetLastVersionOperationCompleted = AddressOf Me.OnGetLastVersionOperationCompleted
            End If
            ' The async form passes the same empty array.
            Me.InvokeAsync("GetLastVersion", New Object(-1) {}, Me.GetLastVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLastVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLastVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLastVersionCompleted(Me, New GetLastVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also parameterless, but returns a string array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/GetUpdate", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdate() As String()
            Dim results() As Object = Me.Invoke("GetUpdate", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetUpdateAsync()
            Me.GetUpdateAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetUpdateAsync(ByVal userState As Object)
            If (Me.GetUpdateOperationCompleted Is Nothing) Then
                Me.GetUpdateOperationCompleted = AddressOf Me.OnGetUpdateOperationCompleted
            End If
            Me.InvokeAsync("GetUpdate", New Object(-1) {}, Me.GetUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUpdateCompleted(Me, New GetUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a String and an Integer BatchId, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/GetBatchStatus", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBatchStatus(ByVal str As String, ByVal BatchId As Integer) As Boolean
            Dim results() As Object = Me.Invoke("GetBatchStatus", New Object() {str, BatchId})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetBatchStatusAsync(ByVal str As String, ByVal BatchId As Integer)
            Me.GetBatchStatusAsync(str, BatchId, Nothing)
        End Sub
        
        Public Overloads Sub GetBatchStatusAsync(ByVal str As String, ByVal BatchId As Integer, ByVal userState As Object)
            If (Me.GetBatchStatusOperationCompleted Is Nothing) Then
                Me.GetBatchStatusOperationCompleted = AddressOf Me.OnGetBatchStatusOperationCompleted
            End If
            Me.InvokeAsync("GetBatchStatus", New Object() {str, BatchId}, Me.GetBatchStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBatchStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBatchStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBatchStatusCompleted(Me, New GetBatchStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameter order is batchId then logId, the reverse of most operations here. The array
        ''' below follows that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/deleteSMS", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function deleteSMS(ByVal batchId As Integer, ByVal logId As String) As Integer
            ' Because the two values have different types, a swapped order in the array would fail
            ' during serialization rather than silently send wrong values.
            Dim results() As Object = Me.Invoke("deleteSMS", New Object() {batchId, logId})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub deleteSMSAsync(ByVal batchId As Integer, ByVal logId As String)
            Me.deleteSMSAsync(batchId, logId, Nothing)
        End Sub
        
        Public Overloads Sub deleteSMSAsync(ByVal batchId As Integer, ByVal logId As String, ByVal userState As Object)
            If (Me.deleteSMSOperationCompleted Is Nothing) Then
                Me.deleteSMSOperationCompleted = AddressOf Me.OndeleteSMSOperationCompleted
            End If
            Me.InvokeAsync("deleteSMS", New Object() {batchId, logId}, Me.deleteSMSOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteSMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteSMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteSMSCompleted(Me, New deleteSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the message by batchId alone, with no logId, and sends a new date and text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/UpdateMessage", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMessage(ByVal batchId As Integer, ByVal datesms As Date, ByVal textsms As String) As Integer
            Dim results() As Object = Me.Invoke("UpdateMessage", New Object() {batchId, datesms, textsms})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateMessageAsync(ByVal batchId As Integer, ByVal datesms As Date, ByVal textsms As String)
            Me.UpdateMessageAsync(batchId, datesms, textsms, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of UpdateMessage. datesms is serialized in the same way as in the blocking
        ''' call.
        ''' </summary>
        Public Overloads Sub UpdateMessageAsync(ByVal batchId As Integer, ByVal datesms As Date, ByVal textsms As String, ByVal userState As Object)
            If (Me.UpdateMessageOperationCompleted Is Nothing) Then
                Me.UpdateMessageOperationCompleted = AddressOf Me.OnUpdateMessageOperationCompleted
            End If
            Me.InvokeAsync("UpdateMessage", New Object() {batchId, datesms, textsms}, Me.UpdateMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMessageOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateMessageCompleted(Me, New UpdateMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends UpdateMessage with a LogId in front and a Senderid at the end. That makes five
        ''' values, ordered as declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/UpdateMessageWithSenderId", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMessageWithSenderId(ByVal LogId As String, ByVal batchId As Integer, ByVal datesms As Date, ByVal textsms As String, ByVal Senderid As String) As Integer
            Dim results() As Object = Me.Invoke("UpdateMessageWithSenderId", New Object() {LogId, batchId, datesms, textsms, Senderid})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateMessageWithSenderIdAsync(ByVal LogId As String, ByVal batchId As Integer, ByVal datesms As Date, ByVal textsms As String, ByVal Senderid As String)
            Me.UpdateMessageWithSenderIdAsync(LogId, batchId, datesms, textsms, Senderid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async array must keep LogId first and Senderid last, matching the blocking method.
        ''' </summary>
        Public Overloads Sub UpdateMessageWithSenderIdAsync(ByVal LogId As String, ByVal batchId As Integer, ByVal datesms As Date, ByVal textsms As String, ByVal Senderid As String, ByVal userState As Object)
            If (Me.UpdateMessageWithSenderIdOperationCompleted Is Nothing) Then
                Me.UpdateMessageWithSenderIdOperationCompleted = AddressOf Me.OnUpdateMessageWithSenderIdOperationCompleted
            End If
            Me.InvokeAsync("UpdateMessageWithSenderId", New Object() {LogId, batchId, datesms, textsms, Senderid}, Me.UpdateMessageWithSenderIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMessageWithSenderIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMessageWithSenderIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateMessageWithSenderIdCompleted(Me, New UpdateMessageWithSenderIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a log identifier and a batch number, and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/UpdateMessageOrigine", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMessageOrigine(ByVal logid As String, ByVal batchId As Integer) As Integer
            Dim results() As Object = Me.Invoke("UpdateMessageOrigine", New Object() {logid, batchId})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateMessageOrigineAsync(ByVal logid As String, ByVal batchId As Integer)
            Me.UpdateMessageOrigineAsync(logid, batchId, Nothing)
        End Sub
        
        Public Overloads Sub UpdateMessageOrigineAsync(ByVal logid As String, ByVal batchId As Integer, ByVal userState As Object)
            If (Me.UpdateMessageOrigineOperationCompleted Is Nothing) Then
                Me.UpdateMessageOrigineOperationCompleted = AddressOf Me.OnUpdateMessageOrigineOperationCompleted
            End If
            Me.InvokeAsync("UpdateMessageOrigine", New Object() {logid, batchId}, Me.UpdateMessageOrigineOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMessageOrigineOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMessageOrigineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateMessageOrigineCompleted(Me, New UpdateMessageOrigineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds an Integer Status after the batch number. Status values are passed through exactly
        ''' as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/UpdateMessageChangeStatus", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMessageChangeStatus(ByVal logid As String, ByVal batchId As Integer, ByVal Status As Integer) As Integer
            Dim results() As Object = Me.Invoke("UpdateMessageChangeStatus", New Object() {logid, batchId, Status})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateMessageChangeStatusAsync(ByVal logid As String, ByVal batchId As Integer, ByVal Status As Integer)
            Me.UpdateMessageChangeStatusAsync(logid, batchId, Status, Nothing)
        End Sub
        
        Public Overloads Sub UpdateMessageChangeStatusAsync(ByVal logid As String, ByVal batchId As Integer, ByVal Status As Integer, ByVal userState As Object)
            If (Me.UpdateMessageChangeStatusOperationCompleted Is Nothing) Then
                Me.UpdateMessageChangeStatusOperationCompleted = AddressOf Me.OnUpdateMessageChangeStatusOperationCompleted
            End If
            Me.InvokeAsync("UpdateMessageChangeStatus", New Object() {logid, batchId, Status}, Me.UpdateMessageChangeStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMessageChangeStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMessageChangeStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateMessageChangeStatusCompleted(Me, New UpdateMessageChangeStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as UpdateMessageOrigine. It returns an Integer, unlike GetBatchStatus, which
        ''' returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/GetStatusOfBatch", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusOfBatch(ByVal logid As String, ByVal batchId As Integer) As Integer
            Dim results() As Object = Me.Invoke("GetStatusOfBatch", New Object() {logid, batchId})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetStatusOfBatchAsync(ByVal logid As String, ByVal batchId As Integer)
            Me.GetStatusOfBatchAsync(logid, batchId, Nothing)
        End Sub
        
        Public Overloads Sub GetStatusOfBatchAsync(ByVal logid As String, ByVal batchId As Integer, ByVal userState As Object)
            If (Me.GetStatusOfBatchOperationCompleted Is Nothing) Then
                Me.GetStatusOfBatchOperationCompleted = AddressOf Me.OnGetStatusOfBatchOperationCompleted
            End If
            Me.InvokeAsync("GetStatusOfBatch", New Object() {logid, batchId}, Me.GetStatusOfBatchOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStatusOfBatchOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusOfBatchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusOfBatchCompleted(Me, New GetStatusOfBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a Date and returns a string array. The XML serializer writes a Date of kind Local
        ''' with its UTC offset, a Utc value with a Z suffix, and an Unspecified value with no zone.
        ''' What the server receives therefore depends on how the caller built localdate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://webservice.jalnerel.com/CheckDateSync", RequestNamespace:="http://webservice.jalnerel.com/", ResponseNamespace:="http://webservice.jalnerel.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckDateSync(ByVal localdate As Date) As String()
            Dim results() As Object = Me.Invoke("CheckDateSync", New Object() {localdate})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub CheckDateSyncAsync(ByVal localdate As Date)
            Me.CheckDateSyncAsync(localdate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of CheckDateSync. The date is captured when the request is built.
        ''' </summary>
        Public Overloads Sub CheckDateSyncAsync(ByVal localdate As Date, ByVal userState As Object)
            If (Me.CheckDateSyncOperationCompleted Is Nothing) Then
                Me.CheckDateSyncOperationCompleted = AddressOf Me.OnCheckDateSyncOperationCompleted
            End If
            Me.InvokeAsync("CheckDateSync", New Object() {localdate}, Me.CheckDateSyncOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckDateSyncOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckDateSyncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckDateSyncCompleted(Me, New CheckDateSyncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call that was started with this userState. Its completed event
        ''' is then raised with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for credential purposes: only a host named
        ''' localhost, in any letter case, on port 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or String.Empty count as not local. The Url setter depends on this when the
            ' base URL has not been set yet.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed address.
            ' That exception escapes from both the constructor and the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Examples: localhost on port 8080 gives True; localhost with no explicit port over
            ' HTTP uses port 80 and gives False; any other host on 8080 gives False. Only the host
            ' name is compared, so a numeric loopback address is not matched.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every address that fails either test falls through to False.
            Return false
        End Function
    End Class
    
End Namespace
