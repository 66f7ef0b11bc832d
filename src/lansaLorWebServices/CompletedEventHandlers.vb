Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace lansaLorWebServices
    
    ''' <summary>
    ''' Each handler below receives the event args class named after its call. A handler should
    ''' check Error and Cancelled before reading Result, because reading Result on a failed or
    ''' cancelled call throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub ActivationNewCompletedEventHandler(ByVal sender As Object, ByVal e As ActivationNewCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub CallActivationCompletedEventHandler(ByVal sender As Object, ByVal e As CallActivationCompletedEventArgs)
    
    ''' <summary>
    ''' The handler runs on the SynchronizationContext that was current when the asynchronous call
    ''' began, or on a thread-pool thread if there was none, not necessarily on the caller's thread.
    ''' That is why the tests pass results back through a ManualResetEventSlim before asserting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub DeActivationCompletedEventHandler(ByVal sender As Object, ByVal e As DeActivationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub DecryptOrderCodeCompletedEventHandler(ByVal sender As Object, ByVal e As DecryptOrderCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub EncryptMD5CompletedEventHandler(ByVal sender As Object, ByVal e As EncryptMD5CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub EncryptOrderCodeCompletedEventHandler(ByVal sender As Object, ByVal e As EncryptOrderCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GenerateActivationCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateActivationCodeCompletedEventArgs)
    
    ''' <summary>
    ''' GenerateActivationCode and GenerateActivationCodeNew complete through separate events with
    ''' separate args classes. A handler attached to one event is not called when the other call
    ''' completes, so attach it to the event of the call actually made.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GenerateActivationCodeNewCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateActivationCodeNewCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GenerateMobileActivationCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateMobileActivationCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GenerateModuleCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateModuleCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GenerateModuleCodeUsingProductSerialNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateModuleCodeUsingProductSerialNumberCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetActivatedActivationCodeCompletedEventHandler(ByVal sender As Object, ByVal e As GetActivatedActivationCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetActivationRecordByProductIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetActivationRecordByProductIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetActivationRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetActivationRecordCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetCustomerRecordByProductSerialCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerRecordByProductSerialCompletedEventArgs)
    
    ''' <summary>
    ''' The tests drive this event. A fault from the service arrives as a SoapException in Error,
    ''' and reading Result then throws TargetInvocationException. Because the delegate names the
    ''' derived args class, a handler can keep e as GetCustomerRecordCompletedEventArgs and reach
    ''' Result without a cast. Changing the delegate to take the base AsyncCompletedEventArgs would
    ''' break that.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetCustomerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerRecordCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetInstalledCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstalledCountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetMemberRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetMemberRecordCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetOrderQtyCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrderQtyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetPackageModuleByProductSerialCompletedEventHandler(ByVal sender As Object, ByVal e As GetPackageModuleByProductSerialCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetPurchasedSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As GetPurchasedSummaryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub GetPurchasedSummaryNewCompletedEventHandler(ByVal sender As Object, ByVal e As GetPurchasedSummaryNewCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub InsertCustomerRecordByProductSerialCompletedEventHandler(ByVal sender As Object, ByVal e As InsertCustomerRecordByProductSerialCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for InsertCustomerRecordByProductSerial is not raised for this call, because each
    ''' has its own delegate and event even where the operations share a stem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub InsertCustomerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertCustomerRecordCompletedEventArgs)
    
    ''' <summary>
    ''' This handler, like UpdateExtendStatus, UpdateInstallOrUninstallStatus and UpdateUsageStatus,
    ''' takes the base AsyncCompletedEventArgs. These calls hand back no Result, so only Error,
    ''' Cancelled and UserState can be inspected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub InsertInstallStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub IsActivationCodeCorrectGenCompletedEventHandler(ByVal sender As Object, ByVal e As IsActivationCodeCorrectGenCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub IsEmailAlreadyRegisterCompletedEventHandler(ByVal sender As Object, ByVal e As IsEmailAlreadyRegisterCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub IsValidProductSerialNumberAlreadyActivatedCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidProductSerialNumberAlreadyActivatedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub IsValidProductSerialNumberByEmailCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidProductSerialNumberByEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub IsValidProductSerialNumberCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidProductSerialNumberCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub IsValidWebCredentialCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidWebCredentialCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub IsvalidDeactivationCodeCompletedEventHandler(ByVal sender As Object, ByVal e As IsvalidDeactivationCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub PreGenProductSerialNumberCompletedEventHandler(ByVal sender As Object, ByVal e As PreGenProductSerialNumberCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SaveActivationCodeCompletedEventHandler(ByVal sender As Object, ByVal e As SaveActivationCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SaveActivationCodeNewCompletedEventHandler(ByVal sender As Object, ByVal e As SaveActivationCodeNewCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SaveModuleCompletedEventHandler(ByVal sender As Object, ByVal e As SaveModuleCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SavePDAActivationCodeCompletedEventHandler(ByVal sender As Object, ByVal e As SavePDAActivationCodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub UpdateExtendStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub UpdateInstallOrUninstallStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' UserState is the very object passed as the last argument of UpdateUsageStatusAsync, as the
    ''' tests check with Assert.Same. Passing a distinct object for each call lets one handler tell
    ''' several completions apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub UpdateUsageStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub UserAuthenticationCompletedEventHandler(ByVal sender As Object, ByVal e As UserAuthenticationCompletedEventArgs)
    
End Namespace
