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
    
    Private passwordField As String
    
    Private errorMessageField As String
    
    Private activationCodeField As String
    
    '''<remarks/>
    Public Property Success() As Boolean
        Get
            ' Success is a value type, so it cannot be Nothing. A reply without this element
            ' leaves it False, which looks the same as a reported failure.
            Return Me.successField
        End Get
        Set
            Me.successField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CompanyName() As String
        Get
            Return Me.companyNameField
        End Get
        Set
            Me.companyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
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
    
    Private majorField As Integer
    
    Private minorField As Integer
    
    Private buildField As Integer
    
    Private dBVersionField As Integer
    
    Private buildStringField As String
    
    ''' <summary>
    ''' If the reply carries no publish date, this stays at Date's default, 1/1/0001 00:00:00.
    ''' </summary>
    Private datePublishedField As Date
    
    Private canAutoUpdateField As Boolean
    
    Private fileLocationField As String
    
    Private notesField As String
    
    ''' <summary>
    ''' The field starts as Nothing and stays so when the reply has no VersionHistory element.
    ''' Check it before taking its Length.
    ''' </summary>
    Private versionHistoryField() As Byte
    
    '''<remarks/>
    Public Property UpdateAvailable() As Boolean
        Get
            Return Me.updateAvailableField
        End Get
        Set
            Me.updateAvailableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Major() As Integer
        Get
            Return Me.majorField
        End Get
        Set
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
            Return Me.buildField
        End Get
        Set
            Me.buildField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DBVersion() As Integer
        Get
            Return Me.dBVersionField
        End Get
        Set
            Me.dBVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BuildString() As String
        Get
            Return Me.buildStringField
        End Get
        Set
            Me.buildStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatePublished() As Date
        Get
            Return Me.datePublishedField
        End Get
        Set
            Me.datePublishedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CanAutoUpdate() As Boolean
        Get
            Return Me.canAutoUpdateField
        End Get
        Set
            Me.canAutoUpdateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FileLocation() As String
        Get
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clRegister
        Get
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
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
            Me.RaiseExceptionIfNecessary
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As clUpdate
        Get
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
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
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
