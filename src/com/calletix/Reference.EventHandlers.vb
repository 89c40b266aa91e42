Option Strict Off
Option Explicit On

Namespace com.calletix
	
	''' <summary>
	''' Callback signature for completion of the asynchronous SL_IsLoginValid call; sender is the
	''' object that raised the event and e carries the outcome.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SL_IsLoginValidCompletedEventHandler(ByVal sender As Object, ByVal e As SL_IsLoginValidCompletedEventArgs)
	
	''' <summary>
	''' Outcome of one SL_IsLoginValid call. The base AsyncCompletedEventArgs carries Error,
	''' Cancelled and UserState, and this subclass adds Result, a typed read of the first response
	''' value. DebuggerStepThrough makes the debugger step over its members.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SL_IsLoginValidCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		''' <summary>
		''' Response values in the order the service returned them; only element 0 is ever read, and
		''' the array is held as passed, not copied.
		''' </summary>
		Private results() As Object
		
		''' <summary>
		''' Friend, so only code in this assembly can build these arguments; exception, cancelled
		''' and userState go unchanged to the base constructor.
		''' </summary>
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' Handlers should test e.Error and e.Cancelled first, because reading Result on a failed
		''' or cancelled call throws rather than returning False.
		''' </summary>
		Public ReadOnly Property Result() As Boolean
			Get
				' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
				' Error is set, and otherwise an InvalidOperationException when Cancelled is True,
				' so a failed call never reaches the array index below.
				Me.RaiseExceptionIfNecessary
				' With Option Strict Off the conversion happens at run time: a boxed True passes
				' through, the string "true" becomes True, Nothing becomes False, and "yes" throws
				' InvalidCastException.
				Return CType(Me.results(0),Boolean)
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Because the args type derives from AsyncCompletedEventArgs, VB delegate relaxation lets
	''' AddressOf attach a method declared with e As AsyncCompletedEventArgs, so one error-handling
	''' routine can serve several of these calls.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SL_GetAccountExpDateCompletedEventHandler(ByVal sender As Object, ByVal e As SL_GetAccountExpDateCompletedEventArgs)
	
	''' <summary>
	''' Carries the SL_GetAccountExpDate outcome; Result reads response element 0 as a Date,
	''' throwing instead if the call failed or was cancelled.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SL_GetAccountExpDateCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		''' <summary>
		''' Element 0 holds the returned value; a longer array is accepted, but the extra elements
		''' are ignored.
		''' </summary>
		Private results() As Object
		
		''' <summary>
		''' userState is whatever the caller passed when starting the call, handed back unchanged
		''' through UserState so overlapping calls can be told apart.
		''' </summary>
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' Date is a value type, so a missing value cannot surface as Nothing here; it arrives as
		''' the default Date instead.
		''' </summary>
		Public ReadOnly Property Result() As Date
			Get
				' Kept before the conversion so a failed or cancelled call surfaces as its own
				' exception rather than as a cast or index error.
				Me.RaiseExceptionIfNecessary
				' CDate returns a boxed Date unchanged, parses a String with the current culture's
				' date format, and turns Nothing into Date.MinValue; a string that cannot be
				' parsed throws InvalidCastException.
				Return CDate(Me.results(0))
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Callback signature for SL_GetAccountName completion; like every delegate here it takes
	''' sender As Object, so a handler must cast it to reach the object that raised the event.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SL_GetAccountNameCompletedEventHandler(ByVal sender As Object, ByVal e As SL_GetAccountNameCompletedEventArgs)
	
	''' <summary>
	''' Carries the SL_GetAccountName outcome with Result typed as String. DesignerCategory("code")
	''' makes Visual Studio open the class in the code editor rather than a designer.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SL_GetAccountNameCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		''' <summary>
		''' Other assemblies cannot construct these args; they receive them only as the e of a
		''' handler.
		''' </summary>
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' Unlike the value-typed results, this one can be Nothing, so callers need a Nothing check
		''' before using string members such as Length or Trim.
		''' </summary>
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				' CStr passes a String through, returns Nothing for Nothing, and formats other
				' types as text, so a boxed Integer 42 becomes "42".
				Return CStr(Me.results(0))
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Callback signature for SL_SetAccountName completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SL_SetAccountNameCompletedEventHandler(ByVal sender As Object, ByVal e As SL_SetAccountNameCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SL_SetAccountName; Result is a Boolean read from response element 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SL_SetAccountNameCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' Boolean is a value type, so a response element of Nothing reads as False,
		''' indistinguishable from a returned False.
		''' </summary>
		Public ReadOnly Property Result() As Boolean
			Get
				Me.RaiseExceptionIfNecessary
				Return CType(Me.results(0),Boolean)
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Callback signature for SL_IsEmailValid completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SL_IsEmailValidCompletedEventHandler(ByVal sender As Object, ByVal e As SL_IsEmailValidCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SL_IsEmailValid. There are no setters, so the values fixed by the constructor
	''' stay the same for every handler that reads them.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SL_IsEmailValidCompletedEventArgs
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
	
	
	''' <summary>
	''' Callback signature for SL_IsAccountExpired completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SL_IsAccountExpiredCompletedEventHandler(ByVal sender As Object, ByVal e As SL_IsAccountExpiredCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SL_IsAccountExpired; a cancelled call makes Result throw
	''' InvalidOperationException even though Error is Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SL_IsAccountExpiredCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As Boolean
			Get
				Me.RaiseExceptionIfNecessary
				' A numeric element converts too: 0 becomes False and any non-zero number, such as
				' -1 or 5, becomes True.
				Return CType(Me.results(0),Boolean)
			End Get
		End Property
	End Class
	
	''' <summary>
	''' Distinct from SL_IsLoginValidCompletedEventHandler even though both results are Boolean; a
	''' method written for one cannot be attached to the other, because neither e type derives from
	''' the other.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_IsLoginValidCompletedEventHandler(ByVal sender As Object, ByVal e As SN_IsLoginValidCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SN_IsLoginValid, built the same way as the SL_IsLoginValid args.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_IsLoginValidCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		''' <summary>
		''' The base class keeps exception as Error; a non-Nothing value here makes every later
		''' Result read throw.
		''' </summary>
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
	
	
	''' <summary>
	''' Callback signature for SN_IsChannelActive completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_IsChannelActiveCompletedEventHandler(ByVal sender As Object, ByVal e As SN_IsChannelActiveCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SN_IsChannelActive; Result is a Boolean read from response element 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_IsChannelActiveCompletedEventArgs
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
	
	
	''' <summary>
	''' Callback signature for SN_SetChannelMode completion; unlike the SL_SetAccountName args, its
	''' Result is text, not a Boolean.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_SetChannelModeCompletedEventHandler(ByVal sender As Object, ByVal e As SN_SetChannelModeCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SN_SetChannelMode; Result is read as a String.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_SetChannelModeCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				' A boxed Boolean True would come back as "True", because CStr formats non-string
				' values as text.
				Return CStr(Me.results(0))
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Callback signature for SN_SendSlip completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_SendSlipCompletedEventHandler(ByVal sender As Object, ByVal e As SN_SendSlipCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SN_SendSlip; Result is read as a String.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_SendSlipCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				' If no error is set but the array is empty, this index throws
				' IndexOutOfRangeException; if the array is Nothing, it throws
				' NullReferenceException.
				Return CStr(Me.results(0))
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Callback signature for SN_SendSlipWithLocation completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_SendSlipWithLocationCompletedEventHandler(ByVal sender As Object, ByVal e As SN_SendSlipWithLocationCompletedEventArgs)
	
	''' <summary>
	''' Same String result shape as the SN_SendSlip args, kept as a separate type so each call's
	''' handler is typed to its own result.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_SendSlipWithLocationCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CStr(Me.results(0))
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Callback signature for SN_SendCommandSlip completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_SendCommandSlipCompletedEventHandler(ByVal sender As Object, ByVal e As SN_SendCommandSlipCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SN_SendCommandSlip; Result is read as a String.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_SendCommandSlipCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As String
			Get
				Me.RaiseExceptionIfNecessary
				Return CStr(Me.results(0))
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Handler signature for SN_GetChannelMode completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_GetChannelModeCompletedEventHandler(ByVal sender As Object, ByVal e As SN_GetChannelModeCompletedEventArgs)
	
	
	''' <summary>
	''' Callback signature for SN_OpenChannel completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_OpenChannelCompletedEventHandler(ByVal sender As Object, ByVal e As SN_OpenChannelCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SN_OpenChannel; Result is an Integer read from response element 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_OpenChannelCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		''' <summary>
		''' Integer is a value type, so a Nothing element reads as 0.
		''' </summary>
		Public ReadOnly Property Result() As Integer
			Get
				Me.RaiseExceptionIfNecessary
				' CType rounds non-integral numbers to the nearest even integer, so 2.5 becomes 2
				' and 3.5 becomes 4; the string "7" becomes 7, and a value beyond Integer range,
				' such as 3000000000, throws OverflowException.
				Return CType(Me.results(0),Integer)
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Callback signature for SN_SlipsWaitingCount completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_SlipsWaitingCountCompletedEventHandler(ByVal sender As Object, ByVal e As SN_SlipsWaitingCountCompletedEventArgs)
	
	''' <summary>
	''' Outcome of SN_SlipsWaitingCount; Result is an Integer read from response element 0.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code")>  _
	Public Class SN_SlipsWaitingCountCompletedEventArgs
		Inherits System.ComponentModel.AsyncCompletedEventArgs
		
		Private results() As Object
		
		Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
			MyBase.New(exception, cancelled, userState)
			Me.results = results
		End Sub
		
		Public ReadOnly Property Result() As Integer
			Get
				Me.RaiseExceptionIfNecessary
				' Same conversion as in the SN_OpenChannel args: a boxed Long 12 becomes 12, and
				' Nothing reads as 0 rather than throwing.
				Return CType(Me.results(0),Integer)
			End Get
		End Property
	End Class
	
	
	''' <summary>
	''' Handler signature for SN_CloseChannel completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_CloseChannelCompletedEventHandler(ByVal sender As Object, ByVal e As SN_CloseChannelCompletedEventArgs)
	
	
	''' <summary>
	''' Handler signature for SN_GetKJCustomerID completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_GetKJCustomerIDCompletedEventHandler(ByVal sender As Object, ByVal e As SN_GetKJCustomerIDCompletedEventArgs)
	
	
	''' <summary>
	''' Handler signature for SN_GetNextSlip completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub SN_GetNextSlipCompletedEventHandler(ByVal sender As Object, ByVal e As SN_GetNextSlipCompletedEventArgs)
	
	''' <summary>
	''' Each remaining delegate follows the same (sender As Object, e) shape, naming one service
	''' call's completion and fixing the type of e its handler receives; this one is for
	''' AccountBalance.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub AccountBalanceCompletedEventHandler(ByVal sender As Object, ByVal e As AccountBalanceCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for ActivateLicenseConfirmV3 completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub ActivateLicenseConfirmV3CompletedEventHandler(ByVal sender As Object, ByVal e As ActivateLicenseConfirmV3CompletedEventArgs)
	
	''' <summary>
	''' Handler signature for ActivateLicenseV3 completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub ActivateLicenseV3CompletedEventHandler(ByVal sender As Object, ByVal e As ActivateLicenseV3CompletedEventArgs)
	
	''' <summary>
	''' Handler signature for CheckKey completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub CheckKeyCompletedEventHandler(ByVal sender As Object, ByVal e As CheckKeyCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for ConnectionTestV3 completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub ConnectionTestV3CompletedEventHandler(ByVal sender As Object, ByVal e As ConnectionTestV3CompletedEventArgs)
	
	''' <summary>
	''' Handler signature for DeActivateLicenseV3 completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub DeActivateLicenseV3CompletedEventHandler(ByVal sender As Object, ByVal e As DeActivateLicenseV3CompletedEventArgs)
	
	''' <summary>
	''' Handler signature for EmailBob completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub EmailBobCompletedEventHandler(ByVal sender As Object, ByVal e As EmailBobCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for EmailSupport completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub EmailSupportCompletedEventHandler(ByVal sender As Object, ByVal e As EmailSupportCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for GetDownloadURL completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub GetDownloadURLCompletedEventHandler(ByVal sender As Object, ByVal e As GetDownloadURLCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for InterfaceVersion completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub InterfaceVersionCompletedEventHandler(ByVal sender As Object, ByVal e As InterfaceVersionCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for KeyCheckV3 completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub KeyCheckV3CompletedEventHandler(ByVal sender As Object, ByVal e As KeyCheckV3CompletedEventArgs)
	
	''' <summary>
	''' Handler signature for LS_IsLicenseNameValid completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub LS_IsLicenseNameValidCompletedEventHandler(ByVal sender As Object, ByVal e As LS_IsLicenseNameValidCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for PacketReceive completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub PacketReceiveCompletedEventHandler(ByVal sender As Object, ByVal e As PacketReceiveCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for PacketSend completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub PacketSendCompletedEventHandler(ByVal sender As Object, ByVal e As PacketSendCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for PacketSwap completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub PacketSwapCompletedEventHandler(ByVal sender As Object, ByVal e As PacketSwapCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_GetServerPacketSize completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_GetServerPacketSizeCompletedEventHandler(ByVal sender As Object, ByVal e As RS_GetServerPacketSizeCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_IsEnabled completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_IsEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As RS_IsEnabledCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_IsSessionActive completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_IsSessionActiveCompletedEventHandler(ByVal sender As Object, ByVal e As RS_IsSessionActiveCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_PacketGetNext completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_PacketGetNextCompletedEventHandler(ByVal sender As Object, ByVal e As RS_PacketGetNextCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_PacketGetReady completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_PacketGetReadyCompletedEventHandler(ByVal sender As Object, ByVal e As RS_PacketGetReadyCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_PacketSend completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_PacketSendCompletedEventHandler(ByVal sender As Object, ByVal e As RS_PacketSendCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_PacketSendReady completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_PacketSendReadyCompletedEventHandler(ByVal sender As Object, ByVal e As RS_PacketSendReadyCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_SessionBegin completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_SessionBeginCompletedEventHandler(ByVal sender As Object, ByVal e As RS_SessionBeginCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_SessionEnd completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_SessionEndCompletedEventHandler(ByVal sender As Object, ByVal e As RS_SessionEndCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RS_SessionStatus completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RS_SessionStatusCompletedEventHandler(ByVal sender As Object, ByVal e As RS_SessionStatusCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for RemoteServicesInterfaceVersion completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub RemoteServicesInterfaceVersionCompletedEventHandler(ByVal sender As Object, ByVal e As RemoteServicesInterfaceVersionCompletedEventArgs)
	
	
	''' <summary>
	''' Handler signature for VersionCheck completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub VersionCheckCompletedEventHandler(ByVal sender As Object, ByVal e As VersionCheckCompletedEventArgs)
	
	''' <summary>
	''' Handler signature for WhatsMyIP completion.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9032.0")>  _
	Public Delegate Sub WhatsMyIPCompletedEventHandler(ByVal sender As Object, ByVal e As WhatsMyIPCompletedEventArgs)
	
End Namespace
