' Defines one completion-argument class per asynchronous web-service operation, each derived from
' AsyncCompletedEventArgs. Each class is built from the object array holding the operation's
' return values, plus the error, cancellation flag and caller token that the base class keeps.
' Callers read the typed Result property. Result first calls RaiseExceptionIfNecessary, so a
' failed or cancelled call throws instead of giving back a value, and then converts element 0 of
' the array to that operation's declared type. The classes share no state, and each instance keeps
' only the reference to the array it was given.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk

    ''' <summary>
    ''' The designer category makes Visual Studio open this class in code view instead of a designer
    ''' surface. The step-through attribute makes the debugger step over its members. Every class
    ''' below carries the same three attributes and differs only in the type Result returns.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
    Public Class UpdateIncidentIntoSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the same array reference the constructor received, not a copy. Only element 0 is
        ''' ever read, and only by Result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. The array is
        ''' stored as given, even when it is Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor runs first and records the exception, cancellation flag and
            ' user state. RaiseExceptionIfNecessary and the Error, Cancelled and UserState
            ' properties read these values later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. Both checks happen before the
                ' array is touched.
                Me.RaiseExceptionIfNecessary()
                ' CType from Object follows Visual Basic conversion rules. A stored True gives
                ' True, a stored Nothing gives False, and a stored Integer 1 also gives True. An
                ' empty array throws IndexOutOfRangeException, and a Nothing array throws
                ' NullReferenceException.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern as the class above, with a Boolean result. Only the attribute order differs,
    ''' and that has no effect.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class UpdateImpactInIncidentSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Set once in the constructor and never reassigned, so Result reads whatever the array
        ''' holds at the moment it is called.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Reading Result on a cancelled instance always throws, even if element 0 holds a
                ' value.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0 with Boolean conversion rules. For example, a stored String
                ' "False" gives False, and a stored Nothing also gives False, so False alone does
                ' not show that a value was present.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries the outcome of an operation whose return value is an array of
    ''' IncidentReportSummaryProperties.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
    Public Class LoadIncidentsByFilterFromSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The parameter shadows the field of the same name, which is why the assignment needs Me
        ''' to reach the field.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As IncidentReportSummaryProperties()
            Get
                ' The error and cancellation check must stay ahead of the cast, because an
                ' array-typed Result has no fallback value to hide a failure behind.
                Me.RaiseExceptionIfNecessary()
                ' A reference cast with no conversion or copy. If element 0 holds a three-element
                ' IncidentReportSummaryProperties array, that same array comes back. Any other
                ' array type throws InvalidCastException, and a stored Nothing returns Nothing.
                Return CType(Me.results(0), IncidentReportSummaryProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments for the operation that reports completion through
    ''' AddIPAddressCompleted-style handlers.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class AddIPAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' When Error is set, the TargetInvocationException that propagates from here
                ' carries the original exception as InnerException.
                Me.RaiseExceptionIfNecessary()
                ' Element 0 is the only value read. Any further elements in the array are ignored.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments. The layout matches the other Boolean classes in this file.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class EditIPAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Runs on every read, so reading Result twice on a failed call throws twice.
                Me.RaiseExceptionIfNecessary()
                ' A numeric element converts by value, so 0 gives False and any non-zero number
                ' gives True.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries an IPAddressProperties array as the result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadIPAddressesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' No argument is validated here. A Nothing or empty results array is only noticed when
        ''' Result indexes it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As IPAddressProperties()
            Get
                Me.RaiseExceptionIfNecessary()
                ' Returns the stored array itself, so changes a handler makes to its elements are
                ' seen by any other handler reading the same instance.
                Return CType(Me.results(0), IPAddressProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments, read the same way as the other Boolean classes.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class CheckIPExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Cancellation is checked along with Error, so a cancelled call never reports
                ' False here. It throws instead.
                Me.RaiseExceptionIfNecessary()
                ' The element is converted, not unboxed directly, so a stored String "True" gives
                ' True rather than throwing.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class SendSMSMailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' A String result can legitimately be Nothing, so the exception thrown here is the
                ' only reliable sign of a failed call.
                Me.RaiseExceptionIfNecessary()
                ' String conversion keeps Nothing as Nothing and turns a stored Boolean True into
                ' the text "True".
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result, with the same conversion behaviour as the class above.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class SendMailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array belongs to whoever passed it in. This class never resizes or writes to it.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Both failure and cancellation surface as exceptions from this call, never as an
                ' empty or Nothing string.
                Me.RaiseExceptionIfNecessary()
                ' A stored Integer 42 comes back as the text "42", because CType to String
                ' converts rather than casts.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class AddNationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' UserState passes straight to the base class, letting a handler match this completion to
        ''' the call that started it when several calls are in flight.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Must come before the conversion so that callers never see False for a call that
                ' actually failed.
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing gives False, the same as an explicit False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class EditNationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on error or cancellation. Otherwise it falls through to the conversion
                ' below.
                Me.RaiseExceptionIfNecessary()
                ' Converts with Boolean rules, so a stored String that is not "True" or "False"
                ' makes the conversion throw InvalidCastException.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a NationProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadNationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As NationProperties()
            Get
                ' The check has to come first. Otherwise a failed call whose array lacks element 0
                ' would throw an indexing error instead of the real cause.
                Me.RaiseExceptionIfNecessary()
                ' Reference cast only. A stored NationProperties array with zero elements is
                ' returned as an empty array, not as Nothing.
                Return CType(Me.results(0), NationProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class CheckNationExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Callers should read Result only after checking Error or Cancelled, or they must
                ' be prepared for this call to throw.
                Me.RaiseExceptionIfNecessary()
                ' Only the first element matters. For example, a stored array {True, False} gives
                ' True.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a PriorityProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadPrioritiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As PriorityProperties()
            Get
                ' On a cancelled call this throws InvalidOperationException rather than returning
                ' Nothing.
                Me.RaiseExceptionIfNecessary()
                ' Direct reference cast. An element of a different array type throws
                ' InvalidCastException, not a converted array.
                Return CType(Me.results(0), PriorityProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a SeverityProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadSeveritiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SeverityProperties()
            Get
                ' Failure and cancellation are reported before the array is read.
                Me.RaiseExceptionIfNecessary()
                ' Gives back the stored SeverityProperties array unchanged, or Nothing if element
                ' 0 is Nothing.
                Return CType(Me.results(0), SeverityProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class ShiftInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Same guard as the other Result properties: an exception for Error or Cancelled,
                ' otherwise it continues.
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing gives False, the same as an explicit False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class ShiftOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Any exception the base class recorded is rethrown wrapped, so handlers unwrap
                ' InnerException to see the original.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0 with Boolean rules, so a stored Integer 0 gives False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class IsShiftOpenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before reading, so a cancelled call cannot be mistaken for a False
                ' answer.
                Me.RaiseExceptionIfNecessary()
                ' A stored Double 0.5 gives True, because any non-zero numeric element converts to
                ' True.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a CallLoggingServiceProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadCallLoggingServicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As CallLoggingServiceProperties()
            Get
                ' Guards the cast below against failed and cancelled calls.
                Me.RaiseExceptionIfNecessary()
                ' Reference cast with no copy. A stored Nothing comes back as Nothing.
                Return CType(Me.results(0), CallLoggingServiceProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadCallLoggingServiceIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws instead of returning Nothing when the call did not complete normally.
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing stays Nothing, so callers that use the text directly must
                ' handle that case themselves.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class AddCallLoggingSupportCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Runs the base-class failure and cancellation check on each read.
                Me.RaiseExceptionIfNecessary()
                ' Only element 0 is converted. A stored String "true" converts to True without
                ' regard to case.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class EditCallLoggingSupportCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Failure and cancellation become exceptions before the value is read.
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing gives False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a CallLoggingSupportCategoryProperties array, the same element type as the class two
    ''' below.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadCallLoggingSupportCategoriesNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As CallLoggingSupportCategoryProperties()
            Get
                ' Checks for failure and cancellation first.
                Me.RaiseExceptionIfNecessary()
                ' Returns the stored array by reference. Its length reflects whatever the array
                ' contained.
                Return CType(Me.results(0), CallLoggingSupportCategoryProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadCallLoggingSupportCategoryNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0 to String. A stored Boolean False gives "False".
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a CallLoggingSupportCategoryProperties array, structured exactly like the class two
    ''' above.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadCallLoggingSupportCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As CallLoggingSupportCategoryProperties()
            Get
                ' Guard that runs before the array is read.
                Me.RaiseExceptionIfNecessary()
                ' A reference cast. An element of a different array type makes this throw
                ' InvalidCastException.
                Return CType(Me.results(0), CallLoggingSupportCategoryProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class IsCallLogSupportCategoryUsedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws when the call failed or was cancelled, so False here always means a
                ' completed call.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0. A stored Nothing gives False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a CallLogSummaryProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadCallLogsFromSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As CallLogSummaryProperties()
            Get
                ' Surfaces failure or cancellation before the array is accessed.
                Me.RaiseExceptionIfNecessary()
                ' Returns the stored array itself, so it shares elements with any other reader.
                Return CType(Me.results(0), CallLogSummaryProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a CallLogSummaryProperties array, the same result type as the class above.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadCallLogsByFilterFromSummaryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As CallLogSummaryProperties()
            Get
                ' Same failure and cancellation guard as every other Result.
                Me.RaiseExceptionIfNecessary()
                ' Reference cast of element 0. A stored Nothing returns Nothing rather than an
                ' empty array.
                Return CType(Me.results(0), CallLogSummaryProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class AddClientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws instead of returning a value when Error is set or Cancelled is True.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0 to String. Numeric values become their text form, for example
                ' 7 becomes "7".
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class EditClientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Failure and cancellation checks come first.
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing gives False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a ClientProperties array, a result type shared with three other classes here.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientNameIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ClientProperties()
            Get
                ' Guards against failed and cancelled calls.
                Me.RaiseExceptionIfNecessary()
                ' Returns the stored ClientProperties array by reference, with no copy.
                Return CType(Me.results(0), ClientProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing stays Nothing after conversion.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a ClientProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientNamesByStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ClientProperties()
            Get
                ' Runs before the cast, so failures never come back as Nothing.
                Me.RaiseExceptionIfNecessary()
                ' Reference cast. An element of a different array type throws
                ' InvalidCastException.
                Return CType(Me.results(0), ClientProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws when the base class recorded an error or a cancellation.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0 to String. A stored Boolean True gives "True".
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientCodeByTicketIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Failure and cancellation checks run before the array is read.
                Me.RaiseExceptionIfNecessary()
                ' Nothing stays Nothing, and any other value becomes its String form.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result, structured exactly like the class above.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientCodeByResponseTicketIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary()
                ' Converts only element 0. Any other elements are ignored.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class IsClientUsedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Failure and cancellation become exceptions, so the Boolean below always comes
                ' from a completed call.
                Me.RaiseExceptionIfNecessary()
                ' A stored Nothing gives False, which cannot be told apart from an explicit False.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a ClientProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientNamesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ClientProperties()
            Get
                ' Guards the cast against failed and cancelled calls.
                Me.RaiseExceptionIfNecessary()
                ' Returns the stored array itself. A zero-length array stays zero-length.
                Return CType(Me.results(0), ClientProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a ClientProperties array.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ClientProperties()
            Get
                ' Throws before reading when the call did not complete normally.
                Me.RaiseExceptionIfNecessary()
                ' Reference cast of element 0, with no conversion and no copy.
                Return CType(Me.results(0), ClientProperties())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Carries a String result.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class LoadClientCodeByClientIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws for failure or cancellation.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0 to String, so a stored Nothing comes back as Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Boolean-result arguments, the last class in the namespace.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class AddDeviceTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Like every constructor here, it passes exception, cancelled and userState to the base
        ''' class and keeps results for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws on a failed or cancelled call.
                Me.RaiseExceptionIfNecessary()
                ' Converts element 0 with Boolean rules. A stored Nothing gives False, and a
                ' non-zero number gives True.
                Return CType(Me.results(0), Boolean)
            End Get
        End Property
    End Class

End Namespace
