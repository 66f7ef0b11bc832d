Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace lansaLorWebServices
    
    ''' <summary>
    ''' This is the client for the ActivationSoap binding. Every web method appears in three forms:
    ''' a blocking call through Invoke, a pair of Async overloads through InvokeAsync, and a private
    ''' callback that turns the outcome into a Completed event. DebuggerStepThrough makes the
    ''' debugger step over these members, and DesignerCategory "code" keeps the file opening as code
    ''' rather than in the component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ActivationSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Activation
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one cached completion delegate per operation. Each stays Nothing until the
        ''' first asynchronous call of that operation.
        ''' </summary>
        Private GetCustomerRecordByProductSerialOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each field is paired with the Async overload that takes userState and with the private
        ''' OnXxxOperationCompleted method of the same stem. AddressOf joins the three, so renaming
        ''' one means renaming all three together.
        ''' </summary>
        Private GetCustomerRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertCustomerRecordAsync uses this field. Its callback forwards Results unchanged, so
        ''' the CompanyID the server returns sits in the event's results array and in no variable of
        ''' the caller.
        ''' </summary>
        Private InsertCustomerRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertCustomerRecordByProductSerialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GenerateActivationCodeNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GenerateActivationCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UserAuthenticationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsValidWebCredential and GetMemberRecord take the same two inputs but keep separate
        ''' fields and separate callbacks, so their completions never share an event.
        ''' </summary>
        Private IsValidWebCredentialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsValidProductSerialNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsValidProductSerialNumberAlreadyActivatedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsValidProductSerialNumberByEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GenerateModuleCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GenerateModuleCodeUsingProductSerialNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMemberRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SaveActivationCode, SavePDAActivationCode and SaveActivationCodeNew each keep their own
        ''' field. A pending call of one never uses another's callback, even though all three
        ''' messages have the same five-value layout.
        ''' </summary>
        Private SaveActivationCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SavePDAActivationCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveActivationCodeNewOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The code check and the deactivation itself, held in the next field, are two operations
        ''' with separate callbacks. Both Async methods return at once, so a caller who needs them
        ''' in order starts DeActivationAsync from the IsvalidDeactivationCodeCompleted handler.
        ''' </summary>
        Private IsvalidDeactivationCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeActivationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderQtyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsEmailAlreadyRegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActivatedActivationCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInstalledCountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveModuleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PreGenProductSerialNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPackageModuleByProductSerialOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EncryptOrderCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DecryptOrderCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EncryptMD5OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field follows the .NET method name CallActivation, not the service operation
        ''' Activation, and so do its Async methods, callback and event.
        ''' </summary>
        Private CallActivationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivationNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPurchasedSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPurchasedSummaryNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActivationRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetActivationRecordByProductIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GenerateMobileActivationCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsActivationCodeCorrectGenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and the three after it serve the status operations that return nothing. Their
        ''' callbacks raise plain AsyncCompletedEventArgs rather than a type that carries Results.
        ''' </summary>
        Private InsertInstallStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateInstallOrUninstallStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateUsageStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateExtendStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor's automatic localhost choice is in force. True once the
        ''' choice is fixed, either by a caller or by the constructor for a non-localhost address.
        ''' The Url setter reads it to decide whether it may undo default credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Trace of a new instance: MyBase.Url starts empty, so when the configured address is
        ''' assigned below, the Url setter's first test is False and it only stores the value. The
        ''' credential choice is made afterwards by the If that follows, not by the setter.
        ''' </summary>
        Public Sub New()
            ' Visual Basic requires this call first. It also means the base Url and
            ' UseDefaultCredentials already hold their initial values before the Shadows setters
            ' below read or write them.
            MyBase.New
            ' The address comes from the application settings entry, so an installation can point
            ' at another server without a rebuild. The value must be an absolute URI, because
            ' IsLocalFileSystemWebService parses it with System.Uri.
            Me.Url = Global.CommandLineUpdater.My.MySettings.Default.CommandLineUpdater_com_lansalor_www_Activation
            ' A localhost address on port 1024 or above turns default credentials on. The flag is
            ' left False so that pointing Url at another host later switches them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the Shadows UseDefaultCredentials setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True. The next line must come after it to
                ' put the flag back to False. If the two lines were swapped, the flag would stay
                ' True, and a later move to a remote address would keep default credentials
                ' switched on.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other address counts as an explicit choice. The Url setter will then never
                ' change UseDefaultCredentials for this instance, and the base default stays in
                ' force.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property shadows rather than overrides. Assigning Url through a variable typed as
        ''' SoapHttpClientProtocol or WebClientProtocol calls the base property directly and skips
        ''' the credential reset in this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter reads straight from the base, so this view and a base-typed view
                ' always return the same address. Only the setter adds behaviour.
                Return MyBase.Url
            End Get
            Set
                ' MyBase.Url is read before the assignment below, so this test compares the old
                ' address with the new one. Default credentials are cleared only when three things
                ' hold: the address moves from localhost to a non-localhost host, and nobody has
                ' set UseDefaultCredentials on purpose. This keeps the automatic localhost choice
                ' from following the client to another server. If the assignment moved above this
                ' test, both sides would see the new address and the reset would never fire.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Trace: the flag is False, MyBase.Url is on host localhost at port 8080, and
                    ' value names a remote host. All three clauses hold, so the credential drops
                    ' to False here. MyBase is written rather than Me so that the flag stays
                    ' False. Nothing turns the credential back on if Url later returns to
                    ' localhost, because the old address is then remote and the first clause
                    ' fails.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The third clause runs only when the first two are True, because AndAlso stops
                ' early. In every other case value reaches the base without being parsed by
                ' IsLocalFileSystemWebService.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property also shadows. Setting UseDefaultCredentials through a base-typed reference
        ''' changes the credential but leaves useDefaultCredentialsSetExplicitly untouched. A later
        ''' Url change made through this class can then still clear it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Like Url, this getter adds nothing. The recorded intent lives only in the
                ' setter.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Assigning the value it already has still counts. For example, setting True when
                ' the constructor already chose True marks the choice explicit, so a later move to
                ' a remote host no longer clears it.
                MyBase.UseDefaultCredentials = value
                ' Only the constructor sets this flag to False. Once it is set here, any explicit
                ' choice, True or False, survives every later Url change.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These events are raised from the private completion callbacks. InvokeAsync captures the
        ''' caller's synchronization context, so for a call started on a Windows Forms UI thread the
        ''' handlers run on that thread. With no context, as on a plain console thread, they run on
        ''' a thread-pool thread.
        ''' </summary>
        Public Event GetCustomerRecordByProductSerialCompleted As GetCustomerRecordByProductSerialCompletedEventHandler
        
        Public Event GetCustomerRecordCompleted As GetCustomerRecordCompletedEventHandler
        
        Public Event InsertCustomerRecordCompleted As InsertCustomerRecordCompletedEventHandler
        
        Public Event InsertCustomerRecordByProductSerialCompleted As InsertCustomerRecordByProductSerialCompletedEventHandler
        
        Public Event GenerateActivationCodeNewCompleted As GenerateActivationCodeNewCompletedEventHandler
        
        Public Event GenerateActivationCodeCompleted As GenerateActivationCodeCompletedEventHandler
        
        ''' <summary>
        ''' The callbacks raise these events for failures and cancellations as well as successes. A
        ''' handler must check Error and Cancelled on its arguments before it reads any result.
        ''' </summary>
        Public Event UserAuthenticationCompleted As UserAuthenticationCompletedEventHandler
        
        Public Event IsValidWebCredentialCompleted As IsValidWebCredentialCompletedEventHandler
        
        Public Event IsValidProductSerialNumberCompleted As IsValidProductSerialNumberCompletedEventHandler
        
        Public Event IsValidProductSerialNumberAlreadyActivatedCompleted As IsValidProductSerialNumberAlreadyActivatedCompletedEventHandler
        
        Public Event IsValidProductSerialNumberByEmailCompleted As IsValidProductSerialNumberByEmailCompletedEventHandler
        
        Public Event GenerateModuleCodeCompleted As GenerateModuleCodeCompletedEventHandler
        
        Public Event GenerateModuleCodeUsingProductSerialNumberCompleted As GenerateModuleCodeUsingProductSerialNumberCompletedEventHandler
        
        Public Event GetMemberRecordCompleted As GetMemberRecordCompletedEventHandler
        
        Public Event SaveActivationCodeCompleted As SaveActivationCodeCompletedEventHandler
        
        Public Event SavePDAActivationCodeCompleted As SavePDAActivationCodeCompletedEventHandler
        
        Public Event SaveActivationCodeNewCompleted As SaveActivationCodeNewCompletedEventHandler
        
        Public Event IsvalidDeactivationCodeCompleted As IsvalidDeactivationCodeCompletedEventHandler
        
        ''' <summary>
        ''' DeActivationCompleted and IsvalidDeactivationCodeCompleted are separate events. A
        ''' handler attached to one never sees the other's outcome.
        ''' </summary>
        Public Event DeActivationCompleted As DeActivationCompletedEventHandler
        
        Public Event GetOrderQtyCompleted As GetOrderQtyCompletedEventHandler
        
        Public Event IsEmailAlreadyRegisterCompleted As IsEmailAlreadyRegisterCompletedEventHandler
        
        Public Event GetActivatedActivationCodeCompleted As GetActivatedActivationCodeCompletedEventHandler
        
        Public Event GetInstalledCountCompleted As GetInstalledCountCompletedEventHandler
        
        Public Event SaveModuleCompleted As SaveModuleCompletedEventHandler
        
        Public Event PreGenProductSerialNumberCompleted As PreGenProductSerialNumberCompletedEventHandler
        
        Public Event GetPackageModuleByProductSerialCompleted As GetPackageModuleByProductSerialCompletedEventHandler
        
        Public Event EncryptOrderCodeCompleted As EncryptOrderCodeCompletedEventHandler
        
        Public Event DecryptOrderCodeCompleted As DecryptOrderCodeCompletedEventHandler
        
        Public Event EncryptMD5Completed As EncryptMD5CompletedEventHandler
        
        ''' <summary>
        ''' The event is named after the .NET method CallActivation, even though the service
        ''' operation it reports on is Activation.
        ''' </summary>
        Public Event CallActivationCompleted As CallActivationCompletedEventHandler
        
        Public Event ActivationNewCompleted As ActivationNewCompletedEventHandler
        
        Public Event GetPurchasedSummaryCompleted As GetPurchasedSummaryCompletedEventHandler
        
        Public Event GetPurchasedSummaryNewCompleted As GetPurchasedSummaryNewCompletedEventHandler
        
        Public Event GetActivationRecordCompleted As GetActivationRecordCompletedEventHandler
        
        Public Event GetActivationRecordByProductIDCompleted As GetActivationRecordByProductIDCompletedEventHandler
        
        Public Event GenerateMobileActivationCodeCompleted As GenerateMobileActivationCodeCompletedEventHandler
        
        Public Event IsActivationCodeCorrectGenCompleted As IsActivationCodeCorrectGenCompletedEventHandler
        
        ''' <summary>
        ''' This event and the three after it are raised with
        ''' System.ComponentModel.AsyncCompletedEventArgs. A handler gets no value back, and success
        ''' shows only as Error being Nothing and Cancelled False.
        ''' </summary>
        Public Event InsertInstallStatusCompleted As InsertInstallStatusCompletedEventHandler
        
        Public Event UpdateInstallOrUninstallStatusCompleted As UpdateInstallOrUninstallStatusCompletedEventHandler
        
        Public Event UpdateUsageStatusCompleted As UpdateUsageStatusCompletedEventHandler
        
        Public Event UpdateExtendStatusCompleted As UpdateExtendStatusCompletedEventHandler
        
        ''' <summary>
        ''' The SOAPAction together with Literal use and Wrapped style fixes the message shape. Each
        ''' parameter name becomes a child element name under the request element. Renaming a
        ''' parameter here changes the message, and the service no longer finds that value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerRecordByProductSerial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerRecordByProductSerial(ByVal ProductSerialNumber As String) As CustomerTable
            ' Invoke looks up the SoapDocumentMethod attribute of the method whose name is passed,
            ' so this string must match the .NET method name exactly. results(0) holds the return
            ' value. A SOAP fault surfaces here as SoapException and a transport failure as
            ' WebException; neither is caught in this class.
            Dim results() As Object = Me.Invoke("GetCustomerRecordByProductSerial", New Object() {ProductSerialNumber})
            ' This line only casts. The object was already built from the response element during
            ' Invoke, so any shaping of the record happened there.
            Return CType(results(0),CustomerTable)
        End Function
        
        ''' <summary>
        ''' The short overload passes Nothing as userState. Handlers then get no state that tells
        ''' two concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub GetCustomerRecordByProductSerialAsync(ByVal ProductSerialNumber As String)
            Me.GetCustomerRecordByProductSerialAsync(ProductSerialNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back in the completed event and is the key CancelAsync uses to find
        ''' the call. A non-Nothing state must be unique among the calls still pending on this
        ''' instance; reusing one while its call is outstanding makes InvokeAsync throw.
        ''' </summary>
        Public Overloads Sub GetCustomerRecordByProductSerialAsync(ByVal ProductSerialNumber As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call of this operation and kept in
            ' the field. Every later call reuses the same callback.
            If (Me.GetCustomerRecordByProductSerialOperationCompleted Is Nothing) Then
                ' Reusing one delegate across calls works because the callback keeps nothing
                ' between calls. It reads everything from its argument except the event field.
                Me.GetCustomerRecordByProductSerialOperationCompleted = AddressOf Me.OnGetCustomerRecordByProductSerialOperationCompleted
            End If
            ' This returns at once. The outcome, including any fault or transport error, arrives
            ' only through the completed event and is never thrown to the caller here.
            Me.InvokeAsync("GetCustomerRecordByProductSerial", New Object() {ProductSerialNumber}, Me.GetCustomerRecordByProductSerialOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this once per call: when the response has been read, when the call has
        ''' failed, or when it has been cancelled.
        ''' </summary>
        Private Sub OnGetCustomerRecordByProductSerialOperationCompleted(ByVal arg As Object)
            ' This reads the hidden backing field VB creates for the event. When no handler is
            ' attached, the result is dropped without notice, including any error.
            If (Not (Me.GetCustomerRecordByProductSerialCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing InvokeCompletedEventArgs to its callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same array the blocking call reads. When Error is set or
                ' Cancelled is True, it holds no usable value.
                RaiseEvent GetCustomerRecordByProductSerialCompleted(Me, New GetCustomerRecordByProductSerialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LicenseID is the only element sent. The same CustomerTable type comes back as from
        ''' GetCustomerRecordByProductSerial. The blocking, Async and callback members below follow
        ''' that operation's pattern step for step.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCustomerRecord(ByVal LicenseID As String) As CustomerTable
            ' Nothing is checked before the request. An empty or Nothing LicenseID goes to Invoke
            ' as it is, and the service decides what it means.
            Dim results() As Object = Me.Invoke("GetCustomerRecord", New Object() {LicenseID})
            Return CType(results(0),CustomerTable)
        End Function
        
        Public Overloads Sub GetCustomerRecordAsync(ByVal LicenseID As String)
            Me.GetCustomerRecordAsync(LicenseID, Nothing)
        End Sub
        
        Public Overloads Sub GetCustomerRecordAsync(ByVal LicenseID As String, ByVal userState As Object)
            If (Me.GetCustomerRecordOperationCompleted Is Nothing) Then
                Me.GetCustomerRecordOperationCompleted = AddressOf Me.OnGetCustomerRecordOperationCompleted
            End If
            ' This array must list the same values in the same order as the blocking call's array,
            ' because both are matched against the single SoapDocumentMethod description of
            ' GetCustomerRecord.
            Me.InvokeAsync("GetCustomerRecord", New Object() {LicenseID}, Me.GetCustomerRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCustomerRecordOperationCompleted(ByVal arg As Object)
            ' Testing the event field first means the cast and the event-args object are skipped
            ' entirely when nobody listens.
            If (Not (Me.GetCustomerRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on. For this operation it has one slot, the
                ' record in element 0, because the method has no ByRef parameters.
                RaiseEvent GetCustomerRecordCompleted(Me, New GetCustomerRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RequestCode, the CustomerTable and CompanyID are sent in that order, and an Integer plus
        ''' an updated CompanyID come back. The CustomerTable goes ByVal and is not read back from
        ''' results, so anything the server does to the record is never copied into the caller's
        ''' object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertCustomerRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertCustomerRecord(ByVal RequestCode As String, ByVal tCustomer As CustomerTable, ByRef CompanyID As Integer) As Integer
            ' The array order must match the parameter list. CompanyID is sent as input; the
            ' server's value comes back in results(1) and overwrites the caller's variable, while
            ' results(0) is the Integer return.
            Dim results() As Object = Me.Invoke("InsertCustomerRecord", New Object() {RequestCode, tCustomer, CompanyID})
            ' Example: a caller who passes CompanyID = 0 sees it replaced here by the Integer the
            ' service put in slot 1. This assignment must come before the Return, because nothing
            ' after Return runs and CompanyID would keep its input value.
            CompanyID = CType(results(1),Integer)
            ' Slot 0 is the operation's return code. Its meaning is set by the service, and this
            ' client attaches none.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The asynchronous overloads take CompanyID by value. The caller's variable is never
        ''' changed, and the server's value travels only inside the completed event's results array.
        ''' </summary>
        Public Overloads Sub InsertCustomerRecordAsync(ByVal RequestCode As String, ByVal tCustomer As CustomerTable, ByVal CompanyID As Integer)
            ' Passing Nothing as the state leaves handlers nothing to tell concurrent inserts
            ' apart, which matters when CompanyID comes back only in the event.
            Me.InsertCustomerRecordAsync(RequestCode, tCustomer, CompanyID, Nothing)
        End Sub
        
        Public Overloads Sub InsertCustomerRecordAsync(ByVal RequestCode As String, ByVal tCustomer As CustomerTable, ByVal CompanyID As Integer, ByVal userState As Object)
            If (Me.InsertCustomerRecordOperationCompleted Is Nothing) Then
                Me.InsertCustomerRecordOperationCompleted = AddressOf Me.OnInsertCustomerRecordOperationCompleted
            End If
            ' CompanyID goes into the request exactly as in the blocking call. Only the way the
            ' server's value returns differs.
            Me.InvokeAsync("InsertCustomerRecord", New Object() {RequestCode, tCustomer, CompanyID}, Me.InsertCustomerRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertCustomerRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertCustomerRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For this operation Results has two slots: (0) the return code and (1) the
                ' server's CompanyID. It is the same layout the blocking call reads.
                RaiseEvent InsertCustomerRecordCompleted(Me, New InsertCustomerRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This follows the same ByRef pattern as InsertCustomerRecord, but the customer is named
        ''' only by ProductSerial and no CustomerTable is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertCustomerRecordByProductSerial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertCustomerRecordByProductSerial(ByVal ProductSerial As String, ByRef CompanyID As Integer) As Integer
            ' CompanyID is both sent and returned here. results(1) carries the server's value back
            ' into the caller's variable, and results(0) is the return code.
            Dim results() As Object = Me.Invoke("InsertCustomerRecordByProductSerial", New Object() {ProductSerial, CompanyID})
            ' Example: CompanyID = 5 on entry is sent as 5, then overwritten by whatever the
            ' service returned in slot 1, even if that is the same 5.
            CompanyID = CType(results(1),Integer)
            ' The return code is read last. Reading it first and returning at once would skip the
            ' CompanyID write-back above.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub InsertCustomerRecordByProductSerialAsync(ByVal ProductSerial As String, ByVal CompanyID As Integer)
            Me.InsertCustomerRecordByProductSerialAsync(ProductSerial, CompanyID, Nothing)
        End Sub
        
        Public Overloads Sub InsertCustomerRecordByProductSerialAsync(ByVal ProductSerial As String, ByVal CompanyID As Integer, ByVal userState As Object)
            If (Me.InsertCustomerRecordByProductSerialOperationCompleted Is Nothing) Then
                Me.InsertCustomerRecordByProductSerialOperationCompleted = AddressOf Me.OnInsertCustomerRecordByProductSerialOperationCompleted
            End If
            ' CompanyID is copied into the request array by value. A caller who needs the returned
            ' value reads slot 1 of the event's results array.
            Me.InvokeAsync("InsertCustomerRecordByProductSerial", New Object() {ProductSerial, CompanyID}, Me.InsertCustomerRecordByProductSerialOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertCustomerRecordByProductSerialOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertCustomerRecordByProductSerialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the two-slot layout here, so slot 0 is the return code and slot 1
                ' is CompanyID, as in the blocking call.
                RaiseEvent InsertCustomerRecordByProductSerialCompleted(Me, New InsertCustomerRecordByProductSerialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LicenseType, RequestCode, ModuleCode and PackageCode go in that order, and one String
        ''' comes back. GenerateActivationCode is a separate operation with the first three only, so
        ''' adding or dropping PackageCode changes which operation runs, not just the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GenerateActivationCodeNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateActivationCodeNew(ByVal LicenseType As String, ByVal RequestCode As String, ByVal ModuleCode As String, ByVal PackageCode As String) As String
            ' The four slots are matched to elements by position. For example, putting PackageCode
            ' first would send the package value under the LicenseType element.
            Dim results() As Object = Me.Invoke("GenerateActivationCodeNew", New Object() {LicenseType, RequestCode, ModuleCode, PackageCode})
            ' The String is returned as the service sent it. No format or length check happens on
            ' the client.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GenerateActivationCodeNewAsync(ByVal LicenseType As String, ByVal RequestCode As String, ByVal ModuleCode As String, ByVal PackageCode As String)
            ' The short overload forwards the same four values in the same order with Nothing
            ' appended, so the two overloads always build identical requests.
            Me.GenerateActivationCodeNewAsync(LicenseType, RequestCode, ModuleCode, PackageCode, Nothing)
        End Sub
        
        Public Overloads Sub GenerateActivationCodeNewAsync(ByVal LicenseType As String, ByVal RequestCode As String, ByVal ModuleCode As String, ByVal PackageCode As String, ByVal userState As Object)
            If (Me.GenerateActivationCodeNewOperationCompleted Is Nothing) Then
                Me.GenerateActivationCodeNewOperationCompleted = AddressOf Me.OnGenerateActivationCodeNewOperationCompleted
            End If
            ' The same four-slot order as the blocking call. A change to one array has to be made
            ' to the other as well.
            Me.InvokeAsync("GenerateActivationCodeNew", New Object() {LicenseType, RequestCode, ModuleCode, PackageCode}, Me.GenerateActivationCodeNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateActivationCodeNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateActivationCodeNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateActivationCodeNewCompleted(Me, New GenerateActivationCodeNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the three-argument form. It has its own SOAPAction, so the service treats it as
        ''' distinct from GenerateActivationCodeNew and not as an overload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GenerateActivationCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateActivationCode(ByVal LicenseType As String, ByVal RequestCode As String, ByVal ModuleCode As String) As String
            ' Three positional slots. An empty ModuleCode is still sent, and the service decides
            ' how to treat it.
            Dim results() As Object = Me.Invoke("GenerateActivationCode", New Object() {LicenseType, RequestCode, ModuleCode})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GenerateActivationCodeAsync(ByVal LicenseType As String, ByVal RequestCode As String, ByVal ModuleCode As String)
            Me.GenerateActivationCodeAsync(LicenseType, RequestCode, ModuleCode, Nothing)
        End Sub
        
        Public Overloads Sub GenerateActivationCodeAsync(ByVal LicenseType As String, ByVal RequestCode As String, ByVal ModuleCode As String, ByVal userState As Object)
            If (Me.GenerateActivationCodeOperationCompleted Is Nothing) Then
                Me.GenerateActivationCodeOperationCompleted = AddressOf Me.OnGenerateActivationCodeOperationCompleted
            End If
            ' The same three values in the same order as the blocking call, with the cached
            ' delegate and the caller's state added.
            Me.InvokeAsync("GenerateActivationCode", New Object() {LicenseType, RequestCode, ModuleCode}, Me.GenerateActivationCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateActivationCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateActivationCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateActivationCodeCompleted(Me, New GenerateActivationCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Email, Password and OrderCode travel as three child elements of the request. The Integer
        ''' answer is whatever status the service defines.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserAuthentication", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserAuthentication(ByVal Email As String, ByVal Password As String, ByVal OrderCode As String) As Integer
            ' The credentials are placed in slots 1 and 2 and OrderCode in slot 3. Swapping Email
            ' and Password sends each under the other's element.
            Dim results() As Object = Me.Invoke("UserAuthentication", New Object() {Email, Password, OrderCode})
            ' The serializer has already produced an Integer, so this line only unboxes it.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UserAuthenticationAsync(ByVal Email As String, ByVal Password As String, ByVal OrderCode As String)
            Me.UserAuthenticationAsync(Email, Password, OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub UserAuthenticationAsync(ByVal Email As String, ByVal Password As String, ByVal OrderCode As String, ByVal userState As Object)
            If (Me.UserAuthenticationOperationCompleted Is Nothing) Then
                Me.UserAuthenticationOperationCompleted = AddressOf Me.OnUserAuthenticationOperationCompleted
            End If
            ' The cached delegate is shared by every UserAuthenticationAsync call on this
            ' instance. Each call is told apart only by the userState it was given.
            Me.InvokeAsync("UserAuthentication", New Object() {Email, Password, OrderCode}, Me.UserAuthenticationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUserAuthenticationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UserAuthenticationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args get one-slot Results holding the Integer status.
                RaiseEvent UserAuthenticationCompleted(Me, New UserAuthenticationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Integer result is a status code set by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsValidWebCredential", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidWebCredential(ByVal Email As String, ByVal Password As String) As Integer
            ' Email then Password. The same pair goes to GetMemberRecord, which returns the record
            ' rather than a status.
            Dim results() As Object = Me.Invoke("IsValidWebCredential", New Object() {Email, Password})
            ' The Integer is a value type, so a successful call always yields a number. No Nothing
            ' case needs handling here.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub IsValidWebCredentialAsync(ByVal Email As String, ByVal Password As String)
            Me.IsValidWebCredentialAsync(Email, Password, Nothing)
        End Sub
        
        Public Overloads Sub IsValidWebCredentialAsync(ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.IsValidWebCredentialOperationCompleted Is Nothing) Then
                Me.IsValidWebCredentialOperationCompleted = AddressOf Me.OnIsValidWebCredentialOperationCompleted
            End If
            Me.InvokeAsync("IsValidWebCredential", New Object() {Email, Password}, Me.IsValidWebCredentialOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsValidWebCredentialOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsValidWebCredentialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This callback is shared by every IsValidWebCredentialAsync call. The userState
                ' carried in invokeArgs is what tells them apart.
                RaiseEvent IsValidWebCredentialCompleted(Me, New IsValidWebCredentialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The answer is a String, not a Boolean. Callers compare its text, and the set of values
        ''' is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsValidProductSerialNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidProductSerialNumber(ByVal ProductSerial As String) As String
            ' The single ProductSerial goes unchanged. Any trimming or case handling has to be
            ' done by the caller before this point.
            Dim results() As Object = Me.Invoke("IsValidProductSerialNumber", New Object() {ProductSerial})
            ' Compare this text with care. A Nothing result and an empty string are different
            ' values, and either may arrive depending on the response.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsValidProductSerialNumberAsync(ByVal ProductSerial As String)
            Me.IsValidProductSerialNumberAsync(ProductSerial, Nothing)
        End Sub
        
        Public Overloads Sub IsValidProductSerialNumberAsync(ByVal ProductSerial As String, ByVal userState As Object)
            If (Me.IsValidProductSerialNumberOperationCompleted Is Nothing) Then
                Me.IsValidProductSerialNumberOperationCompleted = AddressOf Me.OnIsValidProductSerialNumberOperationCompleted
            End If
            Me.InvokeAsync("IsValidProductSerialNumber", New Object() {ProductSerial}, Me.IsValidProductSerialNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsValidProductSerialNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsValidProductSerialNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One-slot Results holding the String answer.
                RaiseEvent IsValidProductSerialNumberCompleted(Me, New IsValidProductSerialNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns a String like IsValidProductSerialNumber, so an empty or Nothing result is
        ''' not the same as a negative answer unless the caller treats it that way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsValidProductSerialNumberAlreadyActivated", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidProductSerialNumberAlreadyActivated(ByVal ProductSerial As String) As String
            ' The input is the same single ProductSerial as IsValidProductSerialNumber, but under
            ' a different operation, so the two answers come from two separate requests.
            Dim results() As Object = Me.Invoke("IsValidProductSerialNumberAlreadyActivated", New Object() {ProductSerial})
            ' As with the other String answers, the cast passes through whatever text the service
            ' sent.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsValidProductSerialNumberAlreadyActivatedAsync(ByVal ProductSerial As String)
            Me.IsValidProductSerialNumberAlreadyActivatedAsync(ProductSerial, Nothing)
        End Sub
        
        Public Overloads Sub IsValidProductSerialNumberAlreadyActivatedAsync(ByVal ProductSerial As String, ByVal userState As Object)
            If (Me.IsValidProductSerialNumberAlreadyActivatedOperationCompleted Is Nothing) Then
                Me.IsValidProductSerialNumberAlreadyActivatedOperationCompleted = AddressOf Me.OnIsValidProductSerialNumberAlreadyActivatedOperationCompleted
            End If
            Me.InvokeAsync("IsValidProductSerialNumberAlreadyActivated", New Object() {ProductSerial}, Me.IsValidProductSerialNumberAlreadyActivatedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsValidProductSerialNumberAlreadyActivatedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsValidProductSerialNumberAlreadyActivatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsValidProductSerialNumberAlreadyActivatedCompleted(Me, New IsValidProductSerialNumberAlreadyActivatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProductSerial first, then Email. Swapping the two arguments sends each value under the
        ''' other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsValidProductSerialNumberByEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidProductSerialNumberByEmail(ByVal ProductSerial As String, ByVal Email As String) As String
            ' Two positional slots, in the order of the parameter list.
            Dim results() As Object = Me.Invoke("IsValidProductSerialNumberByEmail", New Object() {ProductSerial, Email})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsValidProductSerialNumberByEmailAsync(ByVal ProductSerial As String, ByVal Email As String)
            Me.IsValidProductSerialNumberByEmailAsync(ProductSerial, Email, Nothing)
        End Sub
        
        Public Overloads Sub IsValidProductSerialNumberByEmailAsync(ByVal ProductSerial As String, ByVal Email As String, ByVal userState As Object)
            If (Me.IsValidProductSerialNumberByEmailOperationCompleted Is Nothing) Then
                Me.IsValidProductSerialNumberByEmailOperationCompleted = AddressOf Me.OnIsValidProductSerialNumberByEmailOperationCompleted
            End If
            Me.InvokeAsync("IsValidProductSerialNumberByEmail", New Object() {ProductSerial, Email}, Me.IsValidProductSerialNumberByEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsValidProductSerialNumberByEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsValidProductSerialNumberByEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsValidProductSerialNumberByEmailCompleted(Me, New IsValidProductSerialNumberByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single OrderID string goes in and a String comes back.
        ''' GenerateModuleCodeUsingProductSerialNumber is the separate operation that takes a serial
        ''' number instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GenerateModuleCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateModuleCode(ByVal OrderID As String) As String
            ' One slot. OrderID is a String here, even though other operations in this class pass
            ' identifiers such as CompanyID as Integer.
            Dim results() As Object = Me.Invoke("GenerateModuleCode", New Object() {OrderID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GenerateModuleCodeAsync(ByVal OrderID As String)
            Me.GenerateModuleCodeAsync(OrderID, Nothing)
        End Sub
        
        Public Overloads Sub GenerateModuleCodeAsync(ByVal OrderID As String, ByVal userState As Object)
            If (Me.GenerateModuleCodeOperationCompleted Is Nothing) Then
                Me.GenerateModuleCodeOperationCompleted = AddressOf Me.OnGenerateModuleCodeOperationCompleted
            End If
            ' Same one-slot array as the blocking call.
            Me.InvokeAsync("GenerateModuleCode", New Object() {OrderID}, Me.GenerateModuleCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateModuleCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateModuleCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateModuleCodeCompleted(Me, New GenerateModuleCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is keyed by ProductSerialNumber rather than OrderID. Passing an order identifier
        ''' here sends it under the serial element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GenerateModuleCodeUsingProductSerialNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateModuleCodeUsingProductSerialNumber(ByVal ProductSerialNumber As String) As String
            ' One positional slot, sent as given.
            Dim results() As Object = Me.Invoke("GenerateModuleCodeUsingProductSerialNumber", New Object() {ProductSerialNumber})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GenerateModuleCodeUsingProductSerialNumberAsync(ByVal ProductSerialNumber As String)
            Me.GenerateModuleCodeUsingProductSerialNumberAsync(ProductSerialNumber, Nothing)
        End Sub
        
        Public Overloads Sub GenerateModuleCodeUsingProductSerialNumberAsync(ByVal ProductSerialNumber As String, ByVal userState As Object)
            If (Me.GenerateModuleCodeUsingProductSerialNumberOperationCompleted Is Nothing) Then
                Me.GenerateModuleCodeUsingProductSerialNumberOperationCompleted = AddressOf Me.OnGenerateModuleCodeUsingProductSerialNumberOperationCompleted
            End If
            Me.InvokeAsync("GenerateModuleCodeUsingProductSerialNumber", New Object() {ProductSerialNumber}, Me.GenerateModuleCodeUsingProductSerialNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateModuleCodeUsingProductSerialNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateModuleCodeUsingProductSerialNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateModuleCodeUsingProductSerialNumberCompleted(Me, New GenerateModuleCodeUsingProductSerialNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns the same CustomerTable type as the two GetCustomerRecord operations, but
        ''' selected by Email and Password.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMemberRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMemberRecord(ByVal Email As String, ByVal Password As String) As CustomerTable
            ' Email in slot 1, Password in slot 2, matching the parameter list.
            Dim results() As Object = Me.Invoke("GetMemberRecord", New Object() {Email, Password})
            ' The cast only hands over the object built during Invoke. No copy of the record is
            ' made here.
            Return CType(results(0),CustomerTable)
        End Function
        
        Public Overloads Sub GetMemberRecordAsync(ByVal Email As String, ByVal Password As String)
            Me.GetMemberRecordAsync(Email, Password, Nothing)
        End Sub
        
        Public Overloads Sub GetMemberRecordAsync(ByVal Email As String, ByVal Password As String, ByVal userState As Object)
            If (Me.GetMemberRecordOperationCompleted Is Nothing) Then
                Me.GetMemberRecordOperationCompleted = AddressOf Me.OnGetMemberRecordOperationCompleted
            End If
            ' The credentials go into the array exactly as in the blocking call. Nothing about
            ' them is kept on the instance after the call.
            Me.InvokeAsync("GetMemberRecord", New Object() {Email, Password}, Me.GetMemberRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMemberRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMemberRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMemberRecordCompleted(Me, New GetMemberRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five values go in. Results has three slots: (0) the Integer return, (1) the RequestCode
        ''' the server sends back and (2) its LicenseID. ActivationCode, OrderCode and CompanyID are
        ''' ByVal and never change for the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveActivationCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveActivationCode(ByVal ActivationCode As String, ByRef RequestCode As String, ByVal OrderCode As String, ByVal CompanyID As Integer, ByRef LicenseID As Integer) As Integer
            ' RequestCode and LicenseID are sent with their current values as well as read back,
            ' so whatever the caller holds on entry reaches the service.
            Dim results() As Object = Me.Invoke("SaveActivationCode", New Object() {ActivationCode, RequestCode, OrderCode, CompanyID, LicenseID})
            ' Slot numbers follow the order of the ByRef parameters in the signature. RequestCode
            ' is the first ByRef, so it is slot 1.
            RequestCode = CType(results(1),String)
            ' Example: a caller passing LicenseID = 0 has it overwritten here by results(2),
            ' before the return code is handed back.
            LicenseID = CType(results(2),Integer)
            ' Both ByRef write-backs above have already run, so returning here cannot lose them.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' RequestCode and LicenseID are taken by value here, so any values the server sends back
        ''' reach the caller only through the completed event.
        ''' </summary>
        Public Overloads Sub SaveActivationCodeAsync(ByVal ActivationCode As String, ByVal RequestCode As String, ByVal OrderCode As String, ByVal CompanyID As Integer, ByVal LicenseID As Integer)
            ' The short overload forwards all five values plus Nothing. RequestCode and LicenseID
            ' stay unchanged in the caller.
            Me.SaveActivationCodeAsync(ActivationCode, RequestCode, OrderCode, CompanyID, LicenseID, Nothing)
        End Sub
        
        Public Overloads Sub SaveActivationCodeAsync(ByVal ActivationCode As String, ByVal RequestCode As String, ByVal OrderCode As String, ByVal CompanyID As Integer, ByVal LicenseID As Integer, ByVal userState As Object)
            If (Me.SaveActivationCodeOperationCompleted Is Nothing) Then
                Me.SaveActivationCodeOperationCompleted = AddressOf Me.OnSaveActivationCodeOperationCompleted
            End If
            ' Same five-slot order as the blocking call. The array is the only thing that ties
            ' each value to its element.
            Me.InvokeAsync("SaveActivationCode", New Object() {ActivationCode, RequestCode, OrderCode, CompanyID, LicenseID}, Me.SaveActivationCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActivationCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveActivationCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the three-slot layout of the blocking call: (0) return code, (1)
                ' RequestCode, (2) LicenseID.
                RaiseEvent SaveActivationCodeCompleted(Me, New SaveActivationCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate operation from SaveActivationCode on the service. The messages differ
        ''' only in the third element's name, so sending an OrderCode here would arrive as a
        ''' ProductSerialNumber.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SavePDAActivationCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SavePDAActivationCode(ByVal ActivationCode As String, ByRef RequestCode As String, ByVal ProductSerialNumber As String, ByVal CompanyID As Integer, ByRef LicenseID As Integer) As Integer
            ' The results layout matches SaveActivationCode: (0) is the return code, (1) is
            ' RequestCode and (2) is LicenseID. Only the third input differs, carrying
            ' ProductSerialNumber in place of OrderCode.
            Dim results() As Object = Me.Invoke("SavePDAActivationCode", New Object() {ActivationCode, RequestCode, ProductSerialNumber, CompanyID, LicenseID})
            ' RequestCode is written back before LicenseID. Both reads are independent, so their
            ' order only has to stay ahead of the Return.
            RequestCode = CType(results(1),String)
            ' LicenseID takes the server's value from slot 2. A caller reading it after the call
            ' sees this value, not the one it passed in.
            LicenseID = CType(results(2),Integer)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SavePDAActivationCodeAsync(ByVal ActivationCode As String, ByVal RequestCode As String, ByVal ProductSerialNumber As String, ByVal CompanyID As Integer, ByVal LicenseID As Integer)
            Me.SavePDAActivationCodeAsync(ActivationCode, RequestCode, ProductSerialNumber, CompanyID, LicenseID, Nothing)
        End Sub
        
        Public Overloads Sub SavePDAActivationCodeAsync(ByVal ActivationCode As String, ByVal RequestCode As String, ByVal ProductSerialNumber As String, ByVal CompanyID As Integer, ByVal LicenseID As Integer, ByVal userState As Object)
            If (Me.SavePDAActivationCodeOperationCompleted Is Nothing) Then
                Me.SavePDAActivationCodeOperationCompleted = AddressOf Me.OnSavePDAActivationCodeOperationCompleted
            End If
            ' Same five positional slots as the blocking call, with ProductSerialNumber third.
            Me.InvokeAsync("SavePDAActivationCode", New Object() {ActivationCode, RequestCode, ProductSerialNumber, CompanyID, LicenseID}, Me.SavePDAActivationCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSavePDAActivationCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SavePDAActivationCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The three-slot Results goes to the event args whole. The returned RequestCode
                ' and LicenseID can be found there only.
                RaiseEvent SavePDAActivationCodeCompleted(Me, New SavePDAActivationCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wire operation is SaveActivationCodeNew, with the same parameter shape as
        ''' SavePDAActivationCode. Which of the two the service runs depends only on the SOAPAction
        ''' and element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveActivationCodeNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveActivationCodeNew(ByVal ActivationCode As String, ByRef RequestCode As String, ByVal ProductSerialNumber As String, ByVal CompanyID As Integer, ByRef LicenseID As Integer) As Integer
            ' This uses the same layout as SavePDAActivationCode: (0) is the return code, (1) is
            ' RequestCode and (2) is LicenseID. Reordering the ByRef parameters would shift which
            ' slot each one reads.
            Dim results() As Object = Me.Invoke("SaveActivationCodeNew", New Object() {ActivationCode, RequestCode, ProductSerialNumber, CompanyID, LicenseID})
            RequestCode = CType(results(1),String)
            LicenseID = CType(results(2),Integer)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SaveActivationCodeNewAsync(ByVal ActivationCode As String, ByVal RequestCode As String, ByVal ProductSerialNumber As String, ByVal CompanyID As Integer, ByVal LicenseID As Integer)
            Me.SaveActivationCodeNewAsync(ActivationCode, RequestCode, ProductSerialNumber, CompanyID, LicenseID, Nothing)
        End Sub
        
        Public Overloads Sub SaveActivationCodeNewAsync(ByVal ActivationCode As String, ByVal RequestCode As String, ByVal ProductSerialNumber As String, ByVal CompanyID As Integer, ByVal LicenseID As Integer, ByVal userState As Object)
            If (Me.SaveActivationCodeNewOperationCompleted Is Nothing) Then
                Me.SaveActivationCodeNewOperationCompleted = AddressOf Me.OnSaveActivationCodeNewOperationCompleted
            End If
            ' The array matches the blocking call's five slots, so an edit to either must be made
            ' to both.
            Me.InvokeAsync("SaveActivationCodeNew", New Object() {ActivationCode, RequestCode, ProductSerialNumber, CompanyID, LicenseID}, Me.SaveActivationCodeNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveActivationCodeNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveActivationCodeNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results again holds (0) return code, (1) RequestCode, (2) LicenseID.
                RaiseEvent SaveActivationCodeNewCompleted(Me, New SaveActivationCodeNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Integer result is a code from the service, and this call only checks the code.
        ''' DeActivation is the separate call that acts on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsvalidDeactivationCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsvalidDeactivationCode(ByVal UnInstallCode As String) As Integer
            ' UnInstallCode is the only input. The same value goes to DeActivation.
            Dim results() As Object = Me.Invoke("IsvalidDeactivationCode", New Object() {UnInstallCode})
            ' The Integer is unboxed as sent. Its codes are the service's, and this client
            ' compares none of them.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub IsvalidDeactivationCodeAsync(ByVal UnInstallCode As String)
            Me.IsvalidDeactivationCodeAsync(UnInstallCode, Nothing)
        End Sub
        
        Public Overloads Sub IsvalidDeactivationCodeAsync(ByVal UnInstallCode As String, ByVal userState As Object)
            If (Me.IsvalidDeactivationCodeOperationCompleted Is Nothing) Then
                Me.IsvalidDeactivationCodeOperationCompleted = AddressOf Me.OnIsvalidDeactivationCodeOperationCompleted
            End If
            ' Calling this and DeActivationAsync back to back does not order the two requests.
            ' Either may complete first.
            Me.InvokeAsync("IsvalidDeactivationCode", New Object() {UnInstallCode}, Me.IsvalidDeactivationCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsvalidDeactivationCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsvalidDeactivationCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsvalidDeactivationCodeCompleted(Me, New IsvalidDeactivationCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same UnInstallCode as IsvalidDeactivationCode. Calling the check first
        ''' and this second is two separate requests, and the server state may change between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeActivation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeActivation(ByVal UnInstallCode As String) As Integer
            ' One-slot request with the same UnInstallCode element name as
            ' IsvalidDeactivationCode.
            Dim results() As Object = Me.Invoke("DeActivation", New Object() {UnInstallCode})
            ' The return is an Integer code from the service. It is not a Boolean, and no value is
            ' treated specially here.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub DeActivationAsync(ByVal UnInstallCode As String)
            Me.DeActivationAsync(UnInstallCode, Nothing)
        End Sub
        
        Public Overloads Sub DeActivationAsync(ByVal UnInstallCode As String, ByVal userState As Object)
            If (Me.DeActivationOperationCompleted Is Nothing) Then
                Me.DeActivationOperationCompleted = AddressOf Me.OnDeActivationOperationCompleted
            End If
            ' Starting this without waiting for the check's completion sends both requests at
            ' once. The check's answer then cannot govern this call.
            Me.InvokeAsync("DeActivation", New Object() {UnInstallCode}, Me.DeActivationOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeActivationOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeActivationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One-slot Results carrying the Integer code.
                RaiseEvent DeActivationCompleted(Me, New DeActivationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' OrderCode goes in and the service's Integer comes back. Integer is a value type, so 0 is
        ''' an ordinary answer here. It only means "not found" if the service defines it that way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrderQty", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrderQty(ByVal OrderCode As String) As Integer
            Dim results() As Object = Me.Invoke("GetOrderQty", New Object() {OrderCode})
            ' Unboxes the Integer built during Invoke.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetOrderQtyAsync(ByVal OrderCode As String)
            Me.GetOrderQtyAsync(OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub GetOrderQtyAsync(ByVal OrderCode As String, ByVal userState As Object)
            If (Me.GetOrderQtyOperationCompleted Is Nothing) Then
                Me.GetOrderQtyOperationCompleted = AddressOf Me.OnGetOrderQtyOperationCompleted
            End If
            ' One-slot array, same as the blocking call.
            Me.InvokeAsync("GetOrderQty", New Object() {OrderCode}, Me.GetOrderQtyOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrderQtyOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOrderQtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrderQtyCompleted(Me, New GetOrderQtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The answer is a String, not a Boolean. Callers must compare its text, and Nothing and
        ''' empty are distinct possible values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsEmailAlreadyRegister", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsEmailAlreadyRegister(ByVal Email As String) As String
            Dim results() As Object = Me.Invoke("IsEmailAlreadyRegister", New Object() {Email})
            ' The text is passed through as the service sent it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsEmailAlreadyRegisterAsync(ByVal Email As String)
            Me.IsEmailAlreadyRegisterAsync(Email, Nothing)
        End Sub
        
        Public Overloads Sub IsEmailAlreadyRegisterAsync(ByVal Email As String, ByVal userState As Object)
            If (Me.IsEmailAlreadyRegisterOperationCompleted Is Nothing) Then
                Me.IsEmailAlreadyRegisterOperationCompleted = AddressOf Me.OnIsEmailAlreadyRegisterOperationCompleted
            End If
            Me.InvokeAsync("IsEmailAlreadyRegister", New Object() {Email}, Me.IsEmailAlreadyRegisterOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsEmailAlreadyRegisterOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsEmailAlreadyRegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsEmailAlreadyRegisterCompleted(Me, New IsEmailAlreadyRegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two machine identifiers and the serial go in this order. Swapping the first two
        ''' arguments sends each under the other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActivatedActivationCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActivatedActivationCode(ByVal machineid1 As String, ByVal machineid2 As String, ByVal ProductSerial As String) As String
            ' Three positional slots: machineid1, machineid2, ProductSerial.
            Dim results() As Object = Me.Invoke("GetActivatedActivationCode", New Object() {machineid1, machineid2, ProductSerial})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetActivatedActivationCodeAsync(ByVal machineid1 As String, ByVal machineid2 As String, ByVal ProductSerial As String)
            Me.GetActivatedActivationCodeAsync(machineid1, machineid2, ProductSerial, Nothing)
        End Sub
        
        Public Overloads Sub GetActivatedActivationCodeAsync(ByVal machineid1 As String, ByVal machineid2 As String, ByVal ProductSerial As String, ByVal userState As Object)
            If (Me.GetActivatedActivationCodeOperationCompleted Is Nothing) Then
                Me.GetActivatedActivationCodeOperationCompleted = AddressOf Me.OnGetActivatedActivationCodeOperationCompleted
            End If
            ' The same three slots as the blocking call, in the same order.
            Me.InvokeAsync("GetActivatedActivationCode", New Object() {machineid1, machineid2, ProductSerial}, Me.GetActivatedActivationCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActivatedActivationCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActivatedActivationCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActivatedActivationCodeCompleted(Me, New GetActivatedActivationCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like GetOrderQty, this is keyed by OrderCode and returns an Integer. Each comes from its
        ''' own request, so two calls may reflect different moments on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInstalledCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInstalledCount(ByVal OrderCode As String) As Integer
            Dim results() As Object = Me.Invoke("GetInstalledCount", New Object() {OrderCode})
            ' Unboxes the Integer from slot 0. A successful call cannot yield Nothing.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetInstalledCountAsync(ByVal OrderCode As String)
            Me.GetInstalledCountAsync(OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub GetInstalledCountAsync(ByVal OrderCode As String, ByVal userState As Object)
            If (Me.GetInstalledCountOperationCompleted Is Nothing) Then
                Me.GetInstalledCountOperationCompleted = AddressOf Me.OnGetInstalledCountOperationCompleted
            End If
            Me.InvokeAsync("GetInstalledCount", New Object() {OrderCode}, Me.GetInstalledCountOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInstalledCountOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInstalledCountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetInstalledCountCompleted(Me, New GetInstalledCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PackageCode first, then OrderCode. Swapping them sends each value under the other's
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveModule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveModule(ByVal PackageCode As String, ByVal OrderCode As String) As Integer
            ' Two positional slots, matching the parameter list.
            Dim results() As Object = Me.Invoke("SaveModule", New Object() {PackageCode, OrderCode})
            ' The Integer return is a service code with no meaning assigned on this side.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub SaveModuleAsync(ByVal PackageCode As String, ByVal OrderCode As String)
            Me.SaveModuleAsync(PackageCode, OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub SaveModuleAsync(ByVal PackageCode As String, ByVal OrderCode As String, ByVal userState As Object)
            If (Me.SaveModuleOperationCompleted Is Nothing) Then
                Me.SaveModuleOperationCompleted = AddressOf Me.OnSaveModuleOperationCompleted
            End If
            Me.InvokeAsync("SaveModule", New Object() {PackageCode, OrderCode}, Me.SaveModuleOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveModuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveModuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveModuleCompleted(Me, New SaveModuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only an Integer comes back. No serial strings are returned through this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PreGenProductSerialNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PreGenProductSerialNumber(ByVal OrderCode As String) As Integer
            Dim results() As Object = Me.Invoke("PreGenProductSerialNumber", New Object() {OrderCode})
            ' Unboxes the Integer from slot 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub PreGenProductSerialNumberAsync(ByVal OrderCode As String)
            Me.PreGenProductSerialNumberAsync(OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub PreGenProductSerialNumberAsync(ByVal OrderCode As String, ByVal userState As Object)
            If (Me.PreGenProductSerialNumberOperationCompleted Is Nothing) Then
                Me.PreGenProductSerialNumberOperationCompleted = AddressOf Me.OnPreGenProductSerialNumberOperationCompleted
            End If
            Me.InvokeAsync("PreGenProductSerialNumber", New Object() {OrderCode}, Me.PreGenProductSerialNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnPreGenProductSerialNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.PreGenProductSerialNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PreGenProductSerialNumberCompleted(Me, New PreGenProductSerialNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One ProductSerial in, one String out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPackageModuleByProductSerial", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackageModuleByProductSerial(ByVal ProductSerial As String) As String
            Dim results() As Object = Me.Invoke("GetPackageModuleByProductSerial", New Object() {ProductSerial})
            ' The String is returned unchanged. Splitting or parsing it is left to the caller.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetPackageModuleByProductSerialAsync(ByVal ProductSerial As String)
            Me.GetPackageModuleByProductSerialAsync(ProductSerial, Nothing)
        End Sub
        
        Public Overloads Sub GetPackageModuleByProductSerialAsync(ByVal ProductSerial As String, ByVal userState As Object)
            If (Me.GetPackageModuleByProductSerialOperationCompleted Is Nothing) Then
                Me.GetPackageModuleByProductSerialOperationCompleted = AddressOf Me.OnGetPackageModuleByProductSerialOperationCompleted
            End If
            Me.InvokeAsync("GetPackageModuleByProductSerial", New Object() {ProductSerial}, Me.GetPackageModuleByProductSerialOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackageModuleByProductSerialOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPackageModuleByProductSerialCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPackageModuleByProductSerialCompleted(Me, New GetPackageModuleByProductSerialCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The OrderCode is transformed by the service. The client only passes the string through,
        ''' so the call fails when the service cannot be reached.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EncryptOrderCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EncryptOrderCode(ByVal OrderCode As String) As String
            ' One slot. The result in slot 0 replaces nothing on the caller's side, because
            ' OrderCode is ByVal.
            Dim results() As Object = Me.Invoke("EncryptOrderCode", New Object() {OrderCode})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EncryptOrderCodeAsync(ByVal OrderCode As String)
            Me.EncryptOrderCodeAsync(OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub EncryptOrderCodeAsync(ByVal OrderCode As String, ByVal userState As Object)
            If (Me.EncryptOrderCodeOperationCompleted Is Nothing) Then
                Me.EncryptOrderCodeOperationCompleted = AddressOf Me.OnEncryptOrderCodeOperationCompleted
            End If
            Me.InvokeAsync("EncryptOrderCode", New Object() {OrderCode}, Me.EncryptOrderCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnEncryptOrderCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.EncryptOrderCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EncryptOrderCodeCompleted(Me, New EncryptOrderCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This reverses EncryptOrderCode on the service. Feeding it text that EncryptOrderCode did
        ''' not produce yields whatever the service returns for that input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecryptOrderCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DecryptOrderCode(ByVal OrderCode As String) As String
            ' One positional slot, sent as given.
            Dim results() As Object = Me.Invoke("DecryptOrderCode", New Object() {OrderCode})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DecryptOrderCodeAsync(ByVal OrderCode As String)
            Me.DecryptOrderCodeAsync(OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub DecryptOrderCodeAsync(ByVal OrderCode As String, ByVal userState As Object)
            If (Me.DecryptOrderCodeOperationCompleted Is Nothing) Then
                Me.DecryptOrderCodeOperationCompleted = AddressOf Me.OnDecryptOrderCodeOperationCompleted
            End If
            Me.InvokeAsync("DecryptOrderCode", New Object() {OrderCode}, Me.DecryptOrderCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnDecryptOrderCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.DecryptOrderCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DecryptOrderCodeCompleted(Me, New DecryptOrderCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string is sent to the service, which computes and returns the result. Nothing is
        ''' computed on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EncryptMD5", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EncryptMD5(ByVal str As String) As String
            ' The input string travels in the request, and the result comes back as a String whose
            ' format the service decides.
            Dim results() As Object = Me.Invoke("EncryptMD5", New Object() {str})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EncryptMD5Async(ByVal str As String)
            Me.EncryptMD5Async(str, Nothing)
        End Sub
        
        Public Overloads Sub EncryptMD5Async(ByVal str As String, ByVal userState As Object)
            If (Me.EncryptMD5OperationCompleted Is Nothing) Then
                Me.EncryptMD5OperationCompleted = AddressOf Me.OnEncryptMD5OperationCompleted
            End If
            ' Same one-slot array as the blocking call.
            Me.InvokeAsync("EncryptMD5", New Object() {str}, Me.EncryptMD5OperationCompleted, userState)
        End Sub
        
        Private Sub OnEncryptMD5OperationCompleted(ByVal arg As Object)
            If (Not (Me.EncryptMD5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EncryptMD5Completed(Me, New EncryptMD5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wire names are Activation, ActivationResponse and ActivationResult, but the .NET
        ''' method is called CallActivation. Invoke on the next lines takes the .NET name. The
        ''' XmlElement attribute on the return value maps the ActivationResult element onto the
        ''' String result. Renaming the method leaves the message unchanged; editing the attribute
        ''' strings changes it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Activation", RequestElementName:="Activation", RequestNamespace:="http://tempuri.org/", ResponseElementName:="ActivationResponse", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallActivation(ByVal Email As String, ByVal Password As String, ByVal OrderCode As String, ByVal RequestCode As String, ByVal CompanyName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal City As String, ByVal State As String, ByVal Postcode As String, ByVal Country As String, ByVal ContactPerson As String, ByVal Position As String, ByVal CountryCode As String, ByVal PhoneNo As String, ByVal FaxNo As String, ByVal CompanyURL As String) As <System.Xml.Serialization.XmlElementAttribute("ActivationResult")> String
            ' The nineteen values go in the exact order of the parameter list. Array slots are
            ' paired with parameters by position, so swapping two entries sends, for example,
            ' City's value under the State element.
            Dim results() As Object = Me.Invoke("CallActivation", New Object() {Email, Password, OrderCode, RequestCode, CompanyName, Address1, Address2, Address3, Address4, City, State, Postcode, Country, ContactPerson, Position, CountryCode, PhoneNo, FaxNo, CompanyURL})
            ' The String read here came from the ActivationResult element, which the return
            ' attribute maps to slot 0.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CallActivationAsync(ByVal Email As String, ByVal Password As String, ByVal OrderCode As String, ByVal RequestCode As String, ByVal CompanyName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal City As String, ByVal State As String, ByVal Postcode As String, ByVal Country As String, ByVal ContactPerson As String, ByVal Position As String, ByVal CountryCode As String, ByVal PhoneNo As String, ByVal FaxNo As String, ByVal CompanyURL As String)
            Me.CallActivationAsync(Email, Password, OrderCode, RequestCode, CompanyName, Address1, Address2, Address3, Address4, City, State, Postcode, Country, ContactPerson, Position, CountryCode, PhoneNo, FaxNo, CompanyURL, Nothing)
        End Sub
        
        Public Overloads Sub CallActivationAsync(ByVal Email As String, ByVal Password As String, ByVal OrderCode As String, ByVal RequestCode As String, ByVal CompanyName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal City As String, ByVal State As String, ByVal Postcode As String, ByVal Country As String, ByVal ContactPerson As String, ByVal Position As String, ByVal CountryCode As String, ByVal PhoneNo As String, ByVal FaxNo As String, ByVal CompanyURL As String, ByVal userState As Object)
            If (Me.CallActivationOperationCompleted Is Nothing) Then
                Me.CallActivationOperationCompleted = AddressOf Me.OnCallActivationOperationCompleted
            End If
            ' InvokeAsync also takes the .NET name CallActivation. Passing the wire name
            ' Activation would not match any method of this class.
            Me.InvokeAsync("CallActivation", New Object() {Email, Password, OrderCode, RequestCode, CompanyName, Address1, Address2, Address3, Address4, City, State, Postcode, Country, ContactPerson, Position, CountryCode, PhoneNo, FaxNo, CompanyURL}, Me.CallActivationOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallActivationOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallActivationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One-slot Results holding the String answer.
                RaiseEvent CallActivationCompleted(Me, New CallActivationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike CallActivation, the wire names here are the .NET names, so no request or response
        ''' element names are overridden.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivationNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ActivationNew(ByVal Email As String, ByVal Password As String, ByVal ProductSerialNumber As String, ByVal RequestCode As String, ByVal CompanyName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal City As String, ByVal State As String, ByVal Postcode As String, ByVal Country As String, ByVal ContactPerson As String, ByVal Position As String, ByVal CountryCode As String, ByVal PhoneNo As String, ByVal FaxNo As String, ByVal CompanyURL As String) As String
            ' This has the same nineteen-slot layout as CallActivation, except the third slot
            ' carries ProductSerialNumber instead of OrderCode. Order matters for the same reason.
            Dim results() As Object = Me.Invoke("ActivationNew", New Object() {Email, Password, ProductSerialNumber, RequestCode, CompanyName, Address1, Address2, Address3, Address4, City, State, Postcode, Country, ContactPerson, Position, CountryCode, PhoneNo, FaxNo, CompanyURL})
            ' Returns slot 0 as sent. There are no ByRef parameters to write back.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ActivationNewAsync(ByVal Email As String, ByVal Password As String, ByVal ProductSerialNumber As String, ByVal RequestCode As String, ByVal CompanyName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal City As String, ByVal State As String, ByVal Postcode As String, ByVal Country As String, ByVal ContactPerson As String, ByVal Position As String, ByVal CountryCode As String, ByVal PhoneNo As String, ByVal FaxNo As String, ByVal CompanyURL As String)
            Me.ActivationNewAsync(Email, Password, ProductSerialNumber, RequestCode, CompanyName, Address1, Address2, Address3, Address4, City, State, Postcode, Country, ContactPerson, Position, CountryCode, PhoneNo, FaxNo, CompanyURL, Nothing)
        End Sub
        
        Public Overloads Sub ActivationNewAsync(ByVal Email As String, ByVal Password As String, ByVal ProductSerialNumber As String, ByVal RequestCode As String, ByVal CompanyName As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal City As String, ByVal State As String, ByVal Postcode As String, ByVal Country As String, ByVal ContactPerson As String, ByVal Position As String, ByVal CountryCode As String, ByVal PhoneNo As String, ByVal FaxNo As String, ByVal CompanyURL As String, ByVal userState As Object)
            If (Me.ActivationNewOperationCompleted Is Nothing) Then
                Me.ActivationNewOperationCompleted = AddressOf Me.OnActivationNewOperationCompleted
            End If
            ' Same nineteen slots as the blocking call, with ProductSerialNumber third.
            Me.InvokeAsync("ActivationNew", New Object() {Email, Password, ProductSerialNumber, RequestCode, CompanyName, Address1, Address2, Address3, Address4, City, State, Postcode, Country, ContactPerson, Position, CountryCode, PhoneNo, FaxNo, CompanyURL}, Me.ActivationNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivationNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivationNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ActivationNewCompleted(Me, New ActivationNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataTable is rebuilt from the schema and rows in the response. Edits to it stay on
        ''' the client unless they are sent back through another operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPurchasedSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPurchasedSummary(ByVal Email As String) As System.Data.DataTable
            ' Email is the only input. The whole table comes back in one response, so its size
            ' grows with the rows the service returns.
            Dim results() As Object = Me.Invoke("GetPurchasedSummary", New Object() {Email})
            ' The cast hands over the table built during Invoke. Its columns are whatever the
            ' response schema described.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetPurchasedSummaryAsync(ByVal Email As String)
            Me.GetPurchasedSummaryAsync(Email, Nothing)
        End Sub
        
        Public Overloads Sub GetPurchasedSummaryAsync(ByVal Email As String, ByVal userState As Object)
            If (Me.GetPurchasedSummaryOperationCompleted Is Nothing) Then
                Me.GetPurchasedSummaryOperationCompleted = AddressOf Me.OnGetPurchasedSummaryOperationCompleted
            End If
            ' One-slot array matching the blocking call.
            Me.InvokeAsync("GetPurchasedSummary", New Object() {Email}, Me.GetPurchasedSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPurchasedSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPurchasedSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results slot 0 holds the rebuilt DataTable.
                RaiseEvent GetPurchasedSummaryCompleted(Me, New GetPurchasedSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPurchasedSummaryNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPurchasedSummaryNew(ByVal Email As String) As System.Data.DataTable
            ' This is a separate operation with the same Email input as GetPurchasedSummary. Each
            ' returns its own independently built table.
            Dim results() As Object = Me.Invoke("GetPurchasedSummaryNew", New Object() {Email})
            ' Same cast as GetPurchasedSummary. The columns may differ between the two operations.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetPurchasedSummaryNewAsync(ByVal Email As String)
            Me.GetPurchasedSummaryNewAsync(Email, Nothing)
        End Sub
        
        Public Overloads Sub GetPurchasedSummaryNewAsync(ByVal Email As String, ByVal userState As Object)
            If (Me.GetPurchasedSummaryNewOperationCompleted Is Nothing) Then
                Me.GetPurchasedSummaryNewOperationCompleted = AddressOf Me.OnGetPurchasedSummaryNewOperationCompleted
            End If
            Me.InvokeAsync("GetPurchasedSummaryNew", New Object() {Email}, Me.GetPurchasedSummaryNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPurchasedSummaryNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPurchasedSummaryNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPurchasedSummaryNewCompleted(Me, New GetPurchasedSummaryNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns a DataTable built from the response. An OrderCode the service cannot match
        ''' yields whatever table the service sends, not an exception, unless the service raises a
        ''' fault.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActivationRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActivationRecord(ByVal OrderCode As String) As System.Data.DataTable
            ' One OrderCode slot.
            Dim results() As Object = Me.Invoke("GetActivationRecord", New Object() {OrderCode})
            ' The returned DataTable is separate from any earlier one. Calling twice gives two
            ' distinct tables.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetActivationRecordAsync(ByVal OrderCode As String)
            Me.GetActivationRecordAsync(OrderCode, Nothing)
        End Sub
        
        Public Overloads Sub GetActivationRecordAsync(ByVal OrderCode As String, ByVal userState As Object)
            If (Me.GetActivationRecordOperationCompleted Is Nothing) Then
                Me.GetActivationRecordOperationCompleted = AddressOf Me.OnGetActivationRecordOperationCompleted
            End If
            ' Same one-slot array as the blocking call.
            Me.InvokeAsync("GetActivationRecord", New Object() {OrderCode}, Me.GetActivationRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActivationRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActivationRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActivationRecordCompleted(Me, New GetActivationRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both keys are sent in this order: OrderCode first, then ProdID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActivationRecordByProductID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActivationRecordByProductID(ByVal OrderCode As String, ByVal ProdID As String) As System.Data.DataTable
            ' OrderCode then ProdID, matched by position.
            Dim results() As Object = Me.Invoke("GetActivationRecordByProductID", New Object() {OrderCode, ProdID})
            ' Returns the table built from this response only.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Overloads Sub GetActivationRecordByProductIDAsync(ByVal OrderCode As String, ByVal ProdID As String)
            Me.GetActivationRecordByProductIDAsync(OrderCode, ProdID, Nothing)
        End Sub
        
        Public Overloads Sub GetActivationRecordByProductIDAsync(ByVal OrderCode As String, ByVal ProdID As String, ByVal userState As Object)
            If (Me.GetActivationRecordByProductIDOperationCompleted Is Nothing) Then
                Me.GetActivationRecordByProductIDOperationCompleted = AddressOf Me.OnGetActivationRecordByProductIDOperationCompleted
            End If
            Me.InvokeAsync("GetActivationRecordByProductID", New Object() {OrderCode, ProdID}, Me.GetActivationRecordByProductIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActivationRecordByProductIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActivationRecordByProductIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetActivationRecordByProductIDCompleted(Me, New GetActivationRecordByProductIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' deviceID first, then ModuleCode. Swapping them sends each under the other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GenerateMobileActivationCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateMobileActivationCode(ByVal deviceID As String, ByVal ModuleCode As String) As String
            ' Two positional slots, in the order of the parameter list.
            Dim results() As Object = Me.Invoke("GenerateMobileActivationCode", New Object() {deviceID, ModuleCode})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GenerateMobileActivationCodeAsync(ByVal deviceID As String, ByVal ModuleCode As String)
            Me.GenerateMobileActivationCodeAsync(deviceID, ModuleCode, Nothing)
        End Sub
        
        Public Overloads Sub GenerateMobileActivationCodeAsync(ByVal deviceID As String, ByVal ModuleCode As String, ByVal userState As Object)
            If (Me.GenerateMobileActivationCodeOperationCompleted Is Nothing) Then
                Me.GenerateMobileActivationCodeOperationCompleted = AddressOf Me.OnGenerateMobileActivationCodeOperationCompleted
            End If
            Me.InvokeAsync("GenerateMobileActivationCode", New Object() {deviceID, ModuleCode}, Me.GenerateMobileActivationCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateMobileActivationCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GenerateMobileActivationCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateMobileActivationCodeCompleted(Me, New GenerateMobileActivationCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The result is a String rather than a Boolean; its possible values come from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsActivationCodeCorrectGen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsActivationCodeCorrectGen(ByVal PDAactivationCode As String, ByVal HashMacAddress As String) As String
            ' PDAactivationCode first, then HashMacAddress.
            Dim results() As Object = Me.Invoke("IsActivationCodeCorrectGen", New Object() {PDAactivationCode, HashMacAddress})
            ' Returns the String answer as sent. It is not a Boolean, so the caller must compare
            ' its text.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IsActivationCodeCorrectGenAsync(ByVal PDAactivationCode As String, ByVal HashMacAddress As String)
            Me.IsActivationCodeCorrectGenAsync(PDAactivationCode, HashMacAddress, Nothing)
        End Sub
        
        Public Overloads Sub IsActivationCodeCorrectGenAsync(ByVal PDAactivationCode As String, ByVal HashMacAddress As String, ByVal userState As Object)
            If (Me.IsActivationCodeCorrectGenOperationCompleted Is Nothing) Then
                Me.IsActivationCodeCorrectGenOperationCompleted = AddressOf Me.OnIsActivationCodeCorrectGenOperationCompleted
            End If
            Me.InvokeAsync("IsActivationCodeCorrectGen", New Object() {PDAactivationCode, HashMacAddress}, Me.IsActivationCodeCorrectGenOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsActivationCodeCorrectGenOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsActivationCodeCorrectGenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsActivationCodeCorrectGenCompleted(Me, New IsActivationCodeCorrectGenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There is no return value, but this is still a request and response exchange: Invoke
        ''' blocks until the service answers and throws on a fault. All fifteen values, the dates
        ''' included, travel as strings, so their format is whatever the caller builds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertInstallStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub InsertInstallStatus(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            ' The array order must follow the parameter list; the fifteen slots are matched to
            ' elements by position.
            Me.Invoke("InsertInstallStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus})
        End Sub
        
        ''' <summary>
        ''' The short overload forwards all fifteen strings in the same order and adds Nothing as
        ''' the state.
        ''' </summary>
        Public Overloads Sub InsertInstallStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            Me.InsertInstallStatusAsync(CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fifteen values plus userState. The values must stay in the same order as the blocking
        ''' InsertInstallStatus.
        ''' </summary>
        Public Overloads Sub InsertInstallStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String, ByVal userState As Object)
            If (Me.InsertInstallStatusOperationCompleted Is Nothing) Then
                Me.InsertInstallStatusOperationCompleted = AddressOf Me.OnInsertInstallStatusOperationCompleted
            End If
            ' The fifteen slots are matched to elements by position, as in the blocking call.
            ' Inserting a new value anywhere but the end shifts every element after it.
            Me.InvokeAsync("InsertInstallStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus}, Me.InsertInstallStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event is raised for every completion, so a handler learns whether the service
        ''' accepted the status only from Error.
        ''' </summary>
        Private Sub OnInsertInstallStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertInstallStatusCompletedEvent) Is Nothing) Then
                ' The cast still uses InvokeCompletedEventArgs, but only its Error, Cancelled and
                ' UserState are read. Results is not passed on.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result to carry, so the plain AsyncCompletedEventArgs is raised.
                ' Handlers get only Error, Cancelled and UserState.
                RaiseEvent InsertInstallStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same fifteen string fields in the same order as InsertInstallStatus; only
        ''' the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateInstallOrUninstallStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateInstallOrUninstallStatus(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            ' Invoke's return value is discarded, because the operation returns nothing and has no
            ' ByRef parameters.
            Me.Invoke("UpdateInstallOrUninstallStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus})
        End Sub
        
        ''' <summary>
        ''' The short overload forwards the same fifteen strings plus Nothing.
        ''' </summary>
        Public Overloads Sub UpdateInstallOrUninstallStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            Me.UpdateInstallOrUninstallStatusAsync(CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus, Nothing)
        End Sub
        
        Public Overloads Sub UpdateInstallOrUninstallStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String, ByVal userState As Object)
            If (Me.UpdateInstallOrUninstallStatusOperationCompleted Is Nothing) Then
                Me.UpdateInstallOrUninstallStatusOperationCompleted = AddressOf Me.OnUpdateInstallOrUninstallStatusOperationCompleted
            End If
            ' The same fifteen-slot order as the blocking UpdateInstallOrUninstallStatus.
            Me.InvokeAsync("UpdateInstallOrUninstallStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus}, Me.UpdateInstallOrUninstallStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateInstallOrUninstallStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateInstallOrUninstallStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs carries no result, as with
                ' InsertInstallStatus.
                RaiseEvent UpdateInstallOrUninstallStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the same fifteen-field shape again. A caller that builds the values once can
        ''' pass them to any of these status operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUsageStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateUsageStatus(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            ' Invoke's results are ignored here as well. Success shows only as the absence of an
            ' exception.
            Me.Invoke("UpdateUsageStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus})
        End Sub
        
        Public Overloads Sub UpdateUsageStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            Me.UpdateUsageStatusAsync(CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus, Nothing)
        End Sub
        
        Public Overloads Sub UpdateUsageStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String, ByVal userState As Object)
            If (Me.UpdateUsageStatusOperationCompleted Is Nothing) Then
                Me.UpdateUsageStatusOperationCompleted = AddressOf Me.OnUpdateUsageStatusOperationCompleted
            End If
            ' The fifteen slots are in the same order as the blocking call.
            Me.InvokeAsync("UpdateUsageStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus}, Me.UpdateUsageStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateUsageStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateUsageStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is carried. Handlers check Error and Cancelled.
                RaiseEvent UpdateUsageStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This repeats the fifteen-field layout, and the same position rule applies to the array
        ''' on the next line.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateExtendStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateExtendStatus(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            ' Invoke's return value is discarded. An error response still throws from this line.
            Me.Invoke("UpdateExtendStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus})
        End Sub
        
        Public Overloads Sub UpdateExtendStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String)
            Me.UpdateExtendStatusAsync(CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus, Nothing)
        End Sub
        
        Public Overloads Sub UpdateExtendStatusAsync(ByVal CompanyName As String, ByVal Name As String, ByVal PhoneNumber As String, ByVal EmailAddress As String, ByVal Country As String, ByVal PCName As String, ByVal InstalledDate As String, ByVal SuccessInstalledDate As String, ByVal UninstalledDate As String, ByVal ExtendDate As String, ByVal LatestUsageDate As String, ByVal IdentificationID As String, ByVal Proser As String, ByVal InstallType As String, ByVal ArgumentStatus As String, ByVal userState As Object)
            If (Me.UpdateExtendStatusOperationCompleted Is Nothing) Then
                Me.UpdateExtendStatusOperationCompleted = AddressOf Me.OnUpdateExtendStatusOperationCompleted
            End If
            ' The same fifteen positional slots as the blocking UpdateExtendStatus.
            Me.InvokeAsync("UpdateExtendStatus", New Object() {CompanyName, Name, PhoneNumber, EmailAddress, Country, PCName, InstalledDate, SuccessInstalledDate, UninstalledDate, ExtendDate, LatestUsageDate, IdentificationID, Proser, InstallType, ArgumentStatus}, Me.UpdateExtendStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateExtendStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateExtendStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last status callback. Like the other three, it passes only Error,
                ' Cancelled and UserState.
                RaiseEvent UpdateExtendStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This cancels the pending call that was started with this userState. Its completed event
        ''' is still raised, with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The body only calls the base method. Calling CancelAsync through a base-typed
            ' reference therefore reaches the same code, and both paths behave alike.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            ' Nothing and the empty string return False before System.Uri is built, because the
            ' Uri constructor throws on both.
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                ' An unset Url counts as non-local. In the setter's test, this means a change away
                ' from an unset address never clears the credentials.
                Return false
            End If
            ' Text that is not an absolute URI makes this constructor throw UriFormatException.
            ' That exception leaves the class constructor or the Url setter, whichever called this
            ' function.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            ' Port reports the scheme default when none is written: 80 for http and 443 for https.
            ' So an address without an explicit port above 1023 never counts as local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions hold here: the host matches localhost in any letter case and the
                ' port is 1024 or above.
                Return true
            End If
            ' Every other parsed address lands here, including localhost on ports below 1024, such
            ' as 80 or 443.
            Return false
        End Function
    End Class
    
End Namespace
