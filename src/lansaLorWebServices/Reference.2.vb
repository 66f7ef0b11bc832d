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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub UpdateUsageStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub UserAuthenticationCompletedEventHandler(ByVal sender As Object, ByVal e As UserAuthenticationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetActivationRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the call's return values in order, and only element 0 is read. The
        ''' constructor sets it once and nothing here changes it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Being Friend, only code in this assembly can create these args. userState comes back
        ''' unchanged as UserState, so one handler can tell overlapping calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception and cancelled, and those two values decide what
            ' RaiseExceptionIfNecessary throws.
            MyBase.New(exception, cancelled, userState)
            ' This stores the array reference itself, not a copy, so later changes to that array
            ' by whoever built it show through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' This must run before the index on the next line. On a failed call it throws
                ' TargetInvocationException with Error as its InnerException, and on a cancelled
                ' call it throws InvalidOperationException, so a failed or cancelled call never
                ' reaches results(0). The check repeats on every read of Result.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing gives Nothing, so Result can be Nothing when no table comes
                ' back. An element that is not a DataTable throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetActivationRecordByProductIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This works the same way as in GetActivationRecordCompletedEventArgs: only element 0 is
        ''' read, as a DataTable.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives a Nothing table here as well, so check for Nothing
                ' before reading rows.
                Return CType(Me.results(0),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GenerateMobileActivationCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is read, and it is read as a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing, so use String.IsNullOrEmpty rather than
                ' comparing with a literal. A non-string element throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsActivationCodeCorrectGenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is read, and it is read as a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string is returned as is, with no trimming or parsing, and Nothing passes
                ' straight through.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
