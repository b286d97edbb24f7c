Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Each handler gets the sender and an arguments object. On that object Error, Cancelled and
''' UserState are always readable, but Result throws if the call failed or was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub RetrieveReportAbsenCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveReportAbsenCompletedEventArgs)

''' <summary>
''' Handler for RetrieveReportnonsalary completions. Its arguments expose Result as a DataSet, so
''' the handler receives rows rather than a True or False flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub RetrieveReportnonsalaryCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveReportnonsalaryCompletedEventArgs)

''' <summary>
''' Handler for Getpayroll completions. Result on its arguments is a Boolean converted from slot 0
''' of the returned values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub GetpayrollCompletedEventHandler(ByVal sender As Object, ByVal e As GetpayrollCompletedEventArgs)

''' <summary>
''' Handler for RetrieveReportnonAbsen completions. As with the other RetrieveReport handlers,
''' Result is a DataSet and is Nothing when slot 0 held Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub RetrieveReportnonAbsenCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveReportnonAbsenCompletedEventArgs)

''' <summary>
''' Handler for uiMstUpload_SaveAbsen completions. Result is a Boolean, so the handler learns only
''' whether the call returned True or False, not what was stored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstUpload_SaveAbsenCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstUpload_SaveAbsenCompletedEventArgs)

''' <summary>
''' Handler for uiMstAbsen_OpenRowDetil completions. Its arguments carry a DataSet in Result, which
''' the handler should test for Nothing before reading its Tables.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstAbsen_OpenRowDetilCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstAbsen_OpenRowDetilCompletedEventArgs)

''' <summary>
''' Handler for uiInputabsen_OpenRowDetil completions. It is a separate delegate type from the
''' uiMstAbsen one above, even though both arguments classes return a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiInputabsen_OpenRowDetilCompletedEventHandler(ByVal sender As Object, ByVal e As uiInputabsen_OpenRowDetilCompletedEventArgs)

''' <summary>
''' Handler for uiMstPremi_OpenRowDetil completions, with a DataSet Result. The sender argument is
''' passed through as an Object and is not typed here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstPremi_OpenRowDetilCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstPremi_OpenRowDetilCompletedEventArgs)

''' <summary>
''' Handler for uiMstlembur_OpenRowDetil completions. Result is a DataSet read from slot 0 after the
''' error and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstlembur_OpenRowDetilCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstlembur_OpenRowDetilCompletedEventArgs)

''' <summary>
''' Handler for uiMstgaji_OpenRowDetil completions. Like every OpenRowDetil handler in this file,
''' its arguments return a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstgaji_OpenRowDetilCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstgaji_OpenRowDetilCompletedEventArgs)

''' <summary>
''' DataFill, DataFillLimit, DataFillPage and DataFillUserParam each have their own handler
''' type. A handler for one cannot be attached to another's completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub DataFillCompletedEventHandler(ByVal sender As Object, ByVal e As DataFillCompletedEventArgs)

''' <summary>
''' Handler for DataFillLimit completions. A method whose second parameter is declared as
''' AsyncCompletedEventArgs can still be bound to this and the other handler types with AddressOf,
''' but it then sees only Error, Cancelled and UserState, not Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub DataFillLimitCompletedEventHandler(ByVal sender As Object, ByVal e As DataFillLimitCompletedEventArgs)

''' <summary>
''' Handler for DataFillPage completions. Result is a DataSet, and the same Nothing check applies as
''' for DataFill.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub DataFillPageCompletedEventHandler(ByVal sender As Object, ByVal e As DataFillPageCompletedEventArgs)

''' <summary>
''' Handler for DataFillUserParam completions. Result is a DataSet taken from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub DataFillUserParamCompletedEventHandler(ByVal sender As Object, ByVal e As DataFillUserParamCompletedEventArgs)

''' <summary>
''' Handler for uiInputAbsen_OpenRowHeader completions. Every OpenRowHeader handler in this file
''' gets a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiInputAbsen_OpenRowHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As uiInputAbsen_OpenRowHeaderCompletedEventArgs)

''' <summary>
''' Handler for Getlembur completions. Unlike the DataFill family, Result here is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub GetlemburCompletedEventHandler(ByVal sender As Object, ByVal e As GetlemburCompletedEventArgs)

''' <summary>
''' Handler for Getblth completions. Its arguments class is the one whose comments describe the
''' shared pattern in detail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub GetblthCompletedEventHandler(ByVal sender As Object, ByVal e As GetblthCompletedEventArgs)

''' <summary>
''' Handler for uiMstsalary_OpenRowHeader completions, with a DataSet Result. The casing differs
''' from uiMstSalary_Save below, and each name stays a distinct type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstsalary_OpenRowHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstsalary_OpenRowHeaderCompletedEventArgs)

''' <summary>
''' Handler for uiMstgaji_OpenRowHeader completions. Result is a DataSet, while uiMstgaji_Save and
''' uiMstgaji_DeleteRow return Booleans.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstgaji_OpenRowHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstgaji_OpenRowHeaderCompletedEventArgs)

''' <summary>
''' Handler for uiMstPremi_OpenRowHeader completions, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstPremi_OpenRowHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstPremi_OpenRowHeaderCompletedEventArgs)

''' <summary>
''' Handler for uiMstAbsen_OpenRowHeader completions, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstAbsen_OpenRowHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstAbsen_OpenRowHeaderCompletedEventArgs)

''' <summary>
''' Handler for GetGajidtl completions. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub GetGajidtlCompletedEventHandler(ByVal sender As Object, ByVal e As GetGajidtlCompletedEventArgs)

''' <summary>
''' Handler for uiMstasuransi_OpenRowHeader completions, with a DataSet Result. The lowercase
''' "asuransi" differs from the uiMstAsuransi save and delete handlers, so the names must be matched
''' exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstasuransi_OpenRowHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstasuransi_OpenRowHeaderCompletedEventArgs)

''' <summary>
''' Handler for uiMstMpp_OpenRowHeader completions, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstMpp_OpenRowHeaderCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstMpp_OpenRowHeaderCompletedEventArgs)

''' <summary>
''' Handler for uiMstSalary_Save completions. Every _Save handler in this file gets a Boolean
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstSalary_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstSalary_SaveCompletedEventArgs)

''' <summary>
''' Handler for uiMstgaji_Save completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstgaji_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstgaji_SaveCompletedEventArgs)

''' <summary>
''' Handler for uiMstMpp_Save completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstMpp_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstMpp_SaveCompletedEventArgs)

''' <summary>
''' Handler for uiMstPremi_Save completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstPremi_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstPremi_SaveCompletedEventArgs)

''' <summary>
''' Handler for uiMstAbsen_Save completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstAbsen_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstAbsen_SaveCompletedEventArgs)

''' <summary>
''' Handler for uiInputabsen_Save completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiInputabsen_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiInputabsen_SaveCompletedEventArgs)

''' <summary>
''' Handler for uiMstlembur_Save completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstlembur_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstlembur_SaveCompletedEventArgs)

''' <summary>
''' Handler for Getmpp completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub GetmppCompletedEventHandler(ByVal sender As Object, ByVal e As GetmppCompletedEventArgs)

''' <summary>
''' Handler for uiMstAsuransi_Save completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstAsuransi_SaveCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstAsuransi_SaveCompletedEventArgs)

''' <summary>
''' Handler for uiMstSalary_DeleteRow completions. Every _DeleteRow handler in this file gets a
''' Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstSalary_DeleteRowCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstSalary_DeleteRowCompletedEventArgs)

''' <summary>
''' Handler for uiMstgaji_DeleteRow completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstgaji_DeleteRowCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstgaji_DeleteRowCompletedEventArgs)

''' <summary>
''' Handler for uiMstMpp_DeleteRow completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstMpp_DeleteRowCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstMpp_DeleteRowCompletedEventArgs)

''' <summary>
''' Handler for uiMstAsuransi_DeleteRow completions, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub uiMstAsuransi_DeleteRowCompletedEventHandler(ByVal sender As Object, ByVal e As uiMstAsuransi_DeleteRowCompletedEventArgs)

''' <summary>
''' Same pattern as the other handlers. Its arguments class follows the same rule that Result
''' throws on error or cancel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745")>  _
Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)

''' <summary>
''' Result data for a finished asynchronous Getblth call. DesignerCategory "code" keeps the
''' class from opening in a designer. DebuggerStepThrough makes the debugger step over its
''' members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetblthCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the service call's return values. Only slot 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code inside this assembly can build these arguments. The error,
    ''' cancelled flag and user state go to the base class, which the check in Result reads.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the array reference is stored, not a copy. A later change to the caller's array
        ' shows through Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read it only inside the completed handler, after checking Error or Cancelled if an
    ''' exception is unwanted. Reading it after a failed or cancelled call throws rather than
    ''' returning a default.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before results are read. It rethrows the call's error wrapped in a
            ' TargetInvocationException, or throws InvalidOperationException if the call was
            ' cancelled. Moving the return above this line would hand callers a value from a
            ' failed call.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, a Nothing in slot 0 converts to False rather than
            ' failing. An empty results array throws IndexOutOfRangeException here.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Same layout as GetblthCompletedEventArgs, for the Getlembur call. Result throws on error or
''' cancel, and slot 0 becomes a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetlemburCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the returned values by reference, as in GetblthCompletedEventArgs. Nothing else in
    ''' the class writes to this field after construction.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the values array first and the completion state after it. Callers must pass them in
    ''' this order so that the base class receives the right three arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' After this call, Error, Cancelled and UserState on the base class return exactly what
        ' was passed, and Result reads them through the base check.
        MyBase.New(exception, cancelled, userState)
        ' A Nothing array is accepted here. The failure appears only later, as a
        ' NullReferenceException when Result reads slot 0 after a clean completion.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading Result twice repeats both the check and the conversion. No value is cached between
    ''' reads.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Must stay ahead of the cast below, for the same reason as in
            ' GetblthCompletedEventArgs.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, a String "True" in slot 0 yields True, an Integer 0 yields
            ' False, and a String such as "yes" throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, for the Getmpp call. The Boolean in slot 0 is only returned when the call
''' neither failed nor was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetmppCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same role as the results field in the other arguments classes. Only index 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, so only code in this assembly creates these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the completion state to the base class, which Result depends on.
        MyBase.New(exception, cancelled, userState)
        ' The stored array is shared with the caller, so a later write to its slot 0 changes what
        ' Result returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a Boolean. A handler that wants no exception should test Error and then Cancelled
    ''' before reading this.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Keep this call first. On failure the stored array may not hold a usable value.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 yields False, so a False here does not show whether the service
            ' actually sent False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, for the GetGajidtl call. Its result is also a Boolean, not detail rows, so
''' callers needing row data must use another call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.8745"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetGajidtlCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the returned values. The class relies on slot 0 being present.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same signature as the other constructors in this file, so the same caller can build any of
    ''' these classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the exception. When Result is read, that exception is rethrown as
        ' the InnerException of a TargetInvocationException.
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept without checking its length. An empty array fails only when Result
        ' is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a Boolean, the same as Getblth, Getlembur and Getmpp.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Keep this call before the cast so a failed or cancelled call surfaces as an
            ' exception.
            Me.RaiseExceptionIfNecessary
            ' A non-Boolean value such as a DataSet in slot 0 throws InvalidCastException here,
            ' after the error and cancel check has passed.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished RetrieveReportAbsen call. The layout matches GetblthCompletedEventArgs,
''' but Result returns a DataSet instead of a Boolean.
''' </summary>
Public Class RetrieveReportAbsenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array reference. If the caller later replaces slot 0 with another
        ' DataSet, Result returns the new one.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the DataSet from slot 0 on each read. Two reads give the same object instance unless
    ''' the array was changed in between.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Error is set, this throws even when Cancelled is also True. Cancelled alone gives
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as Nothing, not as an empty DataSet. Any other type
            ' that is not a DataSet throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished RetrieveReportnonsalary call, with the same DataSet Result behaviour as
''' RetrieveReportAbsenCompletedEventArgs.
''' </summary>
Public Class RetrieveReportnonsalaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion is a reference cast to DataSet, so no rows are copied. The handler
            ' gets the same object that is held in slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished Getpayroll call. Result is a Boolean, not report rows.
''' </summary>
Public Class GetpayrollCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' For example, slot 0 holding the Integer 1 yields True, Nothing yields False, and a
            ' DataSet throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished RetrieveReportnonAbsen call, with a DataSet Result.
''' </summary>
Public Class RetrieveReportnonAbsenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing, so a handler reading Result.Tables should
            ' check for Nothing first.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstUpload_SaveAbsen call, with a Boolean Result.
