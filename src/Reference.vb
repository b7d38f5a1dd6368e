Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://services.example/")>  _
Public Class Service
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these delegate fields is created once per Service instance and points at the
    ''' matching On...OperationCompleted method further down. The Async methods hand it to
    ''' InvokeAsync, which calls it when the reply arrives, the call fails or the call is cancelled.
    ''' It runs on the synchronization context that was current when the Async method was called, so
    ''' a call started on a UI thread raises its completed event on that thread, and a call started
    ''' where no context exists raises it on a thread-pool thread.
    ''' </summary>
    Private ComputeHashOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnComputeHashOperationCompleted)
    
    ''' <summary>
    ''' Routes ReturnIndividualInstallKeyAsync completions to
    ''' OnReturnIndividualInstallKeyOperationCompleted. If a field were paired with the wrong
    ''' handler, the reply would raise another operation's event, and that event's Result would cast
    ''' the value to the wrong type.
    ''' </summary>
    Private ReturnIndividualInstallKeyOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnReturnIndividualInstallKeyOperationCompleted)
    
    ''' <summary>
    ''' RegisterAsync is the only user of this delegate. Concurrent RegisterAsync calls all share it
    ''' and are told apart only by the userState each one passes in, which comes back as the event's
    ''' UserState.
    ''' </summary>
    Private RegisterOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnRegisterOperationCompleted)
    
    ''' <summary>
    ''' RegisterManual takes the same three arguments as Register but has its own delegate. Its
    ''' replies raise RegisterManualCompleted and never RegisterCompleted, so a handler attached to
    ''' one event does not see calls made through the other.
    ''' </summary>
    Private RegisterManualOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnRegisterManualOperationCompleted)
    
    ''' <summary>
    ''' Completion for RegisterUsingPrevReleaseAsync, leading to RegisterUsingPrevReleaseCompleted
    ''' and a clRegister Result.
    ''' </summary>
    Private RegisterUsingPrevReleaseOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnRegisterUsingPrevReleaseOperationCompleted)
    
    ''' <summary>
    ''' Completion for ActivateOnlyAsync. Like the register operations, its event carries a
    ''' clRegister Result.
    ''' </summary>
    Private ActivateOnlyOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnActivateOnlyOperationCompleted)
    
    Private ActivateOnlyManualOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnActivateOnlyManualOperationCompleted)
    
    ''' <summary>
    ''' ReActivation, DeActivation and ChangeActPassword each keep a separate delegate and event,
    ''' even though all three answer with clRegister.
    ''' </summary>
    Private ReActivationOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnReActivationOperationCompleted)
    
    Private DeActivationOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnDeActivationOperationCompleted)
    
    Private ChangeActPasswordOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnChangeActPasswordOperationCompleted)
    
    ''' <summary>
    ''' The four dealer and accountant lookups each have their own delegate, so a handler on
    ''' FindDealersCompleted is not called for FindDealersNewAsync.
    ''' </summary>
    Private FindDealersOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnFindDealersOperationCompleted)
    
    Private FindAccountantsOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnFindAccountantsOperationCompleted)
    
    Private FindDealersNewOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnFindDealersNewOperationCompleted)
    
    Private FindAccountantsNewOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnFindAccountantsNewOperationCompleted)
    
    ''' <summary>
    ''' UpdatesCheck and UpdatesCheckNew complete through separate delegates but hand back the same
    ''' clUpdate type.
    ''' </summary>
    Private UpdatesCheckOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnUpdatesCheckOperationCompleted)
    
    Private UpdatesCheckNewOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnUpdatesCheckNewOperationCompleted)
    
    ''' <summary>
    ''' ErrorReport has no return value, so the event this delegate leads to carries only
    ''' AsyncCompletedEventArgs and has no Result.
    ''' </summary>
    Private ErrorReportOperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnErrorReportOperationCompleted)
    
    Private ErrorReport2OperationCompleted As New System.Threading.SendOrPostCallback(AddressOf Me.OnErrorReport2OperationCompleted)
    
    '''<remarks/>
    Public Sub New()
        ' The base class constructor runs first, so its own defaults are in place before the
        ' endpoint is assigned.
        MyBase.New
        ' Every new Service starts with this fixed endpoint. To reach another host, set Url on the
        ' instance before calling. The value is read as each request is built, so changing it has
        ' no effect on a request already sent.
        Me.Url = "http://services.example/Service.asmx"
    End Sub
    
    '''<remarks/>
    Public Event ComputeHashCompleted As ComputeHashCompletedEventHandler
    
    '''<remarks/>
    Public Event ReturnIndividualInstallKeyCompleted As ReturnIndividualInstallKeyCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterCompleted As RegisterCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterManualCompleted As RegisterManualCompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterUsingPrevReleaseCompleted As RegisterUsingPrevReleaseCompletedEventHandler
    
    '''<remarks/>
    Public Event ActivateOnlyCompleted As ActivateOnlyCompletedEventHandler
    
    '''<remarks/>
    Public Event ActivateOnlyManualCompleted As ActivateOnlyManualCompletedEventHandler
    
    '''<remarks/>
    Public Event ReActivationCompleted As ReActivationCompletedEventHandler
    
    '''<remarks/>
    Public Event DeActivationCompleted As DeActivationCompletedEventHandler
    
    '''<remarks/>
    Public Event ChangeActPasswordCompleted As ChangeActPasswordCompletedEventHandler
    
    '''<remarks/>
    Public Event FindDealersCompleted As FindDealersCompletedEventHandler
    
    '''<remarks/>
    Public Event FindAccountantsCompleted As FindAccountantsCompletedEventHandler
    
    '''<remarks/>
    Public Event FindDealersNewCompleted As FindDealersNewCompletedEventHandler
    
    '''<remarks/>
    Public Event FindAccountantsNewCompleted As FindAccountantsNewCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdatesCheckCompleted As UpdatesCheckCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdatesCheckNewCompleted As UpdatesCheckNewCompletedEventHandler
    
    '''<remarks/>
    Public Event ErrorReportCompleted As ErrorReportCompletedEventHandler
    
    '''<remarks/>
    Public Event ErrorReport2Completed As ErrorReport2CompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function ComputeHash(ByVal Value As String) As String
        ' Invoke finds this method by the name in the string to get its SOAP attribute and
        ' parameter layout, so the string must stay equal to the function name. It serializes the
        ' array in order against the declared parameters, sends the request and blocks until the
        ' reply or the timeout. A SOAP fault or network failure is thrown as an exception, not
        ' returned.
        Dim results() As Object = Me.Invoke("ComputeHash", New Object() {Value})
        ' results holds the decoded return value at index 0. This operation has no out parameters,
        ' so nothing else is read. A reply whose return element is missing gives Nothing here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Sub ComputeHashAsync(ByVal Value As String, ByVal userState As Object)
        ' The name and the argument array must match ComputeHash above, because InvokeAsync reuses
        ' that method's SOAP description. The call returns at once, and the outcome arrives later
        ' through ComputeHashOperationCompleted. Failures of the request come back in the event's
        ' Error instead of being thrown here.
        Me.InvokeAsync("ComputeHash", New Object() {Value}, Me.ComputeHashOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync passes an InvokeCompletedEventArgs as arg, and the cast below relies on that.
    ''' Anything else would throw InvalidCastException on the callback thread.
    ''' </summary>
    Private Sub OnComputeHashOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' Results is passed on unchanged even when Error is set or the call was cancelled, so the
        ' Result property decides whether it may be read, not this handler. If no handler is
        ' attached, RaiseEvent does nothing and the reply is dropped.
        RaiseEvent ComputeHashCompleted(Me, New ComputeHashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function ReturnIndividualInstallKey(ByVal SerialNumber As String, ByVal MachineID As String) As String
        ' The arguments go out in declared order, SerialNumber then MachineID. The serializer maps
        ' array position to parameter, so swapping the two values would send each one under the
        ' other's element name.
        Dim results() As Object = Me.Invoke("ReturnIndividualInstallKey", New Object() {SerialNumber, MachineID})
        ' The install key is the return value at index 0. A missing value comes back as Nothing,
        ' which callers should test before using it as a key.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Sub ReturnIndividualInstallKeyAsync(ByVal SerialNumber As String, ByVal MachineID As String, ByVal userState As Object)
        ' The same ordering rule applies as in the synchronous call: the array must follow
        ' ReturnIndividualInstallKey's parameter list exactly.
        Me.InvokeAsync("ReturnIndividualInstallKey", New Object() {SerialNumber, MachineID}, Me.ReturnIndividualInstallKeyOperationCompleted, userState)
    End Sub
    
    Private Sub OnReturnIndividualInstallKeyOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' The typed args let handlers read the key through Result, which throws instead of
        ' returning when the call failed or was cancelled.
        RaiseEvent ReturnIndividualInstallKeyCompleted(Me, New ReturnIndividualInstallKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function Register(ByVal SerialNumber As String, ByVal CompanyName As String, ByVal MachineID As String) As clRegister
        ' The three strings go out in the order SerialNumber, CompanyName, MachineID. The XML
        ' serializer builds a new clRegister from the reply by setting its public properties.
        Dim results() As Object = Me.Invoke("Register", New Object() {SerialNumber, CompanyName, MachineID})
        ' The cast is a reference conversion, so a reply of another type throws
        ' InvalidCastException and a missing one gives Nothing. Callers handle two separate
        ' outcomes: an exception thrown by Invoke, and the Success and ErrorMessage values inside
        ' a returned clRegister.
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub RegisterAsync(ByVal SerialNumber As String, ByVal CompanyName As String, ByVal MachineID As String, ByVal userState As Object)
        ' The array order must match Register's parameters, because the asynchronous call is
        ' described by the synchronous method named in the string.
        Me.InvokeAsync("Register", New Object() {SerialNumber, CompanyName, MachineID}, Me.RegisterOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegisterOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' Handlers receive the clRegister through RegisterCompletedEventArgs.Result. Reading Error
        ' first avoids the exception that Result raises for a failed call.
        RaiseEvent RegisterCompleted(Me, New RegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function RegisterManual(ByVal SerialNumber As String, ByVal CompanyName As String, ByVal MachineID As String) As clRegister
        ' The only difference from Register is the operation name. If this string said "Register",
        ' Invoke would use Register's description and the request would go to that operation
        ' without any error.
        Dim results() As Object = Me.Invoke("RegisterManual", New Object() {SerialNumber, CompanyName, MachineID})
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub RegisterManualAsync(ByVal SerialNumber As String, ByVal CompanyName As String, ByVal MachineID As String, ByVal userState As Object)
        ' The same rule applies: the "RegisterManual" string and the argument order must stay in
        ' step with RegisterManual above.
        Me.InvokeAsync("RegisterManual", New Object() {SerialNumber, CompanyName, MachineID}, Me.RegisterManualOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegisterManualOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' Handlers attached to RegisterCompleted are not run for this operation. Handlers need to
        ' be attached to RegisterManualCompleted as well.
        RaiseEvent RegisterManualCompleted(Me, New RegisterManualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function RegisterUsingPrevRelease(ByVal PrevSerialNumber As String, ByVal SerialNumber As String, ByVal MachineID As String) As clRegister
        ' PrevSerialNumber goes first, then the new SerialNumber and MachineID. Both serial
        ' numbers are Strings, so swapping them still compiles and sends each one under the
        ' other's element name.
        Dim results() As Object = Me.Invoke("RegisterUsingPrevRelease", New Object() {PrevSerialNumber, SerialNumber, MachineID})
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub RegisterUsingPrevReleaseAsync(ByVal PrevSerialNumber As String, ByVal SerialNumber As String, ByVal MachineID As String, ByVal userState As Object)
        ' The array {PrevSerialNumber, SerialNumber, MachineID} must keep the synchronous method's
        ' order for the same reason.
        Me.InvokeAsync("RegisterUsingPrevRelease", New Object() {PrevSerialNumber, SerialNumber, MachineID}, Me.RegisterUsingPrevReleaseOperationCompleted, userState)
    End Sub
    
    Private Sub OnRegisterUsingPrevReleaseOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' Result on RegisterUsingPrevReleaseCompletedEventArgs casts to clRegister, just as the
        ' synchronous method's return does.
        RaiseEvent RegisterUsingPrevReleaseCompleted(Me, New RegisterUsingPrevReleaseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function ActivateOnly(ByVal SerialNumber As String, ByVal MachineID As String) As clRegister
        ' Only SerialNumber and MachineID are sent; no company name goes out with this call. The
        ' reply is still decoded into a clRegister.
        Dim results() As Object = Me.Invoke("ActivateOnly", New Object() {SerialNumber, MachineID})
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub ActivateOnlyAsync(ByVal SerialNumber As String, ByVal MachineID As String, ByVal userState As Object)
        ' The two-element array must match ActivateOnly's two parameters. A third element would
        ' not match the method's parameter layout.
        Me.InvokeAsync("ActivateOnly", New Object() {SerialNumber, MachineID}, Me.ActivateOnlyOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateOnlyOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' The clRegister in the event comes from the same shared results array that Result reads
        ' on every call.
        RaiseEvent ActivateOnlyCompleted(Me, New ActivateOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function ActivateOnlyManual(ByVal SerialNumber As String, ByVal MachineID As String) As clRegister
        ' ActivateOnlyManual sends the same two values as ActivateOnly. The operation name alone
        ' selects which service operation runs.
        Dim results() As Object = Me.Invoke("ActivateOnlyManual", New Object() {SerialNumber, MachineID})
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub ActivateOnlyManualAsync(ByVal SerialNumber As String, ByVal MachineID As String, ByVal userState As Object)
        ' Completion goes through ActivateOnlyManualOperationCompleted and so raises
        ' ActivateOnlyManualCompleted, not ActivateOnlyCompleted.
        Me.InvokeAsync("ActivateOnlyManual", New Object() {SerialNumber, MachineID}, Me.ActivateOnlyManualOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateOnlyManualOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent ActivateOnlyManualCompleted(Me, New ActivateOnlyManualCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function ReActivation(ByVal SerialNumber As String, ByVal Password As String, ByVal MachineID As String) As clRegister
        ' The order is SerialNumber, Password, MachineID. DeActivation uses the same order.
        ' ChangeActPassword also puts Password second but ends with NewPassword instead of
        ' MachineID.
        Dim results() As Object = Me.Invoke("ReActivation", New Object() {SerialNumber, Password, MachineID})
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub ReActivationAsync(ByVal SerialNumber As String, ByVal Password As String, ByVal MachineID As String, ByVal userState As Object)
        ' The asynchronous form sends the same three values in the same order, and the result
        ' arrives as a clRegister through ReActivationCompleted.
        Me.InvokeAsync("ReActivation", New Object() {SerialNumber, Password, MachineID}, Me.ReActivationOperationCompleted, userState)
    End Sub
    
    Private Sub OnReActivationOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent ReActivationCompleted(Me, New ReActivationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function DeActivation(ByVal SerialNumber As String, ByVal Password As String, ByVal MachineID As String) As clRegister
        ' Same three-string layout as ReActivation. Only the operation name differs, so the string
        ' decides whether a machine is activated again or deactivated.
        Dim results() As Object = Me.Invoke("DeActivation", New Object() {SerialNumber, Password, MachineID})
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub DeActivationAsync(ByVal SerialNumber As String, ByVal Password As String, ByVal MachineID As String, ByVal userState As Object)
        ' A deactivation started here reports through DeActivationCompleted. Its Result throws if
        ' the call failed, so a handler should check Error before reading Success.
        Me.InvokeAsync("DeActivation", New Object() {SerialNumber, Password, MachineID}, Me.DeActivationOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeActivationOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent DeActivationCompleted(Me, New DeActivationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function ChangeActPassword(ByVal SerialNumber As String, ByVal Password As String, ByVal NewPassword As String) As clRegister
        ' SerialNumber, the current Password and NewPassword are sent in that order, and no
        ' MachineID goes out. Swapping the two password values would send them under each other's
        ' element names.
        Dim results() As Object = Me.Invoke("ChangeActPassword", New Object() {SerialNumber, Password, NewPassword})
        Return CType(results(0),clRegister)
    End Function
    
    '''<remarks/>
    Public Sub ChangeActPasswordAsync(ByVal SerialNumber As String, ByVal Password As String, ByVal NewPassword As String, ByVal userState As Object)
        ' The array keeps ChangeActPassword's parameter order, so the current password stays
        ' second and the new one third.
        Me.InvokeAsync("ChangeActPassword", New Object() {SerialNumber, Password, NewPassword}, Me.ChangeActPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnChangeActPasswordOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent ChangeActPasswordCompleted(Me, New ChangeActPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function FindDealers(ByVal PostCode As String) As System.Data.DataSet
        ' The reply is read into a new DataSet built from the schema and rows the service sends.
        ' Each call returns its own DataSet, and a missing return value gives Nothing.
        Dim results() As Object = Me.Invoke("FindDealers", New Object() {PostCode})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Sub FindDealersAsync(ByVal PostCode As String, ByVal userState As Object)
        ' Both the lookup result and any error come back in FindDealersCompleted. The DataSet is
        ' then reached through Result.
        Me.InvokeAsync("FindDealers", New Object() {PostCode}, Me.FindDealersOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindDealersOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent FindDealersCompleted(Me, New FindDealersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function FindAccountants(ByVal PostCode As String) As System.Data.DataSet
        ' FindAccountants has the same shape as FindDealers: one PostCode string in and a DataSet
        ' back. The operation name alone picks the list.
        Dim results() As Object = Me.Invoke("FindAccountants", New Object() {PostCode})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Sub FindAccountantsAsync(ByVal PostCode As String, ByVal userState As Object)
        Me.InvokeAsync("FindAccountants", New Object() {PostCode}, Me.FindAccountantsOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindAccountantsOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent FindAccountantsCompleted(Me, New FindAccountantsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function FindDealersNew(ByVal PostCode As String, ByVal Country As String) As System.Data.DataSet
        ' The New form adds Country after PostCode. A call that leaves Country as Nothing still
        ' sends both positions in the array.
        Dim results() As Object = Me.Invoke("FindDealersNew", New Object() {PostCode, Country})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Sub FindDealersNewAsync(ByVal PostCode As String, ByVal Country As String, ByVal userState As Object)
        ' The array must list PostCode then Country to match FindDealersNew's declared parameters.
        Me.InvokeAsync("FindDealersNew", New Object() {PostCode, Country}, Me.FindDealersNewOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindDealersNewOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent FindDealersNewCompleted(Me, New FindDealersNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function FindAccountantsNew(ByVal PostCode As String, ByVal Country As String) As System.Data.DataSet
        ' The same two-value layout as FindDealersNew, with the DataSet decoded the same way.
        Dim results() As Object = Me.Invoke("FindAccountantsNew", New Object() {PostCode, Country})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Sub FindAccountantsNewAsync(ByVal PostCode As String, ByVal Country As String, ByVal userState As Object)
        Me.InvokeAsync("FindAccountantsNew", New Object() {PostCode, Country}, Me.FindAccountantsNewOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindAccountantsNewOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent FindAccountantsNewCompleted(Me, New FindAccountantsNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function UpdatesCheck(ByVal Major As Integer, ByVal Minor As Integer, ByVal Build As Integer) As clUpdate
        ' Major, Minor and Build are boxed Integers in the array and are sent as integer elements.
        ' For a client at 2.1.305 the array is {2, 1, 305}.
        Dim results() As Object = Me.Invoke("UpdatesCheck", New Object() {Major, Minor, Build})
        ' The reply becomes a new clUpdate. Its fields keep their defaults for any element the
        ' reply leaves out.
        Return CType(results(0),clUpdate)
    End Function
    
    '''<remarks/>
    Public Sub UpdatesCheckAsync(ByVal Major As Integer, ByVal Minor As Integer, ByVal Build As Integer, ByVal userState As Object)
        ' The three version numbers must stay in Major, Minor, Build order. Because all three are
        ' Integers, a wrong order still compiles.
        Me.InvokeAsync("UpdatesCheck", New Object() {Major, Minor, Build}, Me.UpdatesCheckOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdatesCheckOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent UpdatesCheckCompleted(Me, New UpdatesCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Function UpdatesCheckNew(ByVal Major As Integer, ByVal Minor As Integer, ByVal Build As Integer, ByVal DBVersion As Integer) As clUpdate
        ' DBVersion is added as the fourth value. A client at 2.1.305 with database version 7
        ' sends {2, 1, 305, 7}.
        Dim results() As Object = Me.Invoke("UpdatesCheckNew", New Object() {Major, Minor, Build, DBVersion})
        Return CType(results(0),clUpdate)
    End Function
    
    '''<remarks/>
    Public Sub UpdatesCheckNewAsync(ByVal Major As Integer, ByVal Minor As Integer, ByVal Build As Integer, ByVal DBVersion As Integer, ByVal userState As Object)
        ' The four-element array must match UpdatesCheckNew's parameters. The result comes back
        ' through UpdatesCheckNewCompleted as a clUpdate.
        Me.InvokeAsync("UpdatesCheckNew", New Object() {Major, Minor, Build, DBVersion}, Me.UpdatesCheckNewOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdatesCheckNewOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        RaiseEvent UpdatesCheckNewCompleted(Me, New UpdatesCheckNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Sub ErrorReport(ByVal Message As String)
        ' The result array from Invoke is discarded, because ErrorReport declares no return value.
        ' The call still blocks until the service answers, and a SOAP fault or network failure is
        ' thrown here, so reporting from inside a Catch block can itself throw.
        Me.Invoke("ErrorReport", New Object() {Message})
    End Sub
    
    '''<remarks/>
    Public Sub ErrorReportAsync(ByVal Message As String, ByVal userState As Object)
        ' The asynchronous form does not block, and its failures come back in the event's Error
        ' instead of being thrown to the caller.
        Me.InvokeAsync("ErrorReport", New Object() {Message}, Me.ErrorReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnErrorReportOperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' Only Error, Cancelled and UserState are passed on. invokeArgs.Results is not used,
        ' because there is no value to hand back.
        RaiseEvent ErrorReportCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>  _
    Public Sub ErrorReport2(ByVal Message As String, ByVal Details As String)
        ' Message and Details are sent in that order. As with ErrorReport, nothing is returned,
        ' but a failed call still throws.
        Me.Invoke("ErrorReport2", New Object() {Message, Details})
    End Sub
    
    '''<remarks/>
    Public Sub ErrorReport2Async(ByVal Message As String, ByVal Details As String, ByVal userState As Object)
        ' The two-element array must keep ErrorReport2's parameter order, so Message goes first
        ' and Details second.
        Me.InvokeAsync("ErrorReport2", New Object() {Message, Details}, Me.ErrorReport2OperationCompleted, userState)
    End Sub
    
    Private Sub OnErrorReport2OperationCompleted(ByVal arg As Object)
        Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
        ' Like ErrorReportCompleted, this event carries a plain AsyncCompletedEventArgs with no
        ' Result to read.
        RaiseEvent ErrorReport2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Shadows replaces the base class's CancelAsync, which is not public there, so callers can
        ' cancel a pending asynchronous call. It picks the call by the same userState object
        ' passed to the Async method, so use a distinct object for each pending call you may want
        ' to cancel.
        MyBase.CancelAsync(userState)
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.6411"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/")>  _
Public Class clRegister
    
    ''' <summary>
    ''' Holds the reply to the registration, activation, reactivation, deactivation and
    ''' password-change calls. Every completion event with a clRegister Result hands back this
    ''' type. No element attribute renames the properties, so each public property name is also
    ''' the XML element name in the reply, and renaming one stops that value from being read.
    ''' </summary>
    Private successField As Boolean
    
    ''' <summary>
    ''' The XmlType namespace above applies to these child elements too. If it no longer matches
    ''' the service's namespace, the reply elements are not matched and every field keeps its
    ''' default value without any error.
    ''' </summary>
    Private companyNameField As String
    
    ''' <summary>
    ''' Filled from the reply's Password element. It is Nothing when that element is missing.
    ''' </summary>
    Private passwordField As String
    
    ''' <summary>
    ''' The reply's error text is kept as sent, with no trimming or checking.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Like the other reference fields, this starts as Nothing and changes only if the reply or
    ''' caller code assigns it.
    ''' </summary>
    Private activationCodeField As String
    
    '''<remarks/>
    Public Property Success() As Boolean
        Get
            ' Success is a value type, so it cannot be Nothing. A reply without this element
            ' leaves it False, which looks the same as a reported failure.
            Return Me.successField
        End Get
        Set
            ' This setter runs both when the serializer reads the Success element and when caller
            ' code assigns a value. The class declares no constructor, so it keeps the
            ' parameterless one the serializer needs to build it. Adding a constructor with
            ' parameters would remove that.
            Me.successField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CompanyName() As String
        Get
            ' Returns whatever the reply held for CompanyName. ActivateOnly does not send a
            ' company name, but its reply is decoded the same way.
            Return Me.companyNameField
        End Get
        Set
            ' The serializer calls this when it reads CompanyName. Code that assigns here changes
            ' the object every handler sees.
            Me.companyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Password() As String
        Get
            ' Returns the stored string itself, with no copy and no check.
            Return Me.passwordField
        End Get
        Set
            ' Set by the serializer from the Password element, or by caller code afterwards.
            Me.passwordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            ' This is Nothing when the reply has no such element, so test for Nothing before
            ' calling string members on it.
            Return Me.errorMessageField
        End Get
        Set
            ' No validation is done here. An empty string from the reply is stored as an empty
            ' string, not as Nothing.
            Me.errorMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ActivationCode() As String
        Get
            ' Like the other string fields, this is only as filled in as the reply makes it; a
            ' missing element leaves Nothing here.
            Return Me.activationCodeField
        End Get
        Set
            ' Stores the reference as given. The serializer uses this setter for the
            ' ActivationCode element.
            Me.activationCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.6411"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://services.example/")>  _
Public Class clUpdate
    
    ''' <summary>
    ''' Holds the result of an update check. Both UpdatesCheck and UpdatesCheckNew completions
    ''' return this type. The Boolean, Integer and Date fields are value types: an absent
    ''' element leaves UpdateAvailable and CanAutoUpdate False and the version numbers 0, never
    ''' Nothing.
    ''' </summary>
    Private updateAvailableField As Boolean
    
    ''' <summary>
    ''' Holds whatever the reply puts in its Major element. Nothing here ties it to the Major value
    ''' sent with UpdatesCheck.
    ''' </summary>
    Private majorField As Integer
    
    ''' <summary>
    ''' Read from the reply's Minor element. It is 0 when that element is missing.
    ''' </summary>
    Private minorField As Integer
    
    ''' <summary>
    ''' Read from the reply's Build element. It is 0 when that element is missing.
    ''' </summary>
    Private buildField As Integer
    
    ''' <summary>
    ''' Filled from the reply's DBVersion element. It is 0 if the element is missing, for example
    ''' when the reply carries no database version.
    ''' </summary>
    Private dBVersionField As Integer
    
    ''' <summary>
    ''' A separate String. Nothing keeps it in step with the Major, Minor and Build integers.
    ''' </summary>
    Private buildStringField As String
    
    ''' <summary>
    ''' If the reply carries no publish date, this stays at Date's default, 1/1/0001 00:00:00.
    ''' </summary>
    Private datePublishedField As Date
    
    Private canAutoUpdateField As Boolean
    
    ''' <summary>
    ''' Taken as received from the reply. It is Nothing when that element is missing, so test it
    ''' before building a path or address from it.
    ''' </summary>
    Private fileLocationField As String
    
    ''' <summary>
    ''' Free text from the reply, stored without changes.
    ''' </summary>
    Private notesField As String
    
    ''' <summary>
    ''' The field starts as Nothing and stays so when the reply has no VersionHistory element.
    ''' Check it before taking its Length.
    ''' </summary>
    Private versionHistoryField() As Byte
    
    '''<remarks/>
    Public Property UpdateAvailable() As Boolean
        Get
            ' UpdateAvailable alone is not a reliable sign: a reply that omits it reads as False,
            ' the same as an explicit "no update".
            Return Me.updateAvailableField
        End Get
        Set
            Me.updateAvailableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Major() As Integer
        Get
            ' Returns the stored value. It is 0 when the reply omitted the element, and that
            ' cannot be told apart from a real 0.
            Return Me.majorField
        End Get
        Set
            ' The serializer calls this setter for the Major element. Caller code can overwrite
            ' the value too.
            Me.majorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Minor() As Integer
        Get
            Return Me.minorField
        End Get
        Set
            Me.minorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Build() As Integer
        Get
            ' It is 0 when absent. A reply of 0.0.0 therefore cannot be told apart from a reply
            ' that carried no version at all.
            Return Me.buildField
        End Get
        Set
            Me.buildField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DBVersion() As Integer
        Get
            ' DBVersion is read back as a plain Integer. Whether it is compared with the value
            ' sent to UpdatesCheckNew is up to the caller.
            Return Me.dBVersionField
        End Get
        Set
            Me.dBVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BuildString() As String
        Get
            ' Returns Nothing if the reply had no BuildString element.
            Return Me.buildStringField
        End Get
        Set
            Me.buildStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatePublished() As Date
        Get
            ' To detect a missing publish date, compare the value with Date.MinValue.
            Return Me.datePublishedField
        End Get
        Set
            ' The serializer fills this from an XML dateTime value. Any time-zone handling is done
            ' by that conversion, not here.
            Me.datePublishedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CanAutoUpdate() As Boolean
        Get
            ' Returned as stored. It is False when the reply omits it.
            Return Me.canAutoUpdateField
        End Get
        Set
            Me.canAutoUpdateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FileLocation() As String
        Get
            ' Returned as stored, with no trimming or checking.
            Return Me.fileLocationField
        End Get
        Set
            Me.fileLocationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            ' Stores the reference, so later changes to the caller's string variable do not reach
            ' this field.
            Me.notesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public Property VersionHistory() As Byte()
        Get
            ' Returns the stored array itself, not a copy. Writing to its elements through
            ' this property changes this object's VersionHistory.
            Return Me.versionHistoryField
        End Get
        Set
            ' Stores the array reference that is passed in, not a copy. The serializer sets it
            ' from base64 text that it has already decoded into bytes.
            Me.versionHistoryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ComputeHashCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values decoded from the reply, in order. Result only ever reads element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to this assembly. exception, cancelled and userState go to
    ''' the base class, which exposes them as Error, Cancelled and UserState. The results array
    ''' is kept by reference, not copied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Because the array is shared, Result reads whatever element 0 holds at the moment of the
        ' call.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' RaiseExceptionIfNecessary throws InvalidOperationException when the call was
            ' cancelled, and TargetInvocationException wrapping Error when the call failed. It
            ' runs before results is indexed, so a failed call surfaces its own error rather
            ' than a NullReferenceException or IndexOutOfRangeException from missing results.
            ' Handlers can check Error and Cancelled first to avoid the throw.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields Nothing, and any non-String element throws
            ' InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReturnIndividualInstallKeyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the install key string, or Nothing when the call failed or returned none.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Service builds this from the fields of InvokeCompletedEventArgs inside its completion
    ''' handler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference only. The base class stores Error, Cancelled and UserState.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' This follows the same order as ComputeHashCompletedEventArgs.Result: failure and
            ' cancellation are raised before results(0) is read.
            Me.RaiseExceptionIfNecessary
            ' The install key comes back as a String. Nothing passes through unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RegisterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' For a failed or cancelled call this array may not hold a usable element 0. Result guards
    ''' against that by raising first.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The same clRegister object stays referenced here for as long as the event args live.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            ' Raises the stored error or cancellation before any cast, as in the other
            ' completion types.
            Me.RaiseExceptionIfNecessary
            ' If results(0) is Nothing, this returns Nothing, so guard before reading Success
            ' or ErrorMessage. Every read returns the same clRegister object, so every handler
            ' shares it.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RegisterManualCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the decoded reply for RegisterManual. Element 0 is the clRegister.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            ' This raises again on every read. A handler that reads Result twice on a failed call
            ' gets the exception twice.
            Me.RaiseExceptionIfNecessary
            ' RegisterManual shares the clRegister reply type with Register. Handlers written
            ' for one can read the other.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateOnlyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the clRegister produced for ActivateOnly.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array comes straight from invokeArgs.Results without copying.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            Me.RaiseExceptionIfNecessary
            ' The same Nothing and cast rules as RegisterCompletedEventArgs.Result apply here.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateOnlyManualCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            ' Cancellation throws InvalidOperationException, and a failed call throws with Error
            ' as its inner exception, before any cast is made.
            Me.RaiseExceptionIfNecessary
            ' A reference cast: Nothing stays Nothing, and any non-clRegister value throws
            ' InvalidCastException.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReActivationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the clRegister returned for ReActivation.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored once and never changed afterwards by this class.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            Me.RaiseExceptionIfNecessary
            ' Reactivation also answers with clRegister. Success and ErrorMessage carry the
            ' outcome.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeActivationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the clRegister returned for DeActivation.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            Me.RaiseExceptionIfNecessary
            ' Deactivation also answers with clRegister. Success and ErrorMessage carry the
            ' outcome.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChangeActPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the clRegister returned for ChangeActPassword.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            Me.RaiseExceptionIfNecessary
            ' A password change also answers with clRegister. Success and ErrorMessage carry
            ' the outcome.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindDealersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the DataSet built from the FindDealers reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Raises the stored error or cancellation first, so a failed lookup never reaches
            ' the cast.
            Me.RaiseExceptionIfNecessary
            ' Returns the one DataSet held in results. Every handler reading Result gets the
            ' same object, so a change made by one handler is seen by the others. A Nothing
            ' element yields Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindAccountantsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the DataSet for FindAccountants.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The same rules as FindDealersCompletedEventArgs.Result apply here: a shared
            ' DataSet reference, or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindDealersNewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the DataSet for FindDealersNew.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The New variant returns a DataSet as well, with the same sharing and Nothing
            ' rules.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindAccountantsNewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the DataSet for FindAccountantsNew.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The New variant returns a DataSet as well, with the same sharing and Nothing
            ' rules.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdatesCheckCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the clUpdate decoded for UpdatesCheck.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clUpdate
        Get
            ' A failed or cancelled check throws here instead of returning an empty clUpdate.
            ' Test Error before treating UpdateAvailable False as "no update".
            Me.RaiseExceptionIfNecessary
            ' A Nothing reply yields Nothing rather than a clUpdate with defaults, so guard
            ' before reading UpdateAvailable.
            Return CType(Me.results(0),clUpdate)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdatesCheckNewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the clUpdate decoded for UpdatesCheckNew.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clUpdate
        Get
            ' As with the other types, the throw happens on every read of Result for a failed or
            ' cancelled check.
            Me.RaiseExceptionIfNecessary
            ' UpdatesCheckNew returns the same clUpdate type, so the same Nothing check
            ' applies.
            Return CType(Me.results(0),clUpdate)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RegisterUsingPrevReleaseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 holds the clRegister returned for RegisterUsingPrevRelease.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array from the completion handler by reference, like every other completion
        ' type here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
            Me.RaiseExceptionIfNecessary
            ' Registering with a previous release also answers with clRegister. Check for
            ' Nothing, then Success.
            Return CType(Me.results(0),clRegister)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ActivateOnlyCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateOnlyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ActivateOnlyManualCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateOnlyManualCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ChangeActPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeActPasswordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ComputeHashCompletedEventHandler(ByVal sender As Object, ByVal e As ComputeHashCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub DeActivationCompletedEventHandler(ByVal sender As Object, ByVal e As DeActivationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ErrorReport2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ErrorReportCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub FindAccountantsCompletedEventHandler(ByVal sender As Object, ByVal e As FindAccountantsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub FindAccountantsNewCompletedEventHandler(ByVal sender As Object, ByVal e As FindAccountantsNewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub FindDealersCompletedEventHandler(ByVal sender As Object, ByVal e As FindDealersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub FindDealersNewCompletedEventHandler(ByVal sender As Object, ByVal e As FindDealersNewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ReActivationCompletedEventHandler(ByVal sender As Object, ByVal e As ReActivationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub RegisterCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub RegisterManualCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterManualCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub RegisterUsingPrevReleaseCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterUsingPrevReleaseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub ReturnIndividualInstallKeyCompletedEventHandler(ByVal sender As Object, ByVal e As ReturnIndividualInstallKeyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub UpdatesCheckCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatesCheckCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.6387")>  _
Public Delegate Sub UpdatesCheckNewCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatesCheckNewCompletedEventArgs)
