Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.calletix
    
    ''' <summary>
    ''' Exposes each operation of a remote SOAP web service as a blocking Function plus two Async
    ''' overloads, all sent through the base SoapHttpClientProtocol. A blocking call packs its
    ''' arguments into an Object array, posts them under the operation's name and casts the first
    ''' reply element to the declared type. An async call stores a completion delegate once per
    ''' operation, queues the request and, when the reply arrives, raises the matching Completed
    ''' event only if something is subscribed. The shadowing Url and UseDefaultCredentials
    ''' properties share one flag, so default credentials switched on for a localhost endpoint are
    ''' dropped when the endpoint moves elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebServicesSoap", [Namespace]:="http://www.Calletix.com/webservices")>  _
    Public Class WebServices
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these SendOrPostCallback fields stays Nothing until the first Async call of its
        ''' own operation stores a delegate to the matching private completion handler there; every
        ''' later call of that operation reuses the same delegate instead of building a new one.
        ''' </summary>
        Private VersionCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only AccountBalanceAsync writes and reads this field, so two different operations in
        ''' flight at the same time never share or overwrite each other's callback.
        ''' </summary>
        Private AccountBalanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDownloadURLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used only by the KeyCheckV3 async path; KeyCheckV3 and ActivateLicenseV3 take the same
        ''' argument type but keep separate callback fields and separate events.
        ''' </summary>
        Private KeyCheckV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateLicenseV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateLicenseConfirmV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeActivateLicenseV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConnectionTestV3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailSupportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailBobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LS_IsLicenseNameValidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The RS_ fields follow the same one-delegate-per-operation rule; a second pending RS_
        ''' call of the same operation reuses this delegate, and its userState is what tells the two
        ''' completions apart.
        ''' </summary>
        Private RS_GetServerPacketSizeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_IsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_IsSessionActiveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_PacketGetNextOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_PacketGetReadyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_PacketSendOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_PacketSendReadyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_SessionBeginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_SessionEndOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RS_SessionStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private WhatsMyIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoteServicesInterfaceVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PacketReceiveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PacketSendOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PacketSwapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InterfaceVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SN_ group keeps its own fields in the same scheme; nothing here limits how many SN_
        ''' calls may be pending at once.
        ''' </summary>
        Private SN_CloseChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_GetChannelModeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_GetKJCustomerIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_GetNextSlipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_IsChannelActiveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_IsLoginValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_OpenChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_SendCommandSlipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_SendSlipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_SendSlipWithLocationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_SetChannelModeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SN_SlipsWaitingCountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SL_ account operations close the list of callback fields; each is set lazily by its
        ''' own Async overload and is never reset to Nothing.
        ''' </summary>
        Private SL_IsEmailValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SL_IsLoginValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SL_GetAccountExpDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SL_IsAccountExpiredOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SL_GetAccountNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SL_SetAccountNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once anyone assigns UseDefaultCredentials through this class's shadowing property,
        ''' or when the constructor starts on a non-local endpoint; the Url setter only clears
        ''' default credentials while this is False, so a caller's own choice is never overwritten.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from the application settings and applies it through the shadowing
        ''' Url property; the credential rule is decided here from that first URL and then kept up
        ''' by the Url and UseDefaultCredentials setters.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadow setter below, whose clearing branch needs
            ' the previous URL to be local; a settings value that is non-empty but not an absolute
            ' URI makes IsLocalFileSystemWebService throw UriFormatException during construction.
            Me.Url = My.MySettings.Default.File_Synchronizer_com_calletix_WebServices
            ' Example: a setting of localhost on port 8080 passes the check (8080 is at least
            ' 1024), so default credentials are turned on; on port 80 or any other host the Else
            ' branch runs instead.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadow property also sets the explicit flag to True, which
                ' is why the next line must run after it and put the flag back to False; with the
                ' two lines swapped the Url setter could never drop these automatic credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local start the flag is fixed True, so for this instance the Url
                ' setter never touches credentials, even if Url is later pointed at localhost and
                ' then moved away again.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides rather than overrides, so code holding this object in a variable typed as
        ''' the base protocol class reaches the base Url directly and skips the credential handling
        ''' in this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' MyBase.Url is read before the assignment at the end, so the test compares the
                ' old endpoint with the incoming value. All three parts must hold: old URL local,
                ' credentials only set automatically, new URL not local. Example: localhost:8080
                ' to a remote host clears them; localhost:8080 to localhost:9090 keeps them.
                ' Because AndAlso stops early, a malformed new value is only parsed, and can only
                ' throw UriFormatException, when the first two parts are true.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' MyBase is used so the explicit flag stays False; going through the shadow
                    ' property here would record the change as the caller's own and freeze it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The endpoint is replaced whether or not credentials changed; a Nothing value
                ' counts as non-local, so setting Url to Nothing from an automatic localhost setup
                ' also clears the credentials.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, True or False, marks the setting as chosen by the
        ''' caller, after which changing Url never alters it again.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is written first and the flag second; the constructor relies on
                ' this order when it resets the flag straight after assigning through this
                ' property.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised only from its private completion handler; Visual Basic
        ''' keeps a hidden delegate field named after the event with the suffix Event, and the
        ''' handlers test that field so nothing is built when no one has subscribed.
        ''' </summary>
        Public Event VersionCheckCompleted As VersionCheckCompletedEventHandler
        
        ''' <summary>
        ''' With no subscriber, the AccountBalance reply, including any error it carries, is dropped
        ''' by the handler without notice.
        ''' </summary>
        Public Event AccountBalanceCompleted As AccountBalanceCompletedEventHandler
        
        Public Event GetDownloadURLCompleted As GetDownloadURLCompletedEventHandler
        
        Public Event KeyCheckV3Completed As KeyCheckV3CompletedEventHandler
        
        Public Event ActivateLicenseV3Completed As ActivateLicenseV3CompletedEventHandler
        
        Public Event ActivateLicenseConfirmV3Completed As ActivateLicenseConfirmV3CompletedEventHandler
        
        Public Event DeActivateLicenseV3Completed As DeActivateLicenseV3CompletedEventHandler
        
        Public Event ConnectionTestV3Completed As ConnectionTestV3CompletedEventHandler
        
        Public Event CheckKeyCompleted As CheckKeyCompletedEventHandler
        
        Public Event EmailSupportCompleted As EmailSupportCompletedEventHandler
        
        Public Event EmailBobCompleted As EmailBobCompletedEventHandler
        
        Public Event LS_IsLicenseNameValidCompleted As LS_IsLicenseNameValidCompletedEventHandler
        
        ''' <summary>
        ''' Like every event here, this one is raised on the synchronization context captured when
        ''' the Async call started, so handlers for calls begun on the Windows Forms UI thread run
        ''' on that thread and may touch controls.
        ''' </summary>
        Public Event RS_GetServerPacketSizeCompleted As RS_GetServerPacketSizeCompletedEventHandler
        
        Public Event RS_IsEnabledCompleted As RS_IsEnabledCompletedEventHandler
        
        Public Event RS_IsSessionActiveCompleted As RS_IsSessionActiveCompletedEventHandler
        
        Public Event RS_PacketGetNextCompleted As RS_PacketGetNextCompletedEventHandler
        
        Public Event RS_PacketGetReadyCompleted As RS_PacketGetReadyCompletedEventHandler
        
        Public Event RS_PacketSendCompleted As RS_PacketSendCompletedEventHandler
        
        Public Event RS_PacketSendReadyCompleted As RS_PacketSendReadyCompletedEventHandler
        
        Public Event RS_SessionBeginCompleted As RS_SessionBeginCompletedEventHandler
        
        Public Event RS_SessionEndCompleted As RS_SessionEndCompletedEventHandler
        
        Public Event RS_SessionStatusCompleted As RS_SessionStatusCompletedEventHandler
        
        Public Event WhatsMyIPCompleted As WhatsMyIPCompletedEventHandler
        
        Public Event RemoteServicesInterfaceVersionCompleted As RemoteServicesInterfaceVersionCompletedEventHandler
        
        Public Event PacketReceiveCompleted As PacketReceiveCompletedEventHandler
        
        Public Event PacketSendCompleted As PacketSendCompletedEventHandler
        
        Public Event PacketSwapCompleted As PacketSwapCompletedEventHandler
        
        Public Event InterfaceVersionCompleted As InterfaceVersionCompletedEventHandler
        
        ''' <summary>
        ''' The SN_ events follow the same pattern; a handler distinguishes overlapping calls of one
        ''' operation only through the UserState it gets back.
        ''' </summary>
        Public Event SN_CloseChannelCompleted As SN_CloseChannelCompletedEventHandler
        
        Public Event SN_GetChannelModeCompleted As SN_GetChannelModeCompletedEventHandler
        
        Public Event SN_GetKJCustomerIDCompleted As SN_GetKJCustomerIDCompletedEventHandler
        
        Public Event SN_GetNextSlipCompleted As SN_GetNextSlipCompletedEventHandler
        
        Public Event SN_IsChannelActiveCompleted As SN_IsChannelActiveCompletedEventHandler
        
        Public Event SN_IsLoginValidCompleted As SN_IsLoginValidCompletedEventHandler
        
        Public Event SN_OpenChannelCompleted As SN_OpenChannelCompletedEventHandler
        
        Public Event SN_SendCommandSlipCompleted As SN_SendCommandSlipCompletedEventHandler
        
        Public Event SN_SendSlipCompleted As SN_SendSlipCompletedEventHandler
        
        Public Event SN_SendSlipWithLocationCompleted As SN_SendSlipWithLocationCompletedEventHandler
        
        Public Event SN_SetChannelModeCompleted As SN_SetChannelModeCompletedEventHandler
        
        Public Event SN_SlipsWaitingCountCompleted As SN_SlipsWaitingCountCompletedEventHandler
        
        ''' <summary>
        ''' The SL_ events close the list and work exactly like the others: one event per operation,
        ''' raised once per completed, failed or cancelled async call.
        ''' </summary>
        Public Event SL_IsEmailValidCompleted As SL_IsEmailValidCompletedEventHandler
        
        Public Event SL_IsLoginValidCompleted As SL_IsLoginValidCompletedEventHandler
        
        Public Event SL_GetAccountExpDateCompleted As SL_GetAccountExpDateCompletedEventHandler
        
        Public Event SL_IsAccountExpiredCompleted As SL_IsAccountExpiredCompletedEventHandler
        
        Public Event SL_GetAccountNameCompleted As SL_GetAccountNameCompletedEventHandler
        
        Public Event SL_SetAccountNameCompleted As SL_SetAccountNameCompletedEventHandler
        
        ''' <summary>
        ''' Sends ProductID as the single child of the wrapped request element and returns the reply
        ''' as VersionInfo. The string given to Invoke has to stay equal to this Function's name,
        ''' because the base class uses that name to find the method's SOAP action, namespaces and
        ''' parameter list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/VersionCheck", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersionCheck(ByVal ProductID As String) As VersionInfo
            ' Invoke blocks the calling thread until the reply is parsed; a SOAP fault surfaces as
            ' a SoapException and a transport failure as a WebException, and neither is caught
            ' here.
            Dim results() As Object = Me.Invoke("VersionCheck", New Object() {ProductID})
            ' The results array holds the return value at index 0 and would hold out or ByRef
            ' values after it; no operation in this class declares such parameters, so index 0 is
            ' the only element any of them reads.
            Return CType(results(0),VersionInfo)
        End Function
        
        ''' <summary>
        ''' The short overload passes Nothing as userState, so completions of several calls started
        ''' this way carry no state to tell them apart in the handler.
        ''' </summary>
        Public Overloads Sub VersionCheckAsync(ByVal ProductID As String)
            Me.VersionCheckAsync(ProductID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the callback on first use and hands the request to InvokeAsync, which returns at
        ''' once; the reply later arrives in OnVersionCheckOperationCompleted on the synchronization
        ''' context captured for this call.
        ''' </summary>
        Public Overloads Sub VersionCheckAsync(ByVal ProductID As String, ByVal userState As Object)
            ' The Is Nothing test means the delegate is created once per client instance and then
            ' shared by every later VersionCheckAsync call.
            If (Me.VersionCheckOperationCompleted Is Nothing) Then
                Me.VersionCheckOperationCompleted = AddressOf Me.OnVersionCheckOperationCompleted
            End If
            Me.InvokeAsync("VersionCheck", New Object() {ProductID}, Me.VersionCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs built by the base class; its Results, Error,
        ''' Cancelled and UserState are handed to a VersionCheckCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnVersionCheckOperationCompleted(ByVal arg As Object)
            ' VersionCheckCompletedEvent is the hidden delegate behind the VersionCheckCompleted
            ' event; testing it first skips the cast and the args object when there is no handler.
            If (Not (Me.VersionCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersionCheckCompleted(Me, New VersionCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Email and then password and returns the balance as a Double. In a wrapped literal
        ''' request the child element names come from the parameter names, and XML names are
        ''' case-sensitive, so the lower-case password here must not be renamed to match the
        ''' Password used by other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/AccountBalance", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AccountBalance(ByVal Email As String, ByVal password As String) As Double
            Dim results() As Object = Me.Invoke("AccountBalance", New Object() {Email, password})
            ' CType unboxes the Object holding a Double; under Visual Basic conversion rules a
            ' Nothing result would turn into 0.0 rather than throw.
            Return CType(results(0),Double)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub AccountBalanceAsync(ByVal Email As String, ByVal password As String)
            Me.AccountBalanceAsync(Email, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Object array order must match the declared parameter order, because the serializer
        ''' pairs array elements with parameters by position, not by name.
        ''' </summary>
        Public Overloads Sub AccountBalanceAsync(ByVal Email As String, ByVal password As String, ByVal userState As Object)
            If (Me.AccountBalanceOperationCompleted Is Nothing) Then
                Me.AccountBalanceOperationCompleted = AddressOf Me.OnAccountBalanceOperationCompleted
            End If
            Me.InvokeAsync("AccountBalance", New Object() {Email, password}, Me.AccountBalanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in an AccountBalanceCompletedEventArgs; the Double reply
        ''' stays inside the results array until a handler reads it.
        ''' </summary>
        Private Sub OnAccountBalanceOperationCompleted(ByVal arg As Object)
            If (Not (Me.AccountBalanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AccountBalanceCompleted(Me, New AccountBalanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ProductID and returns the reply element as a String; an absent or nil element
        ''' comes back as Nothing, and CType leaves Nothing as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/GetDownloadURL", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDownloadURL(ByVal ProductID As String) As String
            Dim results() As Object = Me.Invoke("GetDownloadURL", New Object() {ProductID})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form with no userState; a later CancelAsync cannot single out one such call among
        ''' several.
        ''' </summary>
        Public Overloads Sub GetDownloadURLAsync(ByVal ProductID As String)
            Me.GetDownloadURLAsync(ProductID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The first call stores OnGetDownloadURLOperationCompleted in its field; the request then
        ''' runs on a background worker while the caller continues.
        ''' </summary>
        Public Overloads Sub GetDownloadURLAsync(ByVal ProductID As String, ByVal userState As Object)
            If (Me.GetDownloadURLOperationCompleted Is Nothing) Then
                Me.GetDownloadURLOperationCompleted = AddressOf Me.OnGetDownloadURLOperationCompleted
            End If
            Me.InvokeAsync("GetDownloadURL", New Object() {ProductID}, Me.GetDownloadURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetDownloadURLCompleted only when a handler is attached; the Error, Cancelled and
        ''' UserState of the finished call travel with the results.
        ''' </summary>
        Private Sub OnGetDownloadURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDownloadURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDownloadURLCompleted(Me, New GetDownloadURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Posts one objActivateLicenseV3 instance, which XmlSerializer writes as nested elements
        ''' from its public read/write fields and properties, and reads back a Long;
        ''' ActivateLicenseV3 takes the same type, so one filled-in object can serve both calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/KeyCheckV3", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeyCheckV3(ByVal oAL As objActivateLicenseV3) As Long
            Dim results() As Object = Me.Invoke("KeyCheckV3", New Object() {oAL})
            ' A Nothing result would convert to 0 under Visual Basic rules, indistinguishable here
            ' from a real reply of 0.
            Return CType(results(0),Long)
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub KeyCheckV3Async(ByVal oAL As objActivateLicenseV3)
            Me.KeyCheckV3Async(oAL, Nothing)
        End Sub
        
        ''' <summary>
        ''' The object reference is placed into the argument array at call time and serialized later
        ''' when the background request is sent.
        ''' </summary>
        Public Overloads Sub KeyCheckV3Async(ByVal oAL As objActivateLicenseV3, ByVal userState As Object)
            If (Me.KeyCheckV3OperationCompleted Is Nothing) Then
                Me.KeyCheckV3OperationCompleted = AddressOf Me.OnKeyCheckV3OperationCompleted
            End If
            Me.InvokeAsync("KeyCheckV3", New Object() {oAL}, Me.KeyCheckV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the finished KeyCheckV3 call to its own event; subscribers of other events never
        ''' see it.
        ''' </summary>
        Private Sub OnKeyCheckV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.KeyCheckV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KeyCheckV3Completed(Me, New KeyCheckV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same objActivateLicenseV3 shape as KeyCheckV3 but returns a ReturnMessageV3
        ''' object instead of a number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/ActivateLicenseV3", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivateLicenseV3(ByVal oAL As objActivateLicenseV3) As ReturnMessageV3
            Dim results() As Object = Me.Invoke("ActivateLicenseV3", New Object() {oAL})
            ' For a reference type CType is a plain cast, so a missing reply element gives Nothing
            ' rather than an empty ReturnMessageV3; callers must test for it before reading
            ' members.
            Return CType(results(0),ReturnMessageV3)
        End Function
        
        ''' <summary>
        ''' Delegates with Nothing as the userState.
        ''' </summary>
        Public Overloads Sub ActivateLicenseV3Async(ByVal oAL As objActivateLicenseV3)
            Me.ActivateLicenseV3Async(oAL, Nothing)
        End Sub
        
        ''' <summary>
        ''' Registers OnActivateLicenseV3OperationCompleted once, then queues the request under the
        ''' operation name that selects this method's SOAP attribute.
        ''' </summary>
        Public Overloads Sub ActivateLicenseV3Async(ByVal oAL As objActivateLicenseV3, ByVal userState As Object)
            If (Me.ActivateLicenseV3OperationCompleted Is Nothing) Then
                Me.ActivateLicenseV3OperationCompleted = AddressOf Me.OnActivateLicenseV3OperationCompleted
            End If
            Me.InvokeAsync("ActivateLicenseV3", New Object() {oAL}, Me.ActivateLicenseV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Only the cast and the event raise happen here; any SoapException or WebException from
        ''' the request is passed in invokeArgs.Error rather than thrown.
        ''' </summary>
        Private Sub OnActivateLicenseV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateLicenseV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivateLicenseV3Completed(Me, New ActivateLicenseV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike ActivateLicenseV3, the confirm step takes three plain strings, ProductID, KeyName
        ''' and ComputerName, in that order, and returns the same ReturnMessageV3 type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/ActivateLicenseConfirmV3", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivateLicenseConfirmV3(ByVal ProductID As String, ByVal KeyName As String, ByVal ComputerName As String) As ReturnMessageV3
            ' The three strings go out as sibling child elements named after the parameters;
            ' passing them in another order would put each value under the wrong element.
            Dim results() As Object = Me.Invoke("ActivateLicenseConfirmV3", New Object() {ProductID, KeyName, ComputerName})
            Return CType(results(0),ReturnMessageV3)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with no userState.
        ''' </summary>
        Public Overloads Sub ActivateLicenseConfirmV3Async(ByVal ProductID As String, ByVal KeyName As String, ByVal ComputerName As String)
            Me.ActivateLicenseConfirmV3Async(ProductID, KeyName, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback setup as the other operations; the argument array built here is in
        ''' the same order as in the blocking call above.
        ''' </summary>
        Public Overloads Sub ActivateLicenseConfirmV3Async(ByVal ProductID As String, ByVal KeyName As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.ActivateLicenseConfirmV3OperationCompleted Is Nothing) Then
                Me.ActivateLicenseConfirmV3OperationCompleted = AddressOf Me.OnActivateLicenseConfirmV3OperationCompleted
            End If
            Me.InvokeAsync("ActivateLicenseConfirmV3", New Object() {ProductID, KeyName, ComputerName}, Me.ActivateLicenseConfirmV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in ActivateLicenseConfirmV3CompletedEventArgs for any
        ''' handler attached.
        ''' </summary>
        Private Sub OnActivateLicenseConfirmV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateLicenseConfirmV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivateLicenseConfirmV3Completed(Me, New ActivateLicenseConfirmV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same ProductID, KeyName, ComputerName triple in the same order as
        ''' ActivateLicenseConfirmV3 and returns ReturnMessageV3, so one set of values can drive
        ''' both calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/DeActivateLicenseV3", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeActivateLicenseV3(ByVal ProductID As String, ByVal KeyName As String, ByVal ComputerName As String) As ReturnMessageV3
            ' Blocks until the server answers; failures reach the caller as exceptions from
            ' Invoke.
            Dim results() As Object = Me.Invoke("DeActivateLicenseV3", New Object() {ProductID, KeyName, ComputerName})
            Return CType(results(0),ReturnMessageV3)
        End Function
        
        ''' <summary>
        ''' Delegates to the overload that accepts a userState, passing Nothing.
        ''' </summary>
        Public Overloads Sub DeActivateLicenseV3Async(ByVal ProductID As String, ByVal KeyName As String, ByVal ComputerName As String)
            Me.DeActivateLicenseV3Async(ProductID, KeyName, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is set on the first asynchronous call and then reused for every later
        ''' deactivation request from this instance.
        ''' </summary>
        Public Overloads Sub DeActivateLicenseV3Async(ByVal ProductID As String, ByVal KeyName As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.DeActivateLicenseV3OperationCompleted Is Nothing) Then
                Me.DeActivateLicenseV3OperationCompleted = AddressOf Me.OnDeActivateLicenseV3OperationCompleted
            End If
            Me.InvokeAsync("DeActivateLicenseV3", New Object() {ProductID, KeyName, ComputerName}, Me.DeActivateLicenseV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Subscribers receive the outcome through DeActivateLicenseV3CompletedEventArgs; without a
        ''' subscriber the outcome is not kept anywhere.
        ''' </summary>
        Private Sub OnDeActivateLicenseV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.DeActivateLicenseV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeActivateLicenseV3Completed(Me, New DeActivateLicenseV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns ReturnMessageV3.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/ConnectionTestV3", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConnectionTestV3() As ReturnMessageV3
            ' New Object(-1) {} is a zero-length array, because a Visual Basic array bound gives
            ' the upper index and -1 means no elements; the request is then just the empty wrapper
            ' element.
            Dim results() As Object = Me.Invoke("ConnectionTestV3", New Object(-1) {})
            Return CType(results(0),ReturnMessageV3)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ConnectionTestV3Async()
            Me.ConnectionTestV3Async(Nothing)
        End Sub
        
        ''' <summary>
        ''' The async path uses the same zero-length argument array as the blocking call.
        ''' </summary>
        Public Overloads Sub ConnectionTestV3Async(ByVal userState As Object)
            If (Me.ConnectionTestV3OperationCompleted Is Nothing) Then
                Me.ConnectionTestV3OperationCompleted = AddressOf Me.OnConnectionTestV3OperationCompleted
            End If
            Me.InvokeAsync("ConnectionTestV3", New Object(-1) {}, Me.ConnectionTestV3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ConnectionTestV3Completed once per finished call, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnConnectionTestV3OperationCompleted(ByVal arg As Object)
            If (Not (Me.ConnectionTestV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConnectionTestV3Completed(Me, New ConnectionTestV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends ProductCode, RegName and ComputerName and returns a Long. The first element is
        ''' named ProductCode here and ProductID elsewhere; element names follow parameter names, so
        ''' the two must not be unified without the server changing too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/CheckKey", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckKey(ByVal ProductCode As String, ByVal RegName As String, ByVal ComputerName As String) As Long
            Dim results() As Object = Me.Invoke("CheckKey", New Object() {ProductCode, RegName, ComputerName})
            ' As with KeyCheckV3, a Nothing result would convert to 0 under Visual Basic rules.
            Return CType(results(0),Long)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub CheckKeyAsync(ByVal ProductCode As String, ByVal RegName As String, ByVal ComputerName As String)
            Me.CheckKeyAsync(ProductCode, RegName, ComputerName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three strings are boxed into the argument array in declaration order before the
        ''' request is queued.
        ''' </summary>
        Public Overloads Sub CheckKeyAsync(ByVal ProductCode As String, ByVal RegName As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.CheckKeyOperationCompleted Is Nothing) Then
                Me.CheckKeyOperationCompleted = AddressOf Me.OnCheckKeyOperationCompleted
            End If
            Me.InvokeAsync("CheckKey", New Object() {ProductCode, RegName, ComputerName}, Me.CheckKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the Long result to handlers inside CheckKeyCompletedEventArgs.
        ''' </summary>
        Private Sub OnCheckKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckKeyCompleted(Me, New CheckKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends FromEmail, Subject and Message as three string elements and returns the server's
        ''' reply string; no client-side check is made on any of them before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/EmailSupport", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailSupport(ByVal FromEmail As String, ByVal Subject As String, ByVal Message As String) As String
            ' Any of the three strings may be Nothing; XmlSerializer then omits or nils that
            ' element rather than failing on the client.
            Dim results() As Object = Me.Invoke("EmailSupport", New Object() {FromEmail, Subject, Message})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub EmailSupportAsync(ByVal FromEmail As String, ByVal Subject As String, ByVal Message As String)
            Me.EmailSupportAsync(FromEmail, Subject, Message, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the callback once and queues the message; the caller learns the result only
        ''' through EmailSupportCompleted.
        ''' </summary>
        Public Overloads Sub EmailSupportAsync(ByVal FromEmail As String, ByVal Subject As String, ByVal Message As String, ByVal userState As Object)
            If (Me.EmailSupportOperationCompleted Is Nothing) Then
                Me.EmailSupportOperationCompleted = AddressOf Me.OnEmailSupportOperationCompleted
            End If
            Me.InvokeAsync("EmailSupport", New Object() {FromEmail, Subject, Message}, Me.EmailSupportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the reply string and any error to EmailSupportCompletedEventArgs.
        ''' </summary>
        Private Sub OnEmailSupportOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailSupportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmailSupportCompleted(Me, New EmailSupportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmailBob takes the same three strings in the same order as EmailSupport and differs only
        ''' in the operation name and SOAP action it posts to.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/EmailBob", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailBob(ByVal FromEmail As String, ByVal Subject As String, ByVal Message As String) As String
            ' The operation name passed to Invoke must match this Function's name, not
            ' EmailSupport's, or the wrong SOAP action would be looked up.
            Dim results() As Object = Me.Invoke("EmailBob", New Object() {FromEmail, Subject, Message})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub EmailBobAsync(ByVal FromEmail As String, ByVal Subject As String, ByVal Message As String)
            Me.EmailBobAsync(FromEmail, Subject, Message, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own callback field, so an EmailBob call and an EmailSupport call can be
        ''' pending together.
        ''' </summary>
        Public Overloads Sub EmailBobAsync(ByVal FromEmail As String, ByVal Subject As String, ByVal Message As String, ByVal userState As Object)
            If (Me.EmailBobOperationCompleted Is Nothing) Then
                Me.EmailBobOperationCompleted = AddressOf Me.OnEmailBobOperationCompleted
            End If
            Me.InvokeAsync("EmailBob", New Object() {FromEmail, Subject, Message}, Me.EmailBobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises EmailBobCompleted with the reply string once the call ends.
        ''' </summary>
        Private Sub OnEmailBobOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailBobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmailBobCompleted(Me, New EmailBobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends LicenseName and ProductID, in that order, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/LS_IsLicenseNameValid", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LS_IsLicenseNameValid(ByVal LicenseName As String, ByVal ProductID As String) As Boolean
            Dim results() As Object = Me.Invoke("LS_IsLicenseNameValid", New Object() {LicenseName, ProductID})
            ' Under Visual Basic conversion rules a Nothing result would become False, which reads
            ' the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub LS_IsLicenseNameValidAsync(ByVal LicenseName As String, ByVal ProductID As String)
            Me.LS_IsLicenseNameValidAsync(LicenseName, ProductID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback pattern; the two strings go into the array in the same order as the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub LS_IsLicenseNameValidAsync(ByVal LicenseName As String, ByVal ProductID As String, ByVal userState As Object)
            If (Me.LS_IsLicenseNameValidOperationCompleted Is Nothing) Then
                Me.LS_IsLicenseNameValidOperationCompleted = AddressOf Me.OnLS_IsLicenseNameValidOperationCompleted
            End If
            Me.InvokeAsync("LS_IsLicenseNameValid", New Object() {LicenseName, ProductID}, Me.LS_IsLicenseNameValidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the Boolean outcome in LS_IsLicenseNameValidCompletedEventArgs.
        ''' </summary>
        Private Sub OnLS_IsLicenseNameValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.LS_IsLicenseNameValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LS_IsLicenseNameValidCompleted(Me, New LS_IsLicenseNameValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer; like every RS_ operation it takes LicenseName first and the Boolean
        ''' IamMaster second, and the Boolean is written in the request as the XML Schema values
        ''' true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_GetServerPacketSize", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_GetServerPacketSize(ByVal LicenseName As String, ByVal IamMaster As Boolean) As Integer
            Dim results() As Object = Me.Invoke("RS_GetServerPacketSize", New Object() {LicenseName, IamMaster})
            ' A Nothing result would convert to 0 under Visual Basic rules.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_GetServerPacketSizeAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_GetServerPacketSizeAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean is boxed into the argument array alongside the license name.
        ''' </summary>
        Public Overloads Sub RS_GetServerPacketSizeAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_GetServerPacketSizeOperationCompleted Is Nothing) Then
                Me.RS_GetServerPacketSizeOperationCompleted = AddressOf Me.OnRS_GetServerPacketSizeOperationCompleted
            End If
            Me.InvokeAsync("RS_GetServerPacketSize", New Object() {LicenseName, IamMaster}, Me.RS_GetServerPacketSizeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_GetServerPacketSizeCompleted with the Integer result or the error.
        ''' </summary>
        Private Sub OnRS_GetServerPacketSizeOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_GetServerPacketSizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_GetServerPacketSizeCompleted(Me, New RS_GetServerPacketSizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two arguments as the other RS_ calls, returning a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_IsEnabled", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_IsEnabled(ByVal LicenseName As String, ByVal IamMaster As Boolean) As Boolean
            Dim results() As Object = Me.Invoke("RS_IsEnabled", New Object() {LicenseName, IamMaster})
            ' A Nothing result would read as False here.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_IsEnabledAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_IsEnabledAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' Separate callback field from RS_IsSessionActive, though both take the same arguments and
        ''' return the same type.
        ''' </summary>
        Public Overloads Sub RS_IsEnabledAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_IsEnabledOperationCompleted Is Nothing) Then
                Me.RS_IsEnabledOperationCompleted = AddressOf Me.OnRS_IsEnabledOperationCompleted
            End If
            Me.InvokeAsync("RS_IsEnabled", New Object() {LicenseName, IamMaster}, Me.RS_IsEnabledOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_IsEnabledCompleted for any attached handler.
        ''' </summary>
        Private Sub OnRS_IsEnabledOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_IsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_IsEnabledCompleted(Me, New RS_IsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends LicenseName and IamMaster and returns a Boolean; as with RS_IsEnabled, a Nothing
        ''' reply would convert to False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_IsSessionActive", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_IsSessionActive(ByVal LicenseName As String, ByVal IamMaster As Boolean) As Boolean
            Dim results() As Object = Me.Invoke("RS_IsSessionActive", New Object() {LicenseName, IamMaster})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_IsSessionActiveAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_IsSessionActiveAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the request after setting up the callback on first use.
        ''' </summary>
        Public Overloads Sub RS_IsSessionActiveAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_IsSessionActiveOperationCompleted Is Nothing) Then
                Me.RS_IsSessionActiveOperationCompleted = AddressOf Me.OnRS_IsSessionActiveOperationCompleted
            End If
            Me.InvokeAsync("RS_IsSessionActive", New Object() {LicenseName, IamMaster}, Me.RS_IsSessionActiveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_IsSessionActiveCompleted with the Boolean result or the error.
        ''' </summary>
        Private Sub OnRS_IsSessionActiveOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_IsSessionActiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_IsSessionActiveCompleted(Me, New RS_IsSessionActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an RS_Packet object read from the reply; a missing packet element arrives as
        ''' Nothing, since CType on a reference type only casts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_PacketGetNext", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_PacketGetNext(ByVal LicenseName As String, ByVal IamMaster As Boolean) As RS_Packet
            Dim results() As Object = Me.Invoke("RS_PacketGetNext", New Object() {LicenseName, IamMaster})
            Return CType(results(0),RS_Packet)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_PacketGetNextAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_PacketGetNextAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two arguments as the blocking call; the packet reaches the caller only through
        ''' RS_PacketGetNextCompleted.
        ''' </summary>
        Public Overloads Sub RS_PacketGetNextAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_PacketGetNextOperationCompleted Is Nothing) Then
                Me.RS_PacketGetNextOperationCompleted = AddressOf Me.OnRS_PacketGetNextOperationCompleted
            End If
            Me.InvokeAsync("RS_PacketGetNext", New Object() {LicenseName, IamMaster}, Me.RS_PacketGetNextOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the deserialized packet to RS_PacketGetNextCompletedEventArgs.
        ''' </summary>
        Private Sub OnRS_PacketGetNextOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_PacketGetNextCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_PacketGetNextCompleted(Me, New RS_PacketGetNextCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends LicenseName and IamMaster and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_PacketGetReady", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_PacketGetReady(ByVal LicenseName As String, ByVal IamMaster As Boolean) As Boolean
            Dim results() As Object = Me.Invoke("RS_PacketGetReady", New Object() {LicenseName, IamMaster})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_PacketGetReadyAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_PacketGetReadyAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily registers the completion handler, then queues the call.
        ''' </summary>
        Public Overloads Sub RS_PacketGetReadyAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_PacketGetReadyOperationCompleted Is Nothing) Then
                Me.RS_PacketGetReadyOperationCompleted = AddressOf Me.OnRS_PacketGetReadyOperationCompleted
            End If
            Me.InvokeAsync("RS_PacketGetReady", New Object() {LicenseName, IamMaster}, Me.RS_PacketGetReadyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_PacketGetReadyCompleted when the call ends.
        ''' </summary>
        Private Sub OnRS_PacketGetReadyOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_PacketGetReadyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_PacketGetReadyCompleted(Me, New RS_PacketGetReadyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only RS_ operation with a third argument: the RS_Packet is serialized after
        ''' LicenseName and IamMaster, and the reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_PacketSend", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_PacketSend(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal Packet As RS_Packet) As Boolean
            ' The packet is written out at send time from its public fields and properties; a
            ' Nothing packet becomes an omitted or nil element.
            Dim results() As Object = Me.Invoke("RS_PacketSend", New Object() {LicenseName, IamMaster, Packet})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_PacketSendAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal Packet As RS_Packet)
            Me.RS_PacketSendAsync(LicenseName, IamMaster, Packet, Nothing)
        End Sub
        
        ''' <summary>
        ''' The packet reference is stored in the argument array and serialized when the background
        ''' request runs, so changes made to it before then may be what gets sent.
        ''' </summary>
        Public Overloads Sub RS_PacketSendAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal Packet As RS_Packet, ByVal userState As Object)
            If (Me.RS_PacketSendOperationCompleted Is Nothing) Then
                Me.RS_PacketSendOperationCompleted = AddressOf Me.OnRS_PacketSendOperationCompleted
            End If
            Me.InvokeAsync("RS_PacketSend", New Object() {LicenseName, IamMaster, Packet}, Me.RS_PacketSendOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_PacketSendCompleted with the Boolean outcome.
        ''' </summary>
        Private Sub OnRS_PacketSendOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_PacketSendCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_PacketSendCompleted(Me, New RS_PacketSendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends LicenseName and IamMaster and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_PacketSendReady", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_PacketSendReady(ByVal LicenseName As String, ByVal IamMaster As Boolean) As Boolean
            Dim results() As Object = Me.Invoke("RS_PacketSendReady", New Object() {LicenseName, IamMaster})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_PacketSendReadyAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_PacketSendReadyAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback setup as the other RS_ calls.
        ''' </summary>
        Public Overloads Sub RS_PacketSendReadyAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_PacketSendReadyOperationCompleted Is Nothing) Then
                Me.RS_PacketSendReadyOperationCompleted = AddressOf Me.OnRS_PacketSendReadyOperationCompleted
            End If
            Me.InvokeAsync("RS_PacketSendReady", New Object() {LicenseName, IamMaster}, Me.RS_PacketSendReadyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_PacketSendReadyCompleted for any attached handler.
        ''' </summary>
        Private Sub OnRS_PacketSendReadyOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_PacketSendReadyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_PacketSendReadyCompleted(Me, New RS_PacketSendReadyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends LicenseName and IamMaster and returns the server's reply as a String, possibly
        ''' Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_SessionBegin", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_SessionBegin(ByVal LicenseName As String, ByVal IamMaster As Boolean) As String
            Dim results() As Object = Me.Invoke("RS_SessionBegin", New Object() {LicenseName, IamMaster})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_SessionBeginAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_SessionBeginAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field for this operation is filled on first use.
        ''' </summary>
        Public Overloads Sub RS_SessionBeginAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_SessionBeginOperationCompleted Is Nothing) Then
                Me.RS_SessionBeginOperationCompleted = AddressOf Me.OnRS_SessionBeginOperationCompleted
            End If
            Me.InvokeAsync("RS_SessionBegin", New Object() {LicenseName, IamMaster}, Me.RS_SessionBeginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_SessionBeginCompleted with the reply string or the error.
        ''' </summary>
        Private Sub OnRS_SessionBeginOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_SessionBeginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_SessionBeginCompleted(Me, New RS_SessionBeginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments and String result type as RS_SessionBegin, under its own operation name
        ''' and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_SessionEnd", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_SessionEnd(ByVal LicenseName As String, ByVal IamMaster As Boolean) As String
            Dim results() As Object = Me.Invoke("RS_SessionEnd", New Object() {LicenseName, IamMaster})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_SessionEndAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_SessionEndAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the request on a background worker after setting up the callback.
        ''' </summary>
        Public Overloads Sub RS_SessionEndAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_SessionEndOperationCompleted Is Nothing) Then
                Me.RS_SessionEndOperationCompleted = AddressOf Me.OnRS_SessionEndOperationCompleted
            End If
            Me.InvokeAsync("RS_SessionEnd", New Object() {LicenseName, IamMaster}, Me.RS_SessionEndOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_SessionEndCompleted when the call finishes.
        ''' </summary>
        Private Sub OnRS_SessionEndOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_SessionEndCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_SessionEndCompleted(Me, New RS_SessionEndCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String for the same LicenseName and IamMaster pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RS_SessionStatus", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RS_SessionStatus(ByVal LicenseName As String, ByVal IamMaster As Boolean) As String
            Dim results() As Object = Me.Invoke("RS_SessionStatus", New Object() {LicenseName, IamMaster})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RS_SessionStatusAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean)
            Me.RS_SessionStatusAsync(LicenseName, IamMaster, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup followed by the queued request.
        ''' </summary>
        Public Overloads Sub RS_SessionStatusAsync(ByVal LicenseName As String, ByVal IamMaster As Boolean, ByVal userState As Object)
            If (Me.RS_SessionStatusOperationCompleted Is Nothing) Then
                Me.RS_SessionStatusOperationCompleted = AddressOf Me.OnRS_SessionStatusOperationCompleted
            End If
            Me.InvokeAsync("RS_SessionStatus", New Object() {LicenseName, IamMaster}, Me.RS_SessionStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RS_SessionStatusCompleted for subscribers.
        ''' </summary>
        Private Sub OnRS_SessionStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.RS_SessionStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RS_SessionStatusCompleted(Me, New RS_SessionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments, so the argument array is empty, and returns the reply as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/WhatsMyIP", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WhatsMyIP() As String
            Dim results() As Object = Me.Invoke("WhatsMyIP", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub WhatsMyIPAsync()
            Me.WhatsMyIPAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same zero-length argument array as the blocking call.
        ''' </summary>
        Public Overloads Sub WhatsMyIPAsync(ByVal userState As Object)
            If (Me.WhatsMyIPOperationCompleted Is Nothing) Then
                Me.WhatsMyIPOperationCompleted = AddressOf Me.OnWhatsMyIPOperationCompleted
            End If
            Me.InvokeAsync("WhatsMyIP", New Object(-1) {}, Me.WhatsMyIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises WhatsMyIPCompleted with the returned string.
        ''' </summary>
        Private Sub OnWhatsMyIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.WhatsMyIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WhatsMyIPCompleted(Me, New WhatsMyIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer and takes no arguments; a Nothing result would read as 0 under Visual
        ''' Basic rules.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/RemoteServicesInterfaceVersion", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RemoteServicesInterfaceVersion() As Integer
            Dim results() As Object = Me.Invoke("RemoteServicesInterfaceVersion", New Object(-1) {})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub RemoteServicesInterfaceVersionAsync()
            Me.RemoteServicesInterfaceVersionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the argument-free request after setting up the callback.
        ''' </summary>
        Public Overloads Sub RemoteServicesInterfaceVersionAsync(ByVal userState As Object)
            If (Me.RemoteServicesInterfaceVersionOperationCompleted Is Nothing) Then
                Me.RemoteServicesInterfaceVersionOperationCompleted = AddressOf Me.OnRemoteServicesInterfaceVersionOperationCompleted
            End If
            Me.InvokeAsync("RemoteServicesInterfaceVersion", New Object(-1) {}, Me.RemoteServicesInterfaceVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises RemoteServicesInterfaceVersionCompleted when the call ends.
        ''' </summary>
        Private Sub OnRemoteServicesInterfaceVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemoteServicesInterfaceVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RemoteServicesInterfaceVersionCompleted(Me, New RemoteServicesInterfaceVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no license name or other argument, unlike the RS_ calls, and returns an RS_Packet
        ''' that may be Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/PacketReceive", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PacketReceive() As RS_Packet
            Dim results() As Object = Me.Invoke("PacketReceive", New Object(-1) {})
            Return CType(results(0),RS_Packet)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub PacketReceiveAsync()
            Me.PacketReceiveAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends an empty argument array.
        ''' </summary>
        Public Overloads Sub PacketReceiveAsync(ByVal userState As Object)
            If (Me.PacketReceiveOperationCompleted Is Nothing) Then
                Me.PacketReceiveOperationCompleted = AddressOf Me.OnPacketReceiveOperationCompleted
            End If
            Me.InvokeAsync("PacketReceive", New Object(-1) {}, Me.PacketReceiveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PacketReceiveCompleted with the deserialized packet.
        ''' </summary>
        Private Sub OnPacketReceiveOperationCompleted(ByVal arg As Object)
            If (Not (Me.PacketReceiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PacketReceiveCompleted(Me, New PacketReceiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one RS_Packet, with no license name, and returns a String, whereas RS_PacketSend
        ''' returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/PacketSend", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PacketSend(ByVal Packet As RS_Packet) As String
            Dim results() As Object = Me.Invoke("PacketSend", New Object() {Packet})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub PacketSendAsync(ByVal Packet As RS_Packet)
            Me.PacketSendAsync(Packet, Nothing)
        End Sub
        
        ''' <summary>
        ''' The packet is serialized when the queued request actually runs.
        ''' </summary>
        Public Overloads Sub PacketSendAsync(ByVal Packet As RS_Packet, ByVal userState As Object)
            If (Me.PacketSendOperationCompleted Is Nothing) Then
                Me.PacketSendOperationCompleted = AddressOf Me.OnPacketSendOperationCompleted
            End If
            Me.InvokeAsync("PacketSend", New Object() {Packet}, Me.PacketSendOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PacketSendCompleted with the reply string.
        ''' </summary>
        Private Sub OnPacketSendOperationCompleted(ByVal arg As Object)
            If (Not (Me.PacketSendCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PacketSendCompleted(Me, New PacketSendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one RS_Packet and receives another in the same call; the returned object is a new
        ''' instance deserialized from the reply, not the one passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/PacketSwap", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PacketSwap(ByVal Packet As RS_Packet) As RS_Packet
            Dim results() As Object = Me.Invoke("PacketSwap", New Object() {Packet})
            Return CType(results(0),RS_Packet)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub PacketSwapAsync(ByVal Packet As RS_Packet)
            Me.PacketSwapAsync(Packet, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback setup as PacketSend.
        ''' </summary>
        Public Overloads Sub PacketSwapAsync(ByVal Packet As RS_Packet, ByVal userState As Object)
            If (Me.PacketSwapOperationCompleted Is Nothing) Then
                Me.PacketSwapOperationCompleted = AddressOf Me.OnPacketSwapOperationCompleted
            End If
            Me.InvokeAsync("PacketSwap", New Object() {Packet}, Me.PacketSwapOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises PacketSwapCompleted with the returned packet.
        ''' </summary>
        Private Sub OnPacketSwapOperationCompleted(ByVal arg As Object)
            If (Not (Me.PacketSwapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PacketSwapCompleted(Me, New PacketSwapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer with no arguments, like RemoteServicesInterfaceVersion but under its
        ''' own operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/InterfaceVersion", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InterfaceVersion() As Integer
            Dim results() As Object = Me.Invoke("InterfaceVersion", New Object(-1) {})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub InterfaceVersionAsync()
            Me.InterfaceVersionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the argument-free request.
        ''' </summary>
        Public Overloads Sub InterfaceVersionAsync(ByVal userState As Object)
            If (Me.InterfaceVersionOperationCompleted Is Nothing) Then
                Me.InterfaceVersionOperationCompleted = AddressOf Me.OnInterfaceVersionOperationCompleted
            End If
            Me.InvokeAsync("InterfaceVersion", New Object(-1) {}, Me.InterfaceVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InterfaceVersionCompleted when the call finishes.
        ''' </summary>
        Private Sub OnInterfaceVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.InterfaceVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InterfaceVersionCompleted(Me, New InterfaceVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Email, Password and then the Integer Channel and returns a Boolean; SN_ operations
        ''' do not share one argument order, so each call must follow its own signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_CloseChannel", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_CloseChannel(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer) As Boolean
            ' The Integer channel is boxed into the array and serialized as a number element after
            ' the two strings.
            Dim results() As Object = Me.Invoke("SN_CloseChannel", New Object() {Email, Password, Channel})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_CloseChannelAsync(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer)
            Me.SN_CloseChannelAsync(Email, Password, Channel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument order as the blocking call: credentials first, channel last.
        ''' </summary>
        Public Overloads Sub SN_CloseChannelAsync(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer, ByVal userState As Object)
            If (Me.SN_CloseChannelOperationCompleted Is Nothing) Then
                Me.SN_CloseChannelOperationCompleted = AddressOf Me.OnSN_CloseChannelOperationCompleted
            End If
            Me.InvokeAsync("SN_CloseChannel", New Object() {Email, Password, Channel}, Me.SN_CloseChannelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_CloseChannelCompleted with the Boolean outcome.
        ''' </summary>
        Private Sub OnSN_CloseChannelOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_CloseChannelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_CloseChannelCompleted(Me, New SN_CloseChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the Channel number, with no credentials, and returns an Integer mode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_GetChannelMode", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_GetChannelMode(ByVal Channel As Integer) As Integer
            Dim results() As Object = Me.Invoke("SN_GetChannelMode", New Object() {Channel})
            ' A Nothing result would convert to 0 under Visual Basic rules.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_GetChannelModeAsync(ByVal Channel As Integer)
            Me.SN_GetChannelModeAsync(Channel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then the queued request.
        ''' </summary>
        Public Overloads Sub SN_GetChannelModeAsync(ByVal Channel As Integer, ByVal userState As Object)
            If (Me.SN_GetChannelModeOperationCompleted Is Nothing) Then
                Me.SN_GetChannelModeOperationCompleted = AddressOf Me.OnSN_GetChannelModeOperationCompleted
            End If
            Me.InvokeAsync("SN_GetChannelMode", New Object() {Channel}, Me.SN_GetChannelModeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_GetChannelModeCompleted for subscribers.
        ''' </summary>
        Private Sub OnSN_GetChannelModeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_GetChannelModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_GetChannelModeCompleted(Me, New SN_GetChannelModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the Channel and returns an Integer; the KJ part of the name is used as it
        ''' stands.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_GetKJCustomerID", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_GetKJCustomerID(ByVal Channel As Integer) As Integer
            Dim results() As Object = Me.Invoke("SN_GetKJCustomerID", New Object() {Channel})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_GetKJCustomerIDAsync(ByVal Channel As Integer)
            Me.SN_GetKJCustomerIDAsync(Channel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as SN_GetChannelMode, with its own callback field.
        ''' </summary>
        Public Overloads Sub SN_GetKJCustomerIDAsync(ByVal Channel As Integer, ByVal userState As Object)
            If (Me.SN_GetKJCustomerIDOperationCompleted Is Nothing) Then
                Me.SN_GetKJCustomerIDOperationCompleted = AddressOf Me.OnSN_GetKJCustomerIDOperationCompleted
            End If
            Me.InvokeAsync("SN_GetKJCustomerID", New Object() {Channel}, Me.SN_GetKJCustomerIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_GetKJCustomerIDCompleted with the Integer result.
        ''' </summary>
        Private Sub OnSN_GetKJCustomerIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_GetKJCustomerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_GetKJCustomerIDCompleted(Me, New SN_GetKJCustomerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the Channel comes first and the credentials after it, the reverse of
        ''' SN_CloseChannel; the reply is an SN_Slip object or Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_GetNextSlip", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_GetNextSlip(ByVal Channel As Integer, ByVal Email As String, ByVal Password As String) As SN_Slip
            ' Swapping Channel to the end, as in SN_CloseChannel, would put the Integer under the
            ' Email element and fail on the server.
            Dim results() As Object = Me.Invoke("SN_GetNextSlip", New Object() {Channel, Email, Password})
            Return CType(results(0),SN_Slip)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_GetNextSlipAsync(ByVal Channel As Integer, ByVal Email As String, ByVal Password As String)
            Me.SN_GetNextSlipAsync(Channel, Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument order matches the blocking call: Channel, Email, Password.
        ''' </summary>
        Public Overloads Sub SN_GetNextSlipAsync(ByVal Channel As Integer, ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SN_GetNextSlipOperationCompleted Is Nothing) Then
                Me.SN_GetNextSlipOperationCompleted = AddressOf Me.OnSN_GetNextSlipOperationCompleted
            End If
            Me.InvokeAsync("SN_GetNextSlip", New Object() {Channel, Email, Password}, Me.SN_GetNextSlipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_GetNextSlipCompleted with the deserialized slip.
        ''' </summary>
        Private Sub OnSN_GetNextSlipOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_GetNextSlipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_GetNextSlipCompleted(Me, New SN_GetNextSlipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the credentials-first order, like SN_CloseChannel, and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_IsChannelActive", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_IsChannelActive(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer) As Boolean
            Dim results() As Object = Me.Invoke("SN_IsChannelActive", New Object() {Email, Password, Channel})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_IsChannelActiveAsync(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer)
            Me.SN_IsChannelActiveAsync(Email, Password, Channel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup followed by the queued request.
        ''' </summary>
        Public Overloads Sub SN_IsChannelActiveAsync(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer, ByVal userState As Object)
            If (Me.SN_IsChannelActiveOperationCompleted Is Nothing) Then
                Me.SN_IsChannelActiveOperationCompleted = AddressOf Me.OnSN_IsChannelActiveOperationCompleted
            End If
            Me.InvokeAsync("SN_IsChannelActive", New Object() {Email, Password, Channel}, Me.SN_IsChannelActiveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_IsChannelActiveCompleted for subscribers.
        ''' </summary>
        Private Sub OnSN_IsChannelActiveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_IsChannelActiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_IsChannelActiveCompleted(Me, New SN_IsChannelActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Email and Password and returns a Boolean; SL_IsLoginValid takes the same pair but
        ''' posts a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_IsLoginValid", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_IsLoginValid(ByVal Email As String, ByVal Password As String) As Boolean
            Dim results() As Object = Me.Invoke("SN_IsLoginValid", New Object() {Email, Password})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_IsLoginValidAsync(ByVal Email As String, ByVal Password As String)
            Me.SN_IsLoginValidAsync(Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own callback field apart from SL_IsLoginValid.
        ''' </summary>
        Public Overloads Sub SN_IsLoginValidAsync(ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SN_IsLoginValidOperationCompleted Is Nothing) Then
                Me.SN_IsLoginValidOperationCompleted = AddressOf Me.OnSN_IsLoginValidOperationCompleted
            End If
            Me.InvokeAsync("SN_IsLoginValid", New Object() {Email, Password}, Me.SN_IsLoginValidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_IsLoginValidCompleted with the Boolean outcome.
        ''' </summary>
        Private Sub OnSN_IsLoginValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_IsLoginValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_IsLoginValidCompleted(Me, New SN_IsLoginValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes four arguments, Email, Password, Channel, ChannelMode, and returns an Integer;
        ''' SN_SetChannelMode takes the same Channel and ChannelMode pair first and the credentials
        ''' last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_OpenChannel", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_OpenChannel(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer, ByVal ChannelMode As Integer) As Integer
            ' Both Integers are boxed after the two strings; the mode is the last element of the
            ' request.
            Dim results() As Object = Me.Invoke("SN_OpenChannel", New Object() {Email, Password, Channel, ChannelMode})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_OpenChannelAsync(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer, ByVal ChannelMode As Integer)
            Me.SN_OpenChannelAsync(Email, Password, Channel, ChannelMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four-argument order as the blocking call.
        ''' </summary>
        Public Overloads Sub SN_OpenChannelAsync(ByVal Email As String, ByVal Password As String, ByVal Channel As Integer, ByVal ChannelMode As Integer, ByVal userState As Object)
            If (Me.SN_OpenChannelOperationCompleted Is Nothing) Then
                Me.SN_OpenChannelOperationCompleted = AddressOf Me.OnSN_OpenChannelOperationCompleted
            End If
            Me.InvokeAsync("SN_OpenChannel", New Object() {Email, Password, Channel, ChannelMode}, Me.SN_OpenChannelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_OpenChannelCompleted with the Integer result.
        ''' </summary>
        Private Sub OnSN_OpenChannelOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_OpenChannelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_OpenChannelCompleted(Me, New SN_OpenChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Channel, Message, Email and Password in that order and returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_SendCommandSlip", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_SendCommandSlip(ByVal Channel As Integer, ByVal Message As String, ByVal Email As String, ByVal Password As String) As String
            ' The order here differs from SN_SendSlip, whose Message comes last and which sends no
            ' credentials.
            Dim results() As Object = Me.Invoke("SN_SendCommandSlip", New Object() {Channel, Message, Email, Password})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_SendCommandSlipAsync(ByVal Channel As Integer, ByVal Message As String, ByVal Email As String, ByVal Password As String)
            Me.SN_SendCommandSlipAsync(Channel, Message, Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then the queued request.
        ''' </summary>
        Public Overloads Sub SN_SendCommandSlipAsync(ByVal Channel As Integer, ByVal Message As String, ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SN_SendCommandSlipOperationCompleted Is Nothing) Then
                Me.SN_SendCommandSlipOperationCompleted = AddressOf Me.OnSN_SendCommandSlipOperationCompleted
            End If
            Me.InvokeAsync("SN_SendCommandSlip", New Object() {Channel, Message, Email, Password}, Me.SN_SendCommandSlipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_SendCommandSlipCompleted with the reply string.
        ''' </summary>
        Private Sub OnSN_SendCommandSlipOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_SendCommandSlipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_SendCommandSlipCompleted(Me, New SN_SendCommandSlipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Channel and five strings, Singer, Title, Artist, Version, Message, with no Email
        ''' or Password, and returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_SendSlip", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_SendSlip(ByVal Channel As Integer, ByVal Singer As String, ByVal Title As String, ByVal Artist As String, ByVal Version As String, ByVal Message As String) As String
            ' All six values go out as sibling elements in declaration order; any string left as
            ' Nothing is omitted or nilled by the serializer.
            Dim results() As Object = Me.Invoke("SN_SendSlip", New Object() {Channel, Singer, Title, Artist, Version, Message})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_SendSlipAsync(ByVal Channel As Integer, ByVal Singer As String, ByVal Title As String, ByVal Artist As String, ByVal Version As String, ByVal Message As String)
            Me.SN_SendSlipAsync(Channel, Singer, Title, Artist, Version, Message, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same six-argument order as the blocking call.
        ''' </summary>
        Public Overloads Sub SN_SendSlipAsync(ByVal Channel As Integer, ByVal Singer As String, ByVal Title As String, ByVal Artist As String, ByVal Version As String, ByVal Message As String, ByVal userState As Object)
            If (Me.SN_SendSlipOperationCompleted Is Nothing) Then
                Me.SN_SendSlipOperationCompleted = AddressOf Me.OnSN_SendSlipOperationCompleted
            End If
            Me.InvokeAsync("SN_SendSlip", New Object() {Channel, Singer, Title, Artist, Version, Message}, Me.SN_SendSlipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_SendSlipCompleted with the reply string.
        ''' </summary>
        Private Sub OnSN_SendSlipOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_SendSlipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_SendSlipCompleted(Me, New SN_SendSlipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends SN_SendSlip with Longitude, Latitude and the Integer Accuracy, in that order,
        ''' after the same six values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_SendSlipWithLocation", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_SendSlipWithLocation(ByVal Channel As Integer, ByVal Singer As String, ByVal Title As String, ByVal Artist As String, ByVal Version As String, ByVal Message As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Accuracy As Integer) As String
            ' Nine elements are sent; Longitude precedes Latitude here, so passing them in the
            ' more common latitude-first order would swap the two coordinates.
            Dim results() As Object = Me.Invoke("SN_SendSlipWithLocation", New Object() {Channel, Singer, Title, Artist, Version, Message, Longitude, Latitude, Accuracy})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all nine values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SN_SendSlipWithLocationAsync(ByVal Channel As Integer, ByVal Singer As String, ByVal Title As String, ByVal Artist As String, ByVal Version As String, ByVal Message As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Accuracy As Integer)
            Me.SN_SendSlipWithLocationAsync(Channel, Singer, Title, Artist, Version, Message, Longitude, Latitude, Accuracy, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Double coordinates are boxed into the array in the same order as the blocking call.
        ''' </summary>
        Public Overloads Sub SN_SendSlipWithLocationAsync(ByVal Channel As Integer, ByVal Singer As String, ByVal Title As String, ByVal Artist As String, ByVal Version As String, ByVal Message As String, ByVal Longitude As Double, ByVal Latitude As Double, ByVal Accuracy As Integer, ByVal userState As Object)
            If (Me.SN_SendSlipWithLocationOperationCompleted Is Nothing) Then
                Me.SN_SendSlipWithLocationOperationCompleted = AddressOf Me.OnSN_SendSlipWithLocationOperationCompleted
            End If
            Me.InvokeAsync("SN_SendSlipWithLocation", New Object() {Channel, Singer, Title, Artist, Version, Message, Longitude, Latitude, Accuracy}, Me.SN_SendSlipWithLocationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_SendSlipWithLocationCompleted with the reply string.
        ''' </summary>
        Private Sub OnSN_SendSlipWithLocationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_SendSlipWithLocationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_SendSlipWithLocationCompleted(Me, New SN_SendSlipWithLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes Channel and ChannelMode first and Email and Password last, the reverse of
        ''' SN_OpenChannel, and returns a String rather than an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_SetChannelMode", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_SetChannelMode(ByVal Channel As Integer, ByVal ChannelMode As Integer, ByVal Email As String, ByVal Password As String) As String
            ' The array order fixes which element each value is written under.
            Dim results() As Object = Me.Invoke("SN_SetChannelMode", New Object() {Channel, ChannelMode, Email, Password})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_SetChannelModeAsync(ByVal Channel As Integer, ByVal ChannelMode As Integer, ByVal Email As String, ByVal Password As String)
            Me.SN_SetChannelModeAsync(Channel, ChannelMode, Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument order as the blocking call: channel and mode, then credentials.
        ''' </summary>
        Public Overloads Sub SN_SetChannelModeAsync(ByVal Channel As Integer, ByVal ChannelMode As Integer, ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SN_SetChannelModeOperationCompleted Is Nothing) Then
                Me.SN_SetChannelModeOperationCompleted = AddressOf Me.OnSN_SetChannelModeOperationCompleted
            End If
            Me.InvokeAsync("SN_SetChannelMode", New Object() {Channel, ChannelMode, Email, Password}, Me.SN_SetChannelModeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_SetChannelModeCompleted with the reply string.
        ''' </summary>
        Private Sub OnSN_SetChannelModeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_SetChannelModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_SetChannelModeCompleted(Me, New SN_SetChannelModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the Channel, Email, Password order of SN_GetNextSlip and returns an Integer count.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SN_SlipsWaitingCount", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SN_SlipsWaitingCount(ByVal Channel As Integer, ByVal Email As String, ByVal Password As String) As Integer
            Dim results() As Object = Me.Invoke("SN_SlipsWaitingCount", New Object() {Channel, Email, Password})
            ' A Nothing result would read as 0, the same as an empty queue.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SN_SlipsWaitingCountAsync(ByVal Channel As Integer, ByVal Email As String, ByVal Password As String)
            Me.SN_SlipsWaitingCountAsync(Channel, Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then the queued request.
        ''' </summary>
        Public Overloads Sub SN_SlipsWaitingCountAsync(ByVal Channel As Integer, ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SN_SlipsWaitingCountOperationCompleted Is Nothing) Then
                Me.SN_SlipsWaitingCountOperationCompleted = AddressOf Me.OnSN_SlipsWaitingCountOperationCompleted
            End If
            Me.InvokeAsync("SN_SlipsWaitingCount", New Object() {Channel, Email, Password}, Me.SN_SlipsWaitingCountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SN_SlipsWaitingCountCompleted with the Integer result.
        ''' </summary>
        Private Sub OnSN_SlipsWaitingCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.SN_SlipsWaitingCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SN_SlipsWaitingCountCompleted(Me, New SN_SlipsWaitingCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only Email and returns a Boolean; nothing is validated on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SL_IsEmailValid", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SL_IsEmailValid(ByVal Email As String) As Boolean
            Dim results() As Object = Me.Invoke("SL_IsEmailValid", New Object() {Email})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SL_IsEmailValidAsync(ByVal Email As String)
            Me.SL_IsEmailValidAsync(Email, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own callback field.
        ''' </summary>
        Public Overloads Sub SL_IsEmailValidAsync(ByVal Email As String, ByVal userState As Object)
            If (Me.SL_IsEmailValidOperationCompleted Is Nothing) Then
                Me.SL_IsEmailValidOperationCompleted = AddressOf Me.OnSL_IsEmailValidOperationCompleted
            End If
            Me.InvokeAsync("SL_IsEmailValid", New Object() {Email}, Me.SL_IsEmailValidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SL_IsEmailValidCompleted with the Boolean outcome.
        ''' </summary>
        Private Sub OnSL_IsEmailValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.SL_IsEmailValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SL_IsEmailValidCompleted(Me, New SL_IsEmailValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same Email and Password pair and Boolean result as SN_IsLoginValid, under a separate
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SL_IsLoginValid", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SL_IsLoginValid(ByVal Email As String, ByVal Password As String) As Boolean
            Dim results() As Object = Me.Invoke("SL_IsLoginValid", New Object() {Email, Password})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SL_IsLoginValidAsync(ByVal Email As String, ByVal Password As String)
            Me.SL_IsLoginValidAsync(Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then the queued request.
        ''' </summary>
        Public Overloads Sub SL_IsLoginValidAsync(ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SL_IsLoginValidOperationCompleted Is Nothing) Then
                Me.SL_IsLoginValidOperationCompleted = AddressOf Me.OnSL_IsLoginValidOperationCompleted
            End If
            Me.InvokeAsync("SL_IsLoginValid", New Object() {Email, Password}, Me.SL_IsLoginValidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SL_IsLoginValidCompleted for subscribers.
        ''' </summary>
        Private Sub OnSL_IsLoginValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.SL_IsLoginValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SL_IsLoginValidCompleted(Me, New SL_IsLoginValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Date read from the reply's XML Schema dateTime value; how the time zone is
        ''' written in the reply decides the resulting DateTime's Kind and whether it is shifted to
        ''' local time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SL_GetAccountExpDate", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SL_GetAccountExpDate(ByVal Email As String, ByVal Password As String) As Date
            Dim results() As Object = Me.Invoke("SL_GetAccountExpDate", New Object() {Email, Password})
            ' A Nothing result would convert to the default Date, midnight of 1 January year 1,
            ' under Visual Basic rules.
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SL_GetAccountExpDateAsync(ByVal Email As String, ByVal Password As String)
            Me.SL_GetAccountExpDateAsync(Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same credential order as the blocking call.
        ''' </summary>
        Public Overloads Sub SL_GetAccountExpDateAsync(ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SL_GetAccountExpDateOperationCompleted Is Nothing) Then
                Me.SL_GetAccountExpDateOperationCompleted = AddressOf Me.OnSL_GetAccountExpDateOperationCompleted
            End If
            Me.InvokeAsync("SL_GetAccountExpDate", New Object() {Email, Password}, Me.SL_GetAccountExpDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SL_GetAccountExpDateCompleted with the Date result.
        ''' </summary>
        Private Sub OnSL_GetAccountExpDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.SL_GetAccountExpDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SL_GetAccountExpDateCompleted(Me, New SL_GetAccountExpDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same credentials and returns a Boolean; the client does not compare it with
        ''' SL_GetAccountExpDate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SL_IsAccountExpired", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SL_IsAccountExpired(ByVal Email As String, ByVal Password As String) As Boolean
            Dim results() As Object = Me.Invoke("SL_IsAccountExpired", New Object() {Email, Password})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SL_IsAccountExpiredAsync(ByVal Email As String, ByVal Password As String)
            Me.SL_IsAccountExpiredAsync(Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then the queued request.
        ''' </summary>
        Public Overloads Sub SL_IsAccountExpiredAsync(ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SL_IsAccountExpiredOperationCompleted Is Nothing) Then
                Me.SL_IsAccountExpiredOperationCompleted = AddressOf Me.OnSL_IsAccountExpiredOperationCompleted
            End If
            Me.InvokeAsync("SL_IsAccountExpired", New Object() {Email, Password}, Me.SL_IsAccountExpiredOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SL_IsAccountExpiredCompleted for subscribers.
        ''' </summary>
        Private Sub OnSL_IsAccountExpiredOperationCompleted(ByVal arg As Object)
            If (Not (Me.SL_IsAccountExpiredCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SL_IsAccountExpiredCompleted(Me, New SL_IsAccountExpiredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the account name as a String, or Nothing if the element is absent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SL_GetAccountName", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SL_GetAccountName(ByVal Email As String, ByVal Password As String) As String
            Dim results() As Object = Me.Invoke("SL_GetAccountName", New Object() {Email, Password})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SL_GetAccountNameAsync(ByVal Email As String, ByVal Password As String)
            Me.SL_GetAccountNameAsync(Email, Password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own callback field apart from SL_SetAccountName.
        ''' </summary>
        Public Overloads Sub SL_GetAccountNameAsync(ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SL_GetAccountNameOperationCompleted Is Nothing) Then
                Me.SL_GetAccountNameOperationCompleted = AddressOf Me.OnSL_GetAccountNameOperationCompleted
            End If
            Me.InvokeAsync("SL_GetAccountName", New Object() {Email, Password}, Me.SL_GetAccountNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SL_GetAccountNameCompleted with the reply string.
        ''' </summary>
        Private Sub OnSL_GetAccountNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.SL_GetAccountNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SL_GetAccountNameCompleted(Me, New SL_GetAccountNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Email, Password and NewAccountName in that order and returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.Calletix.com/webservices/SL_SetAccountName", RequestNamespace:="http://www.Calletix.com/webservices", ResponseNamespace:="http://www.Calletix.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SL_SetAccountName(ByVal Email As String, ByVal Password As String, ByVal NewAccountName As String) As Boolean
            Dim results() As Object = Me.Invoke("SL_SetAccountName", New Object() {Email, Password, NewAccountName})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState.
        ''' </summary>
        Public Overloads Sub SL_SetAccountNameAsync(ByVal Email As String, ByVal Password As String, ByVal NewAccountName As String)
            Me.SL_SetAccountNameAsync(Email, Password, NewAccountName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three-argument order as the blocking call.
        ''' </summary>
        Public Overloads Sub SL_SetAccountNameAsync(ByVal Email As String, ByVal Password As String, ByVal NewAccountName As String, ByVal userState As Object)
            If (Me.SL_SetAccountNameOperationCompleted Is Nothing) Then
                Me.SL_SetAccountNameOperationCompleted = AddressOf Me.OnSL_SetAccountNameOperationCompleted
            End If
            Me.InvokeAsync("SL_SetAccountName", New Object() {Email, Password, NewAccountName}, Me.SL_SetAccountNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SL_SetAccountNameCompleted with the Boolean outcome.
        ''' </summary>
        Private Sub OnSL_SetAccountNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.SL_SetAccountNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SL_SetAccountNameCompleted(Me, New SL_SetAccountNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only forwards to the base class, which matches the pending call by the same userState
        ''' object passed to an Async overload; giving each call its own state object is what lets
        ''' one call be cancelled without the others.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the String.Empty reference are reported as non-local before parsing, so
            ' neither reaches the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string is parsed as an absolute URI; text that is not one makes the
            ' constructor throw UriFormatException, which reaches the constructor or Url setter
            ' that asked.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme's default: an http address on localhost with
            ' no port gets 80 and returns False, while the same address with port 8080 returns
            ' True.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