''' </summary>
Public Class uiMstUpload_SaveAbsenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' On a cancelled call this throws InvalidOperationException, so a handler should test
            ' Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstAbsen_OpenRowDetil call, with a DataSet Result.
''' </summary>
Public Class uiMstAbsen_OpenRowDetilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold a DataSet or Nothing. Any other type stops the handler with
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiInputabsen_OpenRowDetil call, with a DataSet Result.
''' </summary>
Public Class uiInputabsen_OpenRowDetilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the shared DataSet object itself. Changes the handler makes to its tables
            ' are visible to anything else holding the same array.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstPremi_OpenRowDetil call, with a DataSet Result.
''' </summary>
Public Class uiMstPremi_OpenRowDetilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives Nothing, and a missing slot 0 throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstlembur_OpenRowDetil call, with a DataSet Result.
''' </summary>
Public Class uiMstlembur_OpenRowDetilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstgaji_OpenRowDetil call, with a DataSet Result.
''' </summary>
Public Class uiMstgaji_OpenRowDetilCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished DataFill call, with a DataSet Result. The DataFillLimit, DataFillPage
''' and DataFillUserParam classes below have the same layout but stay separate types.
''' </summary>
Public Class DataFillCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A caller that passed a UserState to tell overlapping DataFill calls apart can still
            ' read UserState here, even when this line would throw.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished DataFillLimit call, with a DataSet Result.
''' </summary>
Public Class DataFillLimitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished DataFillPage call, with a DataSet Result.
''' </summary>
Public Class DataFillPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished DataFillUserParam call, with a DataSet Result.
''' </summary>
Public Class DataFillUserParamCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiInputAbsen_OpenRowHeader call, with a DataSet Result.
''' </summary>
Public Class uiInputAbsen_OpenRowHeaderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstsalary_OpenRowHeader call, with a DataSet Result.
''' </summary>
Public Class uiMstsalary_OpenRowHeaderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstgaji_OpenRowHeader call, with a DataSet Result.
''' </summary>
Public Class uiMstgaji_OpenRowHeaderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstPremi_OpenRowHeader call, with a DataSet Result.
''' </summary>
Public Class uiMstPremi_OpenRowHeaderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstAbsen_OpenRowHeader call, with a DataSet Result.
''' </summary>
Public Class uiMstAbsen_OpenRowHeaderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstasuransi_OpenRowHeader call, with a DataSet Result.
''' </summary>
Public Class uiMstasuransi_OpenRowHeaderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstMpp_OpenRowHeader call, with a DataSet Result.
''' </summary>
Public Class uiMstMpp_OpenRowHeaderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstSalary_Save call, with a Boolean Result.
''' </summary>
Public Class uiMstSalary_SaveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A False result and a Nothing in slot 0 look the same to the handler, because both
            ' return False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstgaji_Save call, with a Boolean Result.
''' </summary>
Public Class uiMstgaji_SaveCompletedEventArgs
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
''' Arguments for a finished uiMstMpp_Save call, with a Boolean Result.
''' </summary>
Public Class uiMstMpp_SaveCompletedEventArgs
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
''' Arguments for a finished uiMstPremi_Save call, with a Boolean Result.
''' </summary>
Public Class uiMstPremi_SaveCompletedEventArgs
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
''' Arguments for a finished uiMstAbsen_Save call, with a Boolean Result.
''' </summary>
Public Class uiMstAbsen_SaveCompletedEventArgs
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
''' Arguments for a finished uiInputabsen_Save call, with a Boolean Result.
''' </summary>
Public Class uiInputabsen_SaveCompletedEventArgs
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
''' Arguments for a finished uiMstlembur_Save call, with a Boolean Result.
''' </summary>
Public Class uiMstlembur_SaveCompletedEventArgs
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
''' Arguments for a finished uiMstAsuransi_Save call, with a Boolean Result.
''' </summary>
Public Class uiMstAsuransi_SaveCompletedEventArgs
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
''' Arguments for a finished uiMstSalary_DeleteRow call, with a Boolean Result.
''' </summary>
Public Class uiMstSalary_DeleteRowCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The String "False" converts to False and "True" to True. A number converts by zero
            ' versus non-zero, so 2 yields True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Arguments for a finished uiMstgaji_DeleteRow call, with a Boolean Result.
''' </summary>
Public Class uiMstgaji_DeleteRowCompletedEventArgs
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
''' Arguments for a finished uiMstMpp_DeleteRow call, with a Boolean Result.
''' </summary>
Public Class uiMstMpp_DeleteRowCompletedEventArgs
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
''' Arguments for a finished uiMstAsuransi_DeleteRow call, with a Boolean Result.
''' </summary>
Public Class uiMstAsuransi_DeleteRowCompletedEventArgs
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
''' Arguments for a finished HelloWorld call. It is the only class in this file whose Result is a
''' String.
''' </summary>
Public Class HelloWorldCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a String. Unlike the Boolean results, a Nothing here stays Nothing rather than
    ''' becoming a default value.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' The same order applies here: the error and cancel check runs before slot 0 is
            ' touched.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, a non-String value is converted to text, so an Integer 42 in
            ' slot 0 yields "42". Nothing yields Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
